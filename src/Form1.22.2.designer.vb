Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TabPageDelayPanelInputToOut As System.Windows.Forms.Panel
    Friend WithEvents TabPageDelayGroupBoxInputA As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DelayInputChaP As System.Windows.Forms.Panel
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TabPageInputA As System.Windows.Forms.TabPage
    Friend WithEvents BtBypass As System.Windows.Forms.Button
    Friend WithEvents PingZhiCheck10 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck9 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck8 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck7 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck6 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents PingZhiCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents dataGainv9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dataQv9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dataFcv9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dataGainv8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dataQv8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dataFcv8 As System.Windows.Forms.NumericUpDown
End Class
