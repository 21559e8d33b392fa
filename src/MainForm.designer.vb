Partial Class MainForm
    Inherits System.Windows.Forms.Form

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
