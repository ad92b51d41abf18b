Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown160 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown161 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown162 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown163 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown164 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AuxLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageOutAll As System.Windows.Forms.TabPage
    Friend WithEvents TabPageOutAllCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllCheckBoxEq As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllCheckBoxGain As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOutAllPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageTest As System.Windows.Forms.TabPage
End Class
