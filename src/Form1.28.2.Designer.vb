Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents UsbWriteAndRead As System.Windows.Forms.Button
    Friend WithEvents SendText As System.Windows.Forms.TextBox
    Friend WithEvents AuxVolMax0Button As System.Windows.Forms.Button
    Friend WithEvents AuxVolMax1Button As System.Windows.Forms.Button
    Friend WithEvents OutVolMaxButton As System.Windows.Forms.Button
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AuxAutoButton As System.Windows.Forms.Button
    Friend WithEvents AuxTestButton As System.Windows.Forms.Button
    Friend WithEvents TimerForStatus As System.Windows.Forms.Timer
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents SysInputChbLine As System.Windows.Forms.Panel
    Friend WithEvents SysInputChabLine As System.Windows.Forms.Panel
    Friend WithEvents SysInputChaLine As System.Windows.Forms.Panel
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents sysDelayUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents AuxEditText As System.Windows.Forms.TextBox
    Friend WithEvents HFEditText As System.Windows.Forms.TextBox
    Friend WithEvents LFEditText As System.Windows.Forms.TextBox
    Friend WithEvents MFEditText As System.Windows.Forms.TextBox
    Friend WithEvents ChannelLabel As System.Windows.Forms.Label
    Public WithEvents BtUsbTestData As System.Windows.Forms.Button
    Public WithEvents BtTestDataToWave As System.Windows.Forms.Button
    Friend WithEvents saveToDeviceToolStripTextBox As System.Windows.Forms.ToolStripMenuItem
End Class
