Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPageOut3 As TabPage
    Friend WithEvents HFEditBt As Button
    Friend WithEvents NumericUpDown101 As NumericUpDown
    Friend WithEvents NumericUpDown102 As NumericUpDown
    Friend WithEvents Label241 As Label
    Friend WithEvents NumericUpDown103 As NumericUpDown
    Friend WithEvents Label242 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents GroupBox28 As GroupBox
    Friend WithEvents Button104 As Button
    Friend WithEvents Panel41 As Panel
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox72 As CheckBox
    Friend WithEvents CheckBox73 As CheckBox
    Friend WithEvents CheckBox74 As CheckBox
    Friend WithEvents CheckBox75 As CheckBox
    Friend WithEvents CheckBox76 As CheckBox
    Friend WithEvents CheckBox77 As CheckBox
    Friend WithEvents CheckBox78 As CheckBox
    Friend WithEvents CheckBox79 As CheckBox
    Friend WithEvents CheckBox80 As CheckBox
    Friend WithEvents CheckBox81 As CheckBox
    Friend WithEvents CheckBox82 As CheckBox
    Friend WithEvents CheckBox83 As CheckBox
    Friend WithEvents CheckBox84 As CheckBox
    Friend WithEvents CheckBox85 As CheckBox
    Friend WithEvents CheckBox86 As CheckBox
End Class
