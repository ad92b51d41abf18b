Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPageVmeterGroupBoxInput As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
