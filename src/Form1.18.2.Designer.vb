Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPageVmeter As System.Windows.Forms.TabPage
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents SysInputChabP As System.Windows.Forms.Panel
    Friend WithEvents SysInputChbP As System.Windows.Forms.Panel
    Friend WithEvents SysInputChabPeqBt As System.Windows.Forms.Button
    Friend WithEvents SysInputChbPeqBt As System.Windows.Forms.Button
    Friend WithEvents InputABSameCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Out1InputSource As System.Windows.Forms.ComboBox
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents TabPageVmeterPanelInputToOut As System.Windows.Forms.Panel
End Class
