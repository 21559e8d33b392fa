Imports System
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SrbijaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioVladimirciToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioS3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioMoravaToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioB92ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBeogradIToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioS2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaxiRadioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKRadioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioASToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FokusRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioS1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioJavorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioTopFMToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BosnaIHercegovinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioNesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundSetRitamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioRTRSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioRTVFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioSarajevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntenaSarajevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KalmanRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioKissToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OSMRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadiopostajaMirMeđugorjeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RSGRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioHercegBosneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioKalemeonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
