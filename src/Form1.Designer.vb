<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MINIModToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioStaniceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SrbijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioVladimirciToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioS3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioMoravaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioB92ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBeogradIToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioS2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaxiRadioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OKRadioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioASToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FokusRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioS1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioKissToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioJavorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioTopFMToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BosnaIHercegovinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioNesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundSetRitamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioRTRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioRTVFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioSarajevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntenaSarajevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalmanRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSMRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadiopostajaMirMeđugorjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RSGRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioHercegBosneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioKalemeonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BobarRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioMarijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBrčkoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Radio8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HrvatskaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioDalmacijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HRTRadioSljemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioDalmacijaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntenaZagrebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiniModToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodešavanjaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FajlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodešavanjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PretragaStanicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AžuriranjaProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlavaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZelenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LjubičastaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "87.50 MHz"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(84, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nema signala"
        'NotifyIcon1
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Kliknite desni klik za mogućnosti..."
        Me.NotifyIcon1.Visible = True
        'ContextMenuStrip2
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.SlušanjeUPozadiniToolStripMenuItem, Me.MINIModToolStripMenuItem, Me.IzadjiIzProgramaToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(182, 92)
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem74, Me.ToolStripMenuItem95})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem3.Text = "Radio Stanice"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68, Me.ToolStripMenuItem69, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripMenuItem73})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem4.Text = "Srbija"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem5.Text = "1.Radio Vladimirci"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem6.Text = "2.Radio S3"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem7.Text = "3.Radio Morava"
        'ToolStripMenuItem8
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem8.Text = "4.Radio B92"
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem9.Text = "5.Radio Beograd I"
        'ToolStripMenuItem10
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem10.Text = "6.Radio S2"
        'ToolStripMenuItem11
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem11.Text = "7.Naxi Radio"
        'ToolStripMenuItem67
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem67.Text = "8.OK Radio"
        'ToolStripMenuItem68
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem68.Text = "9.Radio AS"
        'ToolStripMenuItem69
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem69.Text = "10.Fokus Radio"
        'ToolStripMenuItem70
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem70.Text = "11.Radio S1"
        'ToolStripMenuItem71
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem71.Text = "12.Radio Kiss"
        'ToolStripMenuItem72
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem72.Text = "13.Radio Javor"
        'ToolStripMenuItem73
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem73.Text = "14.Radio TopFM"
        'ToolStripMenuItem74
        Me.ToolStripMenuItem74.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem75, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.ToolStripMenuItem79, Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92, Me.ToolStripMenuItem93, Me.ToolStripMenuItem94})
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem74.Text = "Bosna i Hercegovina"
        'ToolStripMenuItem75
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem75.Text = "1.Radio Nes"
        'ToolStripMenuItem76
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem76.Text = "2.Radio Vogošća"
        'ToolStripMenuItem77
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem77.Text = "3.Radio RTRS"
        'ToolStripMenuItem78
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem78.Text = "4.ASK Radio"
        'ToolStripMenuItem79
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem79.Text = "5.Radio Sarajevo"
        'ToolStripMenuItem80
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem80.Text = "6.Antena Sarajevo"
        'ToolStripMenuItem81
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem81.Text = "7.Kalman Radio"
        'ToolStripMenuItem82
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem82.Text = "8.OSM Radio"
        'ToolStripMenuItem83
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem83.Text = "9.Radiopostaja Mir Međugorje"
        'ToolStripMenuItem84
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem84.Text = "10.Radio BIR"
        'ToolStripMenuItem85
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem85.Text = "11.RSG Radio"
        'ToolStripMenuItem86
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem86.Text = "12.Radio Herceg Bosne"
        'ToolStripMenuItem87
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem87.Text = "13.Radio BN"
        'ToolStripMenuItem88
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem88.Text = "14.Radio M"
        'ToolStripMenuItem89
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem89.Text = "15.Radio Kameleon"
        'ToolStripMenuItem90
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem90.Text = "16.Bobar Radio"
        'ToolStripMenuItem91
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem91.Text = "17.Radio Marija"
        'ToolStripMenuItem92
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem92.Text = "18.Radio BA"
        'ToolStripMenuItem93
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem93.Text = "19.Radio Brčko"
        'ToolStripMenuItem94
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem94.Text = "20.Radio 8"
        'ToolStripMenuItem95
        Me.ToolStripMenuItem95.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105})
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem95.Text = "Hrvatska"
        'ToolStripMenuItem96
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem96.Text = "1.HRT Prvi Program"
        'ToolStripMenuItem97
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem97.Text = "2.HRT Radio Sljeme"
        'ToolStripMenuItem98
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem98.Text = "3.Radio Dalmacija"
        'ToolStripMenuItem99
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem99.Text = "4.City Radio"
        'ToolStripMenuItem100
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem100.Text = "5.Antena Zagreb"
        'ToolStripMenuItem101
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem101.Text = "6.Radio Martin"
        'ToolStripMenuItem102
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem102.Text = "7.HRT Drugi Program"
        'ToolStripMenuItem103
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem103.Text = "8.Otvoreni Radio"
        'ToolStripMenuItem104
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem104.Text = "9.Radio Kaj"
        'ToolStripMenuItem105
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem105.Text = "10.Radio Samobor"
        'SlušanjeUPozadiniToolStripMenuItem
        Me.SlušanjeUPozadiniToolStripMenuItem.Name = "SlušanjeUPozadiniToolStripMenuItem"
        Me.SlušanjeUPozadiniToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SlušanjeUPozadiniToolStripMenuItem.Text = "Slušanje u pozadini"
        'MINIModToolStripMenuItem
        Me.MINIModToolStripMenuItem.Name = "MINIModToolStripMenuItem"
        Me.MINIModToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MINIModToolStripMenuItem.Text = "Mini mod"
        'IzadjiIzProgramaToolStripMenuItem1
        Me.IzadjiIzProgramaToolStripMenuItem1.Name = "IzadjiIzProgramaToolStripMenuItem1"
        Me.IzadjiIzProgramaToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.IzadjiIzProgramaToolStripMenuItem1.Text = "Izadji iz programa"
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.PodešavanjaToolStripMenuItem1, Me.PomoćToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(807, 25)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        'ProgramToolStripMenuItem
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioStaniceToolStripMenuItem, Me.SlušanjeUPozadiniToolStripMenuItem1, Me.MiniModToolStripMenuItem1, Me.IzadjiIzProgramaToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(64, 21)
        Me.ProgramToolStripMenuItem.Text = "Program"
        'RadioStaniceToolStripMenuItem
        Me.RadioStaniceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SrbijaToolStripMenuItem, Me.BosnaIHercegovinaToolStripMenuItem, Me.HrvatskaToolStripMenuItem})
        Me.RadioStaniceToolStripMenuItem.Name = "RadioStaniceToolStripMenuItem"
        Me.RadioStaniceToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.RadioStaniceToolStripMenuItem.Text = "Radio Stanice"
        'SrbijaToolStripMenuItem
        Me.SrbijaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioVladimirciToolStripMenuItem2, Me.RadioS3ToolStripMenuItem, Me.RadioMoravaToolStripMenuItem2, Me.RadioB92ToolStripMenuItem2, Me.RadioBeogradIToolStripMenuItem2, Me.RadioS2ToolStripMenuItem, Me.NaxiRadioToolStripMenuItem1, Me.OKRadioToolStripMenuItem1, Me.RadioASToolStripMenuItem1, Me.FokusRadioToolStripMenuItem, Me.RadioS1ToolStripMenuItem, Me.RadioKissToolStripMenuItem, Me.RadioJavorToolStripMenuItem1, Me.RadioTopFMToolStripMenuItem1})
        Me.SrbijaToolStripMenuItem.Name = "SrbijaToolStripMenuItem"
        Me.SrbijaToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SrbijaToolStripMenuItem.Text = "Srbija"
        'RadioVladimirciToolStripMenuItem2
        Me.RadioVladimirciToolStripMenuItem2.Name = "RadioVladimirciToolStripMenuItem2"
        Me.RadioVladimirciToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.RadioVladimirciToolStripMenuItem2.Text = "1.Radio Vladimirci"
        'RadioS3ToolStripMenuItem
        Me.RadioS3ToolStripMenuItem.Name = "RadioS3ToolStripMenuItem"
        Me.RadioS3ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RadioS3ToolStripMenuItem.Text = "2.Radio S3"
        'RadioMoravaToolStripMenuItem2
        Me.RadioMoravaToolStripMenuItem2.Name = "RadioMoravaToolStripMenuItem2"
        Me.RadioMoravaToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.RadioMoravaToolStripMenuItem2.Text = "3.Radio Morava"
        'RadioB92ToolStripMenuItem2
        Me.RadioB92ToolStripMenuItem2.Name = "RadioB92ToolStripMenuItem2"
        Me.RadioB92ToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.RadioB92ToolStripMenuItem2.Text = "4.Radio B92"
        'RadioBeogradIToolStripMenuItem2
        Me.RadioBeogradIToolStripMenuItem2.Name = "RadioBeogradIToolStripMenuItem2"
        Me.RadioBeogradIToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.RadioBeogradIToolStripMenuItem2.Text = "5.Radio Beograd I"
        'RadioS2ToolStripMenuItem
        Me.RadioS2ToolStripMenuItem.Name = "RadioS2ToolStripMenuItem"
        Me.RadioS2ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RadioS2ToolStripMenuItem.Text = "6.Radio S2"
        'NaxiRadioToolStripMenuItem1
        Me.NaxiRadioToolStripMenuItem1.Name = "NaxiRadioToolStripMenuItem1"
        Me.NaxiRadioToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.NaxiRadioToolStripMenuItem1.Text = "7.Naxi Radio"
        'OKRadioToolStripMenuItem1
        Me.OKRadioToolStripMenuItem1.Name = "OKRadioToolStripMenuItem1"
        Me.OKRadioToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.OKRadioToolStripMenuItem1.Text = "8.OK Radio"
        'RadioASToolStripMenuItem1
        Me.RadioASToolStripMenuItem1.Name = "RadioASToolStripMenuItem1"
        Me.RadioASToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.RadioASToolStripMenuItem1.Text = "9.Radio AS"
        'FokusRadioToolStripMenuItem
        Me.FokusRadioToolStripMenuItem.Name = "FokusRadioToolStripMenuItem"
        Me.FokusRadioToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.FokusRadioToolStripMenuItem.Text = "10.Fokus Radio"
        'RadioS1ToolStripMenuItem
        Me.RadioS1ToolStripMenuItem.Name = "RadioS1ToolStripMenuItem"
        Me.RadioS1ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RadioS1ToolStripMenuItem.Text = "11.Radio S1"
        'RadioKissToolStripMenuItem
        Me.RadioKissToolStripMenuItem.Name = "RadioKissToolStripMenuItem"
        Me.RadioKissToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RadioKissToolStripMenuItem.Text = "12.Radio Kiss"
        'RadioJavorToolStripMenuItem1
        Me.RadioJavorToolStripMenuItem1.Name = "RadioJavorToolStripMenuItem1"
        Me.RadioJavorToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.RadioJavorToolStripMenuItem1.Text = "13.Radio Javor"
        'RadioTopFMToolStripMenuItem1
        Me.RadioTopFMToolStripMenuItem1.Name = "RadioTopFMToolStripMenuItem1"
        Me.RadioTopFMToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.RadioTopFMToolStripMenuItem1.Text = "14.Radio TopFM"
        'BosnaIHercegovinaToolStripMenuItem
        Me.BosnaIHercegovinaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioNesToolStripMenuItem, Me.SoundSetRitamToolStripMenuItem, Me.RadioRTRSToolStripMenuItem, Me.RadioRTVFToolStripMenuItem, Me.RadioSarajevoToolStripMenuItem, Me.AntenaSarajevoToolStripMenuItem, Me.KalmanRadioToolStripMenuItem, Me.OSMRadioToolStripMenuItem, Me.RadiopostajaMirMeđugorjeToolStripMenuItem, Me.RadioBIRToolStripMenuItem, Me.RSGRadioToolStripMenuItem, Me.RadioHercegBosneToolStripMenuItem, Me.RadioBNToolStripMenuItem, Me.ToolStripMenuItem28, Me.RadioKalemeonToolStripMenuItem, Me.BobarRadioToolStripMenuItem, Me.RadioMarijaToolStripMenuItem, Me.RadioBAToolStripMenuItem, Me.RadioBrčkoToolStripMenuItem1, Me.Radio8ToolStripMenuItem})
        Me.BosnaIHercegovinaToolStripMenuItem.Name = "BosnaIHercegovinaToolStripMenuItem"
        Me.BosnaIHercegovinaToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.BosnaIHercegovinaToolStripMenuItem.Text = "Bosna i Hercegovina"
        'RadioNesToolStripMenuItem
        Me.RadioNesToolStripMenuItem.Name = "RadioNesToolStripMenuItem"
        Me.RadioNesToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioNesToolStripMenuItem.Text = "1.Radio Nes"
        'SoundSetRitamToolStripMenuItem
        Me.SoundSetRitamToolStripMenuItem.Name = "SoundSetRitamToolStripMenuItem"
        Me.SoundSetRitamToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SoundSetRitamToolStripMenuItem.Text = "2.Radio Vogošća"
        'RadioRTRSToolStripMenuItem
        Me.RadioRTRSToolStripMenuItem.Name = "RadioRTRSToolStripMenuItem"
        Me.RadioRTRSToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioRTRSToolStripMenuItem.Text = "3.Radio RTRS"
        'RadioRTVFToolStripMenuItem
        Me.RadioRTVFToolStripMenuItem.Name = "RadioRTVFToolStripMenuItem"
        Me.RadioRTVFToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioRTVFToolStripMenuItem.Text = "4.ASK Radio"
        'RadioSarajevoToolStripMenuItem
        Me.RadioSarajevoToolStripMenuItem.Name = "RadioSarajevoToolStripMenuItem"
        Me.RadioSarajevoToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioSarajevoToolStripMenuItem.Text = "5.Radio Sarajevo"
        'AntenaSarajevoToolStripMenuItem
        Me.AntenaSarajevoToolStripMenuItem.Name = "AntenaSarajevoToolStripMenuItem"
        Me.AntenaSarajevoToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.AntenaSarajevoToolStripMenuItem.Text = "6.Antena Sarajevo"
        'KalmanRadioToolStripMenuItem
        Me.KalmanRadioToolStripMenuItem.Name = "KalmanRadioToolStripMenuItem"
        Me.KalmanRadioToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.KalmanRadioToolStripMenuItem.Text = "7.Kalman Radio"
        'OSMRadioToolStripMenuItem
        Me.OSMRadioToolStripMenuItem.Name = "OSMRadioToolStripMenuItem"
        Me.OSMRadioToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.OSMRadioToolStripMenuItem.Text = "8.OSM Radio"
        'RadiopostajaMirMeđugorjeToolStripMenuItem
        Me.RadiopostajaMirMeđugorjeToolStripMenuItem.Name = "RadiopostajaMirMeđugorjeToolStripMenuItem"
        Me.RadiopostajaMirMeđugorjeToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadiopostajaMirMeđugorjeToolStripMenuItem.Text = "9.Radiopostaja Mir Međugorje"
        'RadioBIRToolStripMenuItem
        Me.RadioBIRToolStripMenuItem.Name = "RadioBIRToolStripMenuItem"
        Me.RadioBIRToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioBIRToolStripMenuItem.Text = "10.Radio BIR"
        'RSGRadioToolStripMenuItem
        Me.RSGRadioToolStripMenuItem.Name = "RSGRadioToolStripMenuItem"
        Me.RSGRadioToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RSGRadioToolStripMenuItem.Text = "11.RSG Radio"
        'RadioHercegBosneToolStripMenuItem
        Me.RadioHercegBosneToolStripMenuItem.Name = "RadioHercegBosneToolStripMenuItem"
        Me.RadioHercegBosneToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioHercegBosneToolStripMenuItem.Text = "12.Radio Herceg Bosne"
        'RadioBNToolStripMenuItem
        Me.RadioBNToolStripMenuItem.Name = "RadioBNToolStripMenuItem"
        Me.RadioBNToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioBNToolStripMenuItem.Text = "13.Radio BN"
        'ToolStripMenuItem28
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem28.Text = "14.Radio M"
        'RadioKalemeonToolStripMenuItem
        Me.RadioKalemeonToolStripMenuItem.Name = "RadioKalemeonToolStripMenuItem"
        Me.RadioKalemeonToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioKalemeonToolStripMenuItem.Text = "15.Radio Kameleon"
        'BobarRadioToolStripMenuItem
        Me.BobarRadioToolStripMenuItem.Name = "BobarRadioToolStripMenuItem"
        Me.BobarRadioToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.BobarRadioToolStripMenuItem.Text = "16.Bobar Radio"
        'RadioMarijaToolStripMenuItem
        Me.RadioMarijaToolStripMenuItem.Name = "RadioMarijaToolStripMenuItem"
        Me.RadioMarijaToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioMarijaToolStripMenuItem.Text = "17.Radio Marija"
        'RadioBAToolStripMenuItem
        Me.RadioBAToolStripMenuItem.Name = "RadioBAToolStripMenuItem"
        Me.RadioBAToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.RadioBAToolStripMenuItem.Text = "18.Radio BA"
        'RadioBrčkoToolStripMenuItem1
        Me.RadioBrčkoToolStripMenuItem1.Name = "RadioBrčkoToolStripMenuItem1"
        Me.RadioBrčkoToolStripMenuItem1.Size = New System.Drawing.Size(242, 22)
        Me.RadioBrčkoToolStripMenuItem1.Text = "19.Radio Brčko"
        'Radio8ToolStripMenuItem
        Me.Radio8ToolStripMenuItem.Name = "Radio8ToolStripMenuItem"
        Me.Radio8ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.Radio8ToolStripMenuItem.Text = "20.Radio 8"
        'HrvatskaToolStripMenuItem
        Me.HrvatskaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioDalmacijaToolStripMenuItem, Me.HRTRadioSljemeToolStripMenuItem, Me.RadioDalmacijaToolStripMenuItem1, Me.ToolStripMenuItem31, Me.AntenaZagrebToolStripMenuItem, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37})
        Me.HrvatskaToolStripMenuItem.Name = "HrvatskaToolStripMenuItem"
        Me.HrvatskaToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HrvatskaToolStripMenuItem.Text = "Hrvatska"
        'RadioDalmacijaToolStripMenuItem
        Me.RadioDalmacijaToolStripMenuItem.Name = "RadioDalmacijaToolStripMenuItem"
        Me.RadioDalmacijaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RadioDalmacijaToolStripMenuItem.Text = "1.HRT Prvi Program"
        'HRTRadioSljemeToolStripMenuItem
        Me.HRTRadioSljemeToolStripMenuItem.Name = "HRTRadioSljemeToolStripMenuItem"
        Me.HRTRadioSljemeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.HRTRadioSljemeToolStripMenuItem.Text = "2.HRT Radio Sljeme"
        'RadioDalmacijaToolStripMenuItem1
        Me.RadioDalmacijaToolStripMenuItem1.Name = "RadioDalmacijaToolStripMenuItem1"
        Me.RadioDalmacijaToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.RadioDalmacijaToolStripMenuItem1.Text = "3.Radio Dalmacija"
        'ToolStripMenuItem31
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem31.Text = "4.City Radio"
        'AntenaZagrebToolStripMenuItem
        Me.AntenaZagrebToolStripMenuItem.Name = "AntenaZagrebToolStripMenuItem"
        Me.AntenaZagrebToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AntenaZagrebToolStripMenuItem.Text = "5.Antena Zagreb"
        'ToolStripMenuItem32
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem32.Text = "6.Radio Martin"
        'ToolStripMenuItem33
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem33.Text = "7.HRT Drugi Program"
        'ToolStripMenuItem35
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem35.Text = "8.Otvoreni Radio"
        'ToolStripMenuItem36
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem36.Text = "9.Radio Kaj"
        'ToolStripMenuItem37
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem37.Text = "10.Radio Samobor"
        'SlušanjeUPozadiniToolStripMenuItem1
        Me.SlušanjeUPozadiniToolStripMenuItem1.Name = "SlušanjeUPozadiniToolStripMenuItem1"
        Me.SlušanjeUPozadiniToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.SlušanjeUPozadiniToolStripMenuItem1.Text = "Slušanje u pozadini"
        'MiniModToolStripMenuItem1
        Me.MiniModToolStripMenuItem1.Name = "MiniModToolStripMenuItem1"
        Me.MiniModToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.MiniModToolStripMenuItem1.Text = "Mini mod"
        'IzadjiIzProgramaToolStripMenuItem
        Me.IzadjiIzProgramaToolStripMenuItem.Name = "IzadjiIzProgramaToolStripMenuItem"
        Me.IzadjiIzProgramaToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.IzadjiIzProgramaToolStripMenuItem.Text = "Izadji iz programa"
        'PodešavanjaToolStripMenuItem1
        Me.PodešavanjaToolStripMenuItem1.Name = "PodešavanjaToolStripMenuItem1"
        Me.PodešavanjaToolStripMenuItem1.Size = New System.Drawing.Size(85, 21)
        Me.PodešavanjaToolStripMenuItem1.Text = "Podešavanja"
        'PomoćToolStripMenuItem1
        Me.PomoćToolStripMenuItem1.Name = "PomoćToolStripMenuItem1"
        Me.PomoćToolStripMenuItem1.Size = New System.Drawing.Size(52, 21)
        Me.PomoćToolStripMenuItem1.Text = "Pomoć"
        'FajlToolStripMenuItem
        Me.FajlToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.FajlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IzadjiToolStripMenuItem})
        Me.FajlToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FajlToolStripMenuItem.Name = "FajlToolStripMenuItem"
        Me.FajlToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FajlToolStripMenuItem.Text = "Fajl"
        'IzadjiToolStripMenuItem
        Me.IzadjiToolStripMenuItem.Name = "IzadjiToolStripMenuItem"
        Me.IzadjiToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.IzadjiToolStripMenuItem.Text = "Izadji"
        'PodešavanjaToolStripMenuItem
        Me.PodešavanjaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PretragaStanicaToolStripMenuItem, Me.AžuriranjaProgramaToolStripMenuItem1})
        Me.PodešavanjaToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PodešavanjaToolStripMenuItem.Name = "PodešavanjaToolStripMenuItem"
        Me.PodešavanjaToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.PodešavanjaToolStripMenuItem.Text = "Podešavanja"
        'PretragaStanicaToolStripMenuItem
        Me.PretragaStanicaToolStripMenuItem.Name = "PretragaStanicaToolStripMenuItem"
        Me.PretragaStanicaToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PretragaStanicaToolStripMenuItem.Text = "Pretraga stanica"
        'AžuriranjaProgramaToolStripMenuItem1
        Me.AžuriranjaProgramaToolStripMenuItem1.Name = "AžuriranjaProgramaToolStripMenuItem1"
        Me.AžuriranjaProgramaToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.AžuriranjaProgramaToolStripMenuItem1.Text = "Ažuriranja programa..."
        'TemaToolStripMenuItem
        Me.TemaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CyanToolStripMenuItem1, Me.PlavaToolStripMenuItem, Me.ZelenaToolStripMenuItem, Me.BelaToolStripMenuItem, Me.DarkToolStripMenuItem, Me.LjubičastaToolStripMenuItem})
        Me.TemaToolStripMenuItem.Enabled = False
        Me.TemaToolStripMenuItem.Name = "TemaToolStripMenuItem"
        Me.TemaToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.TemaToolStripMenuItem.Text = " Teme"
        'CyanToolStripMenuItem1
        Me.CyanToolStripMenuItem1.Name = "CyanToolStripMenuItem1"
        Me.CyanToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.CyanToolStripMenuItem1.Text = "Plava"
        'PlavaToolStripMenuItem
        Me.PlavaToolStripMenuItem.Name = "PlavaToolStripMenuItem"
        Me.PlavaToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PlavaToolStripMenuItem.Text = "Žuta"
        'ZelenaToolStripMenuItem
        Me.ZelenaToolStripMenuItem.Name = "ZelenaToolStripMenuItem"
        Me.ZelenaToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ZelenaToolStripMenuItem.Text = "Zelena"
        'BelaToolStripMenuItem
        Me.BelaToolStripMenuItem.Name = "BelaToolStripMenuItem"
        Me.BelaToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.BelaToolStripMenuItem.Text = "Bela"
        'DarkToolStripMenuItem
        Me.DarkToolStripMenuItem.Name = "DarkToolStripMenuItem"
        Me.DarkToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DarkToolStripMenuItem.Text = "Tamno plava"
        'LjubičastaToolStripMenuItem
        Me.LjubičastaToolStripMenuItem.Name = "LjubičastaToolStripMenuItem"
        Me.LjubičastaToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.LjubičastaToolStripMenuItem.Text = "Ljubičasta"
        'PomoćToolStripMenuItem
        Me.PomoćToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PomoćToolStripMenuItem.Name = "PomoćToolStripMenuItem"
        Me.PomoćToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.PomoćToolStripMenuItem.Text = "Pomoć"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe Print", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(667, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 47)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "QuameRix"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Jačina:"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 93)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FUNKCIJE"
        'Button1
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = My.Resources.Resources.Industry_Radio_Tower_icon
        Me.Button1.Location = New System.Drawing.Point(161, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = True
        'Button7
        Me.Button7.BackgroundImage = My.Resources.Resources.Full_Screen_Collapse_128
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Location = New System.Drawing.Point(123, 32)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 32)
        Me.Button7.TabIndex = 27
        Me.Button7.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Osnovne Funkcije:"
        'Button2
        Me.Button2.BackgroundImage = My.Resources.Resources.Media_Controls_Stop_icon
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(85, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 7
        Me.Button2.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.BackgroundImage = My.Resources.Resources.Media_Controls_Play_icon
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(9, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 32)
        Me.Button3.TabIndex = 8
        Me.Button3.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.BackgroundImage = My.Resources.Resources.Media_Controls_Pause_icon
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(47, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 32)
        Me.Button4.TabIndex = 9
        Me.Button4.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox2.Location = New System.Drawing.Point(218, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(85, 93)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ZVUK"
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 68)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(62, 19)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Text = "Priguši"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'Button8
        Me.Button8.BackgroundImage = My.Resources.Resources.Science_Minus2_Math_icon
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.Location = New System.Drawing.Point(6, 32)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 32)
        Me.Button8.TabIndex = 15
        Me.Button8.UseVisualStyleBackColor = True
        'Button9
        Me.Button9.BackgroundImage = My.Resources.Resources.Science_Plus2_Math_icon
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.Location = New System.Drawing.Point(44, 32)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 32)
        Me.Button9.TabIndex = 16
        Me.Button9.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox3.Location = New System.Drawing.Point(789, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1, 1)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "O STANICI"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(112, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(196, 18)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Infromacija nije dostupna"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(65, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(196, 18)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Infromacija nije dostupna"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(78, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(196, 18)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Infromacija nije dostupna"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 18)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Vrsta muzike:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 18)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Ocena:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 18)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Lokacija:"
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.IzadjiIzProgramaToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 92)
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem26, Me.ToolStripMenuItem56})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "Radio Stanice"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem2.Text = "Srbija"
        'ToolStripMenuItem12
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem12.Text = "1.Radio Vladimirci"
        'ToolStripMenuItem13
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem13.Text = "2.Radio S3"
        'ToolStripMenuItem14
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem14.Text = "3.Radio Morava"
        'ToolStripMenuItem15
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem15.Text = "4.Radio B92"
        'ToolStripMenuItem16
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem16.Text = "5.Radio Beograd I"
        'ToolStripMenuItem17
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem17.Text = "6.Radio S2"
        'ToolStripMenuItem18
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem18.Text = "7.Naxi Radio"
        'ToolStripMenuItem19
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem19.Text = "8.OK Radio"
        'ToolStripMenuItem20
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem20.Text = "9.Radio AS"
        'ToolStripMenuItem21
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem21.Text = "10.Fokus Radio"
        'ToolStripMenuItem22
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem22.Text = "11.Radio S1"
        'ToolStripMenuItem23
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem23.Text = "12.Radio Kiss"
        'ToolStripMenuItem24
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem24.Text = "13.Radio Javor"
        'ToolStripMenuItem25
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem25.Text = "14.Radio TopFM"
        'ToolStripMenuItem26
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem34, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55})
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem26.Text = "Bosna i Hercegovina"
        'ToolStripMenuItem27
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem27.Text = "1.Radio Nes"
        'ToolStripMenuItem34
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem34.Text = "2.Radio Vogošća"
        'ToolStripMenuItem38
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem38.Text = "3.Radio RTRS"
        'ToolStripMenuItem39
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem39.Text = "4.ASK Radio"
        'ToolStripMenuItem40
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem40.Text = "5.Radio Sarajevo"
        'ToolStripMenuItem41
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem41.Text = "6.Antena Sarajevo"
        'ToolStripMenuItem42
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem42.Text = "7.Kalman Radio"
        'ToolStripMenuItem43
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem43.Text = "8.OSM Radio"
        'ToolStripMenuItem44
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem44.Text = "9.Radiopostaja Mir Međugorje"
        'ToolStripMenuItem45
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem45.Text = "10.Radio BIR"
        'ToolStripMenuItem46
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem46.Text = "11.RSG Radio"
        'ToolStripMenuItem47
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem47.Text = "12.Radio Herceg Bosne"
        'ToolStripMenuItem48
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem48.Text = "13.Radio BN"
        'ToolStripMenuItem49
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem49.Text = "14.Radio M"
        'ToolStripMenuItem50
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem50.Text = "15.Radio Kameleon"
        'ToolStripMenuItem51
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem51.Text = "16.Bobar Radio"
        'ToolStripMenuItem52
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem52.Text = "17.Radio Marija"
        'ToolStripMenuItem53
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem53.Text = "18.Radio BA"
        'ToolStripMenuItem54
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem54.Text = "19.Radio Brčko"
        'ToolStripMenuItem55
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem55.Text = "20.Radio 8"
        'ToolStripMenuItem56
        Me.ToolStripMenuItem56.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66})
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem56.Text = "Hrvatska"
        'ToolStripMenuItem57
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem57.Text = "1.HRT Prvi Program"
        'ToolStripMenuItem58
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem58.Text = "2.HRT Radio Sljeme"
        'ToolStripMenuItem59
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem59.Text = "3.Radio Dalmacija"
        'ToolStripMenuItem60
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem60.Text = "4.City Radio"
        'ToolStripMenuItem61
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem61.Text = "5.Antena Zagreb"
        'ToolStripMenuItem62
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem62.Text = "6.Radio Martin"
        'ToolStripMenuItem63
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem63.Text = "7.HRT Drugi Program"
        'ToolStripMenuItem64
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem64.Text = "8.Otvoreni Radio"
        'ToolStripMenuItem65
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem65.Text = "9.Radio Kaj"
        'ToolStripMenuItem66
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem66.Text = "10.Radio Samobor"
        'ToolStripMenuItem29
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem29.Text = "Vrati se u program"
        'ToolStripMenuItem30
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem30.Text = "Mini mod"
        'IzadjiIzProgramaToolStripMenuItem3
        Me.IzadjiIzProgramaToolStripMenuItem3.Name = "IzadjiIzProgramaToolStripMenuItem3"
        Me.IzadjiIzProgramaToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.IzadjiIzProgramaToolStripMenuItem3.Text = "Izadji iz programa"
        'Button14
        Me.Button14.Location = New System.Drawing.Point(809, 23)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(35, 23)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "I/O"
        Me.Button14.UseVisualStyleBackColor = True
        'Button13
        Me.Button13.Location = New System.Drawing.Point(809, 49)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(36, 23)
        Me.Button13.TabIndex = 25
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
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
        Me.GroupBox5.Location = New System.Drawing.Point(309, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(215, 93)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "O RADIO STANICI"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(67, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 13)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Informacija nije dostupna"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Signal:"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(67, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Informacija nije dostupna"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Ocena:"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(67, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(119, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Informacija nije dostupna"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Vrsta muzike:"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(67, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Informacija nije dostupna"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Lokacija:"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(67, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Informacija nije dostupna"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Frekvencija:"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(807, 203)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(823, 241)
        Me.MinimumSize = New System.Drawing.Size(823, 241)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuameRix"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MINIModToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioStaniceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BobarRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioMarijaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBrčkoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Radio8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HrvatskaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioDalmacijaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HRTRadioSljemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioDalmacijaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntenaZagrebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiniModToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodešavanjaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoćToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FajlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodešavanjaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PretragaStanicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AžuriranjaProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlavaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZelenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LjubičastaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoćToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button13 As System.Windows.Forms.Button
End Class
