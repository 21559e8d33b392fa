''' <summary>
''' Shown at the first start, while Configuration.dll names no autostart station.
''' </summary>
Public Class Startup
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents Button1 As New System.Windows.Forms.Button

    Public Sub New()
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 15)
        Label1.Text = "No station starts with the program yet. Choose one in Settings."
        Button1.Location = New System.Drawing.Point(12, 45)
        Button1.Text = "OK"
        ' Button1's OK result closes the window when it is shown modally and returns OK, and as
        ' AcceptButton it also answers Enter.
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Controls.Add(Label1)
        Controls.Add(Button1)
        AcceptButton = Button1
        ClientSize = New System.Drawing.Size(400, 80)
        ' A fixed border, no maximize or minimize box and no taskbar button keep the notice a
        ' plain dialog of fixed size.
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "QuameRix"
    End Sub
End Class
