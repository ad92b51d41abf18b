Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditChannelNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeviceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amp1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amp2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemSystemSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemGain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDelay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputABToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents zOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents zSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerEq As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageMain As System.Windows.Forms.TabPage
    Friend WithEvents PanalHfBt As System.Windows.Forms.Button
    Friend WithEvents PanalMfBt As System.Windows.Forms.Button
    Friend WithEvents PanalLfBt As System.Windows.Forms.Button
    Friend WithEvents PanalChbBt As System.Windows.Forms.Button
    Friend WithEvents PanalChaBt As System.Windows.Forms.Button
End Class
