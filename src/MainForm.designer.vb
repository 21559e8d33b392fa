<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayRadioStationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopRadioStationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenStreamFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioStationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseVolumeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseVolumeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportRadioStationIsntWorkingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayRadioStationToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopRadioStationToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenStreamFileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioStationsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseVolumeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseVolumeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportRadioStationIsntWorkingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayRadioStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopRadioStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenStreamFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncreaseVolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseVolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportRadioStationIsntWorkingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodešavanjaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AžuriranjaProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SaveURL = New System.Windows.Forms.TextBox()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        'TrackBar1
        Me.TrackBar1.BackColor = System.Drawing.Color.Cyan
        Me.TrackBar1.Location = New System.Drawing.Point(0, 49)
        Me.TrackBar1.Maximum = 200
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(807, 45)
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "87.50 MHz"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(84, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nema signala"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(300, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 15)
        Me.Label11.TabIndex = 3
        'NotifyIcon1
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Kliknite desni klik za mogućnosti..."
        Me.NotifyIcon1.Visible = True
        'ContextMenuStrip2
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayRadioStationToolStripMenuItem1, Me.StopRadioStationToolStripMenuItem1, Me.OpenStreamFileToolStripMenuItem1, Me.SlušanjeUPozadiniToolStripMenuItem, Me.FavoritesToolStripMenuItem, Me.RadioStationsToolStripMenuItem1, Me.IncreaseVolumeToolStripMenuItem1, Me.DecreaseVolumeToolStripMenuItem1, Me.ReportRadioStationIsntWorkingToolStripMenuItem1, Me.IzadjiIzProgramaToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(262, 224)
        'PlayRadioStationToolStripMenuItem1
        Me.PlayRadioStationToolStripMenuItem1.Name = "PlayRadioStationToolStripMenuItem1"
        Me.PlayRadioStationToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.PlayRadioStationToolStripMenuItem1.Text = "Play radio station"
        'StopRadioStationToolStripMenuItem1
        Me.StopRadioStationToolStripMenuItem1.Name = "StopRadioStationToolStripMenuItem1"
        Me.StopRadioStationToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.StopRadioStationToolStripMenuItem1.Text = "Stop radio station"
        'OpenStreamFileToolStripMenuItem1
        Me.OpenStreamFileToolStripMenuItem1.Name = "OpenStreamFileToolStripMenuItem1"
        Me.OpenStreamFileToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.OpenStreamFileToolStripMenuItem1.Text = "Open stream file..."
        'SlušanjeUPozadiniToolStripMenuItem
        Me.SlušanjeUPozadiniToolStripMenuItem.Name = "SlušanjeUPozadiniToolStripMenuItem"
        Me.SlušanjeUPozadiniToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.SlušanjeUPozadiniToolStripMenuItem.Text = "Slušanje u pozadini"
        'FavoritesToolStripMenuItem
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        Me.FavoritesToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.FavoritesToolStripMenuItem.Text = "Favorites"
        'RadioStationsToolStripMenuItem1
        Me.RadioStationsToolStripMenuItem1.Name = "RadioStationsToolStripMenuItem1"
        Me.RadioStationsToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.RadioStationsToolStripMenuItem1.Text = "Radio stations"
        'IncreaseVolumeToolStripMenuItem1
        Me.IncreaseVolumeToolStripMenuItem1.Name = "IncreaseVolumeToolStripMenuItem1"
        Me.IncreaseVolumeToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.IncreaseVolumeToolStripMenuItem1.Text = "Increase volume"
        'DecreaseVolumeToolStripMenuItem1
        Me.DecreaseVolumeToolStripMenuItem1.Name = "DecreaseVolumeToolStripMenuItem1"
        Me.DecreaseVolumeToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.DecreaseVolumeToolStripMenuItem1.Text = "Decrease volume"
        'ReportRadioStationIsntWorkingToolStripMenuItem1
        Me.ReportRadioStationIsntWorkingToolStripMenuItem1.Name = "ReportRadioStationIsntWorkingToolStripMenuItem1"
        Me.ReportRadioStationIsntWorkingToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.ReportRadioStationIsntWorkingToolStripMenuItem1.Text = "Report radio station isn't working"
        'IzadjiIzProgramaToolStripMenuItem1
        Me.IzadjiIzProgramaToolStripMenuItem1.Name = "IzadjiIzProgramaToolStripMenuItem1"
        Me.IzadjiIzProgramaToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.IzadjiIzProgramaToolStripMenuItem1.Text = "Izadji iz programa"
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayRadioStationToolStripMenuItem2, Me.StopRadioStationToolStripMenuItem2, Me.OpenStreamFileToolStripMenuItem2, Me.ToolStripMenuItem29, Me.FavoritesToolStripMenuItem1, Me.RadioStationsToolStripMenuItem2, Me.IncreaseVolumeToolStripMenuItem2, Me.DecreaseVolumeToolStripMenuItem2, Me.ReportRadioStationIsntWorkingToolStripMenuItem2, Me.IzadjiIzProgramaToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(262, 224)
        'PlayRadioStationToolStripMenuItem2
        Me.PlayRadioStationToolStripMenuItem2.Name = "PlayRadioStationToolStripMenuItem2"
        Me.PlayRadioStationToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.PlayRadioStationToolStripMenuItem2.Text = "Play radio station"
        'StopRadioStationToolStripMenuItem2
        Me.StopRadioStationToolStripMenuItem2.Name = "StopRadioStationToolStripMenuItem2"
        Me.StopRadioStationToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.StopRadioStationToolStripMenuItem2.Text = "Stop radio station"
        'OpenStreamFileToolStripMenuItem2
        Me.OpenStreamFileToolStripMenuItem2.Name = "OpenStreamFileToolStripMenuItem2"
        Me.OpenStreamFileToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.OpenStreamFileToolStripMenuItem2.Text = "Open stream file..."
        'ToolStripMenuItem29
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem29.Text = "Vrati se u program"
        'FavoritesToolStripMenuItem1
        Me.FavoritesToolStripMenuItem1.Name = "FavoritesToolStripMenuItem1"
        Me.FavoritesToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.FavoritesToolStripMenuItem1.Text = "Favorites"
        'RadioStationsToolStripMenuItem2
        Me.RadioStationsToolStripMenuItem2.Name = "RadioStationsToolStripMenuItem2"
        Me.RadioStationsToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.RadioStationsToolStripMenuItem2.Text = "Radio stations"
        'IncreaseVolumeToolStripMenuItem2
        Me.IncreaseVolumeToolStripMenuItem2.Name = "IncreaseVolumeToolStripMenuItem2"
        Me.IncreaseVolumeToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.IncreaseVolumeToolStripMenuItem2.Text = "Increase volume"
        'DecreaseVolumeToolStripMenuItem2
        Me.DecreaseVolumeToolStripMenuItem2.Name = "DecreaseVolumeToolStripMenuItem2"
        Me.DecreaseVolumeToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.DecreaseVolumeToolStripMenuItem2.Text = "Decrease volume"
        'ReportRadioStationIsntWorkingToolStripMenuItem2
        Me.ReportRadioStationIsntWorkingToolStripMenuItem2.Name = "ReportRadioStationIsntWorkingToolStripMenuItem2"
        Me.ReportRadioStationIsntWorkingToolStripMenuItem2.Size = New System.Drawing.Size(261, 22)
        Me.ReportRadioStationIsntWorkingToolStripMenuItem2.Text = "Report radio station isn't working"
        'IzadjiIzProgramaToolStripMenuItem3
        Me.IzadjiIzProgramaToolStripMenuItem3.Name = "IzadjiIzProgramaToolStripMenuItem3"
        Me.IzadjiIzProgramaToolStripMenuItem3.Size = New System.Drawing.Size(261, 22)
        Me.IzadjiIzProgramaToolStripMenuItem3.Text = "Izadji iz programa"
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.PodešavanjaToolStripMenuItem1, Me.PomoćToolStripMenuItem1, Me.IzadjiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(807, 25)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        'ProgramToolStripMenuItem
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayRadioStationToolStripMenuItem, Me.StopRadioStationToolStripMenuItem, Me.OpenStreamFileToolStripMenuItem, Me.SlušanjeUPozadiniToolStripMenuItem1, Me.FavoritiToolStripMenuItem1, Me.RadioStationsToolStripMenuItem, Me.IncreaseVolumeToolStripMenuItem, Me.DecreaseVolumeToolStripMenuItem, Me.ReportRadioStationIsntWorkingToolStripMenuItem, Me.IzadjiIzProgramaToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(64, 21)
        Me.ProgramToolStripMenuItem.Text = "Program"
        'PlayRadioStationToolStripMenuItem
        Me.PlayRadioStationToolStripMenuItem.Name = "PlayRadioStationToolStripMenuItem"
        Me.PlayRadioStationToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.PlayRadioStationToolStripMenuItem.Text = "Play radio station"
        'StopRadioStationToolStripMenuItem
        Me.StopRadioStationToolStripMenuItem.Name = "StopRadioStationToolStripMenuItem"
        Me.StopRadioStationToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.StopRadioStationToolStripMenuItem.Text = "Stop radio station"
        'OpenStreamFileToolStripMenuItem
        Me.OpenStreamFileToolStripMenuItem.Name = "OpenStreamFileToolStripMenuItem"
        Me.OpenStreamFileToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.OpenStreamFileToolStripMenuItem.Text = "Open stream file..."
        'SlušanjeUPozadiniToolStripMenuItem1
        Me.SlušanjeUPozadiniToolStripMenuItem1.Name = "SlušanjeUPozadiniToolStripMenuItem1"
        Me.SlušanjeUPozadiniToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.SlušanjeUPozadiniToolStripMenuItem1.Text = "Slušanje u pozadini"
        'FavoritiToolStripMenuItem1
        Me.FavoritiToolStripMenuItem1.Name = "FavoritiToolStripMenuItem1"
        Me.FavoritiToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.FavoritiToolStripMenuItem1.Text = "Favoriti"
        'RadioStationsToolStripMenuItem
        Me.RadioStationsToolStripMenuItem.Name = "RadioStationsToolStripMenuItem"
        Me.RadioStationsToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.RadioStationsToolStripMenuItem.Text = "Radio stations"
        'IncreaseVolumeToolStripMenuItem
        Me.IncreaseVolumeToolStripMenuItem.Name = "IncreaseVolumeToolStripMenuItem"
        Me.IncreaseVolumeToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.IncreaseVolumeToolStripMenuItem.Text = "Increase volume"
        'DecreaseVolumeToolStripMenuItem
        Me.DecreaseVolumeToolStripMenuItem.Name = "DecreaseVolumeToolStripMenuItem"
        Me.DecreaseVolumeToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.DecreaseVolumeToolStripMenuItem.Text = "Decrease volume"
        'ReportRadioStationIsntWorkingToolStripMenuItem
        Me.ReportRadioStationIsntWorkingToolStripMenuItem.Name = "ReportRadioStationIsntWorkingToolStripMenuItem"
        Me.ReportRadioStationIsntWorkingToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.ReportRadioStationIsntWorkingToolStripMenuItem.Text = "Report radio station isn't working"
        'IzadjiIzProgramaToolStripMenuItem
        Me.IzadjiIzProgramaToolStripMenuItem.Name = "IzadjiIzProgramaToolStripMenuItem"
        Me.IzadjiIzProgramaToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.IzadjiIzProgramaToolStripMenuItem.Text = "Izadji iz programa"
        'PodešavanjaToolStripMenuItem1
        Me.PodešavanjaToolStripMenuItem1.Name = "PodešavanjaToolStripMenuItem1"
        Me.PodešavanjaToolStripMenuItem1.Size = New System.Drawing.Size(85, 21)
        Me.PodešavanjaToolStripMenuItem1.Text = "Podešavanja"
        'PomoćToolStripMenuItem1
        Me.PomoćToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PomoćToolStripMenuItem, Me.AžuriranjaProgramaToolStripMenuItem1})
        Me.PomoćToolStripMenuItem1.Name = "PomoćToolStripMenuItem1"
        Me.PomoćToolStripMenuItem1.Size = New System.Drawing.Size(52, 21)
        Me.PomoćToolStripMenuItem1.Text = "Pomoć"
        'PomoćToolStripMenuItem
        Me.PomoćToolStripMenuItem.Name = "PomoćToolStripMenuItem"
        Me.PomoćToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PomoćToolStripMenuItem.Text = "Pomoć"
        'AžuriranjaProgramaToolStripMenuItem1
        Me.AžuriranjaProgramaToolStripMenuItem1.Name = "AžuriranjaProgramaToolStripMenuItem1"
        Me.AžuriranjaProgramaToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.AžuriranjaProgramaToolStripMenuItem1.Text = "Ažuriranja programa..."
        'IzadjiToolStripMenuItem
        Me.IzadjiToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.IzadjiToolStripMenuItem.Name = "IzadjiToolStripMenuItem"
        Me.IzadjiToolStripMenuItem.Size = New System.Drawing.Size(47, 21)
        Me.IzadjiToolStripMenuItem.Text = "Izadji"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 93)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FUNKCIJE"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Osnovne Funkcije:"
        'Button3
        Me.Button3.BackgroundImage = My.Resources.Resources.Media_Controls_Play_icon
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(9, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 32)
        Me.Button3.Text = "►"
        Me.Button3.TabIndex = 8
        Me.Button3.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.BackgroundImage = My.Resources.Resources.Media_Controls_Stop_icon
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(47, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.Text = "■"
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.BackgroundImage = My.Resources.Resources.Media_Controls_Pause_icon
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(85, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 32)
        Me.Button4.Text = "..."
        Me.Button4.TabIndex = 9
        Me.Button4.UseVisualStyleBackColor = True
        'Button7
        Me.Button7.BackgroundImage = My.Resources.Resources.Full_Screen_Collapse_128
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(123, 32)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 32)
        Me.Button7.Text = "_"
        Me.Button7.TabIndex = 27
        Me.Button7.UseVisualStyleBackColor = True
        'Button1
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = My.Resources.Resources.Industry_Radio_Tower_icon
        Me.Button1.Location = New System.Drawing.Point(161, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "F"
        Me.Button1.UseVisualStyleBackColor = True
        'Button21
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Location = New System.Drawing.Point(199, 32)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(32, 32)
        Me.Button21.TabIndex = 4
        Me.Button21.Text = "≡"
        Me.Button21.UseVisualStyleBackColor = True
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(243, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Jačina:"
        'Button8
        Me.Button8.BackgroundImage = My.Resources.Resources.Science_Minus2_Math_icon
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(246, 32)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 32)
        Me.Button8.Text = "-"
        Me.Button8.TabIndex = 15
        Me.Button8.UseVisualStyleBackColor = True
        'Button9
        Me.Button9.BackgroundImage = My.Resources.Resources.Science_Plus2_Math_icon
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(284, 32)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 32)
        Me.Button9.Text = "+"
        Me.Button9.TabIndex = 16
        Me.Button9.UseVisualStyleBackColor = True
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 70)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(190, 15)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Report radio station isn't working"
        'GroupBox5
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Font = New System.Drawing.Font("Comic Sans MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox5.Location = New System.Drawing.Point(348, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(300, 93)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "O RADIO STANICI"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Frekvencija:"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(80, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Informacija nije dostupna"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Lokacija:"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(80, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Informacija nije dostupna"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Vrsta muzike:"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(80, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(119, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Informacija nije dostupna"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Ocena:"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(80, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Informacija nije dostupna"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Signal:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(80, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 13)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Informacija nije dostupna"
        'Button10
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.Location = New System.Drawing.Point(654, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(26, 26)
        Me.Button10.TabIndex = 30
        Me.Button10.Text = "1"
        Me.Button10.UseVisualStyleBackColor = False
        'Button11
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.Location = New System.Drawing.Point(684, 104)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(26, 26)
        Me.Button11.TabIndex = 31
        Me.Button11.Text = "2"
        Me.Button11.UseVisualStyleBackColor = False
        'Button12
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.Location = New System.Drawing.Point(714, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(26, 26)
        Me.Button12.TabIndex = 32
        Me.Button12.Text = "3"
        Me.Button12.UseVisualStyleBackColor = False
        'Button15
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button15.Location = New System.Drawing.Point(744, 104)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(26, 26)
        Me.Button15.TabIndex = 33
        Me.Button15.Text = "4"
        Me.Button15.UseVisualStyleBackColor = False
        'Button16
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button16.Location = New System.Drawing.Point(774, 104)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(26, 26)
        Me.Button16.TabIndex = 34
        Me.Button16.Text = "5"
        Me.Button16.UseVisualStyleBackColor = False
        'Button17
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button17.Location = New System.Drawing.Point(654, 134)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(26, 26)
        Me.Button17.TabIndex = 35
        Me.Button17.Text = "6"
        Me.Button17.UseVisualStyleBackColor = False
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Location = New System.Drawing.Point(684, 134)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(26, 26)
        Me.Button5.TabIndex = 36
        Me.Button5.Text = "7"
        Me.Button5.UseVisualStyleBackColor = False
        'Button19
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button19.Location = New System.Drawing.Point(714, 134)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(26, 26)
        Me.Button19.TabIndex = 37
        Me.Button19.Text = "8"
        Me.Button19.UseVisualStyleBackColor = False
        'Button18
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button18.Location = New System.Drawing.Point(744, 134)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(26, 26)
        Me.Button18.TabIndex = 38
        Me.Button18.Text = "9"
        Me.Button18.UseVisualStyleBackColor = False
        'Button14
        Me.Button14.Location = New System.Drawing.Point(809, 23)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(36, 23)
        Me.Button14.TabIndex = 63
        Me.Button14.Text = "I/O"
        Me.Button14.UseVisualStyleBackColor = True
        'Button13
        Me.Button13.Location = New System.Drawing.Point(809, 49)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(36, 23)
        Me.Button13.TabIndex = 89
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        'Button20
        Me.Button20.Location = New System.Drawing.Point(809, 75)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(36, 23)
        Me.Button20.TabIndex = 115
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = True
        'RichTextBox1
        Me.RichTextBox1.Location = New System.Drawing.Point(809, 110)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RichTextBox1.Visible = False
        'RichTextBox2
        Me.RichTextBox2.Location = New System.Drawing.Point(809, 110)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.RichTextBox2.Visible = False
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(809, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.Visible = False
        'SaveURL
        Me.SaveURL.Location = New System.Drawing.Point(809, 110)
        Me.SaveURL.Name = "SaveURL"
        Me.SaveURL.Size = New System.Drawing.Size(100, 20)
        Me.SaveURL.Visible = False
        'MainForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(807, 203)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.SaveURL)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuameRix"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PomoćToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AžuriranjaProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button

    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents RadioStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioStationsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioStationsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenStreamFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenStreamFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenStreamFileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveURL As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PlayRadioStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRadioStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseVolumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseVolumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportRadioStationIsntWorkingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayRadioStationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRadioStationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseVolumeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseVolumeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportRadioStationIsntWorkingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayRadioStationToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRadioStationToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseVolumeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecreaseVolumeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportRadioStationIsntWorkingToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem

End Class
