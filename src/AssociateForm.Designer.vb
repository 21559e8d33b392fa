<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssociateForm
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtExtension = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtProgram = New System.Windows.Forms.TextBox
        Me.btnOpenFile = New System.Windows.Forms.Button
        Me.btnRegedit = New System.Windows.Forms.Button
        Me.btnAssociate = New System.Windows.Forms.Button
        Me.FileBrowser = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'txtExtension
        '
        Me.txtExtension.Location = New System.Drawing.Point(12, 53)
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(97, 20)
        Me.txtExtension.TabIndex = 0
        Me.txtExtension.Text = ".msf"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "File extension to associate:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(154, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 36)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Progam to associate with:"
        '
        'txtProgram
        '
        Me.txtProgram.Location = New System.Drawing.Point(157, 53)
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Size = New System.Drawing.Size(97, 20)
        Me.txtProgram.TabIndex = 3
        '
        'btnOpenFile
        '
        Me.btnOpenFile.Location = New System.Drawing.Point(260, 50)
        Me.btnOpenFile.Name = "btnOpenFile"
        Me.btnOpenFile.Size = New System.Drawing.Size(28, 23)
        Me.btnOpenFile.TabIndex = 4
        Me.btnOpenFile.Text = "..."
        Me.btnOpenFile.UseVisualStyleBackColor = True
        '
        'btnRegedit
        '
        Me.btnRegedit.Location = New System.Drawing.Point(83, 126)
        Me.btnRegedit.Name = "btnRegedit"
        Me.btnRegedit.Size = New System.Drawing.Size(126, 23)
        Me.btnRegedit.TabIndex = 5
        Me.btnRegedit.Text = "Launch Regedit"
        Me.btnRegedit.UseVisualStyleBackColor = True
        '
        'btnAssociate
        '
        Me.btnAssociate.Location = New System.Drawing.Point(12, 80)
        Me.btnAssociate.Name = "btnAssociate"
        Me.btnAssociate.Size = New System.Drawing.Size(97, 23)
        Me.btnAssociate.TabIndex = 6
        Me.btnAssociate.Text = "Associate"
        Me.btnAssociate.UseVisualStyleBackColor = True
        '
        'FileBrowser
        '
        Me.FileBrowser.Filter = "Executable Files|*.exe|All files|*.*"
        Me.FileBrowser.InitialDirectory = "C:\Program Files"
        '
        'AssociateForm
        '
        Me.AcceptButton = Me.btnAssociate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 177)
        Me.Controls.Add(Me.btnAssociate)
        Me.Controls.Add(Me.btnRegedit)
        Me.Controls.Add(Me.btnOpenFile)
        Me.Controls.Add(Me.txtProgram)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtExtension)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AssociateForm"
        Me.Text = "File Association"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProgram As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenFile As System.Windows.Forms.Button
    Friend WithEvents btnRegedit As System.Windows.Forms.Button
    Friend WithEvents btnAssociate As System.Windows.Forms.Button
    Friend WithEvents FileBrowser As System.Windows.Forms.OpenFileDialog
End Class
