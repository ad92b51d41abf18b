Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBoxHLP As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupLimiter As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown51 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown50 As System.Windows.Forms.NumericUpDown
End Class
