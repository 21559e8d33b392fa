' Declares one part of a Windows Forms form that holds thirty menu item fields, numbered 76
' through 105, each declared Friend and WithEvents. This part only declares references and does
' nothing else with them, so each field is Nothing until something assigns it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method in this class bind to this item's events through a Handles clause.
    ''' Assigning a different item to the field moves those bindings to the new item and detaches
    ''' them from the old one.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these fields. Renaming or removing
    ''' one can therefore break callers outside this class, not only handlers inside it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem96 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem101 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting any of these fields to Nothing detaches the handlers bound to it through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
End Class
