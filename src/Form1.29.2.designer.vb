Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReNameContextMenuStripPre13 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReNameContextMenuStripPre14 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReNameContextMenuStripPre15 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TestNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
End Class
