Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    'この手順に修正には、Windows フォーム デザイナを使用してください。  
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.saveToDeviceToolStripTextBox.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.saveToMcu1, Me.saveToMcu2, Me.saveToMcu3, Me.saveToMcu4, Me.saveToMcu5, Me.saveToMcu6, Me.saveToMcu7, Me.saveToMcu8, Me.saveToMcu9, Me.saveToMcu10, Me.saveToMcu11, Me.saveToMcu12, Me.saveToMcu13, Me.saveToMcu14, Me.saveToMcu15})
        Me.saveToDeviceToolStripTextBox.Name = "saveToDeviceToolStripTextBox"
        Me.saveToDeviceToolStripTextBox.Size = New System.Drawing.Size(171, 22)
        Me.saveToDeviceToolStripTextBox.Text = "保存到设备"
        '
        'saveToMcu1
        '
        Me.saveToMcu1.Enabled = False
        Me.saveToMcu1.Name = "saveToMcu1"
        Me.saveToMcu1.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu1.Text = "出厂预设1"
        Me.saveToMcu1.Visible = False
        '
        'saveToMcu2
        '
        Me.saveToMcu2.Enabled = False
        Me.saveToMcu2.Name = "saveToMcu2"
        Me.saveToMcu2.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu2.Text = "出厂预设2"
        Me.saveToMcu2.Visible = False
        '
        'saveToMcu3
        '
        Me.saveToMcu3.Enabled = False
        Me.saveToMcu3.Name = "saveToMcu3"
        Me.saveToMcu3.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu3.Text = "出厂预设3"
        Me.saveToMcu3.Visible = False
        '
        'saveToMcu4
        '
        Me.saveToMcu4.Enabled = False
        Me.saveToMcu4.Name = "saveToMcu4"
        Me.saveToMcu4.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu4.Text = "出厂预设4"
        Me.saveToMcu4.Visible = False
        '
        'saveToMcu5
        '
        Me.saveToMcu5.Name = "saveToMcu5"
        Me.saveToMcu5.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu5.Text = "用户预设1"
        '
        'saveToMcu6
        '
        Me.saveToMcu6.Name = "saveToMcu6"
        Me.saveToMcu6.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu6.Text = "用户预设2"
        '
        'saveToMcu7
        '
        Me.saveToMcu7.Name = "saveToMcu7"
        Me.saveToMcu7.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu7.Text = "用户预设3"
        '
        'saveToMcu8
        '
        Me.saveToMcu8.Name = "saveToMcu8"
        Me.saveToMcu8.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu8.Text = "用户预设4"
        '
        'saveToMcu9
        '
        Me.saveToMcu9.Name = "saveToMcu9"
        Me.saveToMcu9.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu9.Text = "用户预设5"
        Me.saveToMcu9.Visible = False
        '
        'saveToMcu10
        '
        Me.saveToMcu10.Name = "saveToMcu10"
        Me.saveToMcu10.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu10.Text = "用户预设6"
        Me.saveToMcu10.Visible = False
        '
        'saveToMcu11
        '
        Me.saveToMcu11.Name = "saveToMcu11"
        Me.saveToMcu11.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu11.Text = "用户预设7"
        Me.saveToMcu11.Visible = False
        '
        'saveToMcu12
        '
        Me.saveToMcu12.Name = "saveToMcu12"
        Me.saveToMcu12.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu12.Text = "用户预设8"
        Me.saveToMcu12.Visible = False
        '
        'saveToMcu13
        '
        Me.saveToMcu13.Name = "saveToMcu13"
        Me.saveToMcu13.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu13.Text = "用户预设9"
        Me.saveToMcu13.Visible = False
        '
        'saveToMcu14
        '
        Me.saveToMcu14.Name = "saveToMcu14"
        Me.saveToMcu14.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu14.Text = "用户预设10"
        Me.saveToMcu14.Visible = False
        '
        'saveToMcu15
        '
        Me.saveToMcu15.Name = "saveToMcu15"
        Me.saveToMcu15.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu15.Text = "用户预设11"
        Me.saveToMcu15.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExitToolStripMenuItem.Text = "退出"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditChannelNameToolStripMenuItem})
        Me.EditToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.EditToolStripMenuItem.Text = "编辑(&E)"
        Me.EditToolStripMenuItem.Visible = False
        '
        'EditChannelNameToolStripMenuItem
        '
        Me.EditChannelNameToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.EditChannelNameToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EditChannelNameToolStripMenuItem.Name = "EditChannelNameToolStripMenuItem"
        Me.EditChannelNameToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.EditChannelNameToolStripMenuItem.Text = "编辑通道名称"
        '
        'DeviceToolStripMenuItem
        '
        Me.DeviceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amp1ToolStripMenuItem, Me.Amp2ToolStripMenuItem, Me.Amp3ToolStripMenuItem, Me.Amp4ToolStripMenuItem})
        Me.DeviceToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DeviceToolStripMenuItem.Name = "DeviceToolStripMenuItem"
        Me.DeviceToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.DeviceToolStripMenuItem.Text = "设备选择(&D)"
        '
        'Amp1ToolStripMenuItem
        '
        Me.Amp1ToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.Amp1ToolStripMenuItem.Checked = True
        Me.Amp1ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Amp1ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Amp1ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Amp1ToolStripMenuItem.Name = "Amp1ToolStripMenuItem"
        Me.Amp1ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.Amp1ToolStripMenuItem.Text = "T3A+T3B+T3SA"
        '
        'Amp2ToolStripMenuItem
        '
        Me.Amp2ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Amp2ToolStripMenuItem.Name = "Amp2ToolStripMenuItem"
        Me.Amp2ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.Amp2ToolStripMenuItem.Text = "T3A+T3D+T3SA"
        '
        'Amp3ToolStripMenuItem
        '
        Me.Amp3ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Amp3ToolStripMenuItem.Name = "Amp3ToolStripMenuItem"
        Me.Amp3ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.Amp3ToolStripMenuItem.Text = "ML3S-A"
        '
        'Amp4ToolStripMenuItem
        '
        Me.Amp4ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Amp4ToolStripMenuItem.Name = "Amp4ToolStripMenuItem"
        Me.Amp4ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.Amp4ToolStripMenuItem.Text = "CL1000-A"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.LanguageEng, Me.LanguageChn})
        Me.LanguageToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.LanguageToolStripMenuItem.Text = "语言(&L)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(91, 6)
        '
        'LanguageEng
        '
        Me.LanguageEng.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LanguageEng.Name = "LanguageEng"
        Me.LanguageEng.Size = New System.Drawing.Size(94, 22)
        Me.LanguageEng.Text = "英文"
        '
        'LanguageChn
        '
        Me.LanguageChn.Checked = True
        Me.LanguageChn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanguageChn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LanguageChn.Name = "LanguageChn"
        Me.LanguageChn.Size = New System.Drawing.Size(94, 22)
        Me.LanguageChn.Text = "中文"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.HelpToolStripMenuItem.Text = "帮助(&H)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(141, 22)
        Me.ToolStripMenuItem1.Text = "查看帮助"
        Me.ToolStripMenuItem1.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.AboutToolStripMenuItem.Text = "关于"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemSystemSetting, Me.ToolStripMenuItemGain, Me.ToolStripMenuItemDelay, Me.InputAToolStripMenuItem, Me.InputBToolStripMenuItem, Me.InputABToolStripMenuItem, Me.HFToolStripMenuItem, Me.MFToolStripMenuItem, Me.LFToolStripMenuItem, Me.AuxToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(94, 224)
        '
        'ToolStripMenuItemSystemSetting
        '
        Me.ToolStripMenuItemSystemSetting.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItemSystemSetting.Name = "ToolStripMenuItemSystemSetting"
        Me.ToolStripMenuItemSystemSetting.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripMenuItemSystemSetting.Text = "系统设置"
        '
        'ToolStripMenuItemGain
        '
        Me.ToolStripMenuItemGain.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItemGain.Name = "ToolStripMenuItemGain"
        Me.ToolStripMenuItemGain.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripMenuItemGain.Text = "增益"
        '
        'ToolStripMenuItemDelay
        '
        Me.ToolStripMenuItemDelay.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItemDelay.Name = "ToolStripMenuItemDelay"
        Me.ToolStripMenuItemDelay.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripMenuItemDelay.Text = "延时"
        '
        'InputAToolStripMenuItem
        '
        Me.InputAToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InputAToolStripMenuItem.Name = "InputAToolStripMenuItem"
        Me.InputAToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.InputAToolStripMenuItem.Text = "Input EQ"
        '
        'InputBToolStripMenuItem
        '
        Me.InputBToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InputBToolStripMenuItem.Name = "InputBToolStripMenuItem"
        Me.InputBToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.InputBToolStripMenuItem.Text = "ChBEq"
        Me.InputBToolStripMenuItem.Visible = False
        '
        'InputABToolStripMenuItem
        '
        Me.InputABToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InputABToolStripMenuItem.Name = "InputABToolStripMenuItem"
        Me.InputABToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.InputABToolStripMenuItem.Text = "ChA+BEq"
        Me.InputABToolStripMenuItem.Visible = False
        '
        'HFToolStripMenuItem
        '
        Me.HFToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.HFToolStripMenuItem.Name = "HFToolStripMenuItem"
        Me.HFToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.HFToolStripMenuItem.Text = "F1 EQ"
        '
        'MFToolStripMenuItem
        '
        Me.MFToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MFToolStripMenuItem.Name = "MFToolStripMenuItem"
        Me.MFToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.MFToolStripMenuItem.Text = "F2 EQ"
        '
        'LFToolStripMenuItem
        '
        Me.LFToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LFToolStripMenuItem.Name = "LFToolStripMenuItem"
        Me.LFToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.LFToolStripMenuItem.Text = "SUB EQ"
        '
        'AuxToolStripMenuItem
        '
        Me.AuxToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AuxToolStripMenuItem.Name = "AuxToolStripMenuItem"
        Me.AuxToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.AuxToolStripMenuItem.Text = "Aux"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Red
        Me.ToolTip1.OwnerDraw = True
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Transparent
        Me.Button46.BackgroundImage = My.Resources.Resources.Aux92x91
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(336, 212)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(92, 91)
        Me.Button46.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button46, "AUX")
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Transparent
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(227, 204)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(98, 97)
        Me.Button40.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button40, "OUT")
        Me.Button40.UseVisualStyleBackColor = False
        '
        'PanalChbBt
        '
        Me.PanalChbBt.BackColor = System.Drawing.Color.Transparent
        Me.PanalChbBt.BackgroundImage = My.Resources.Resources.CHB90x113
        Me.PanalChbBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PanalChbBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanalChbBt.Enabled = False
        Me.PanalChbBt.FlatAppearance.BorderSize = 0
        Me.PanalChbBt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PanalChbBt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PanalChbBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PanalChbBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PanalChbBt.Location = New System.Drawing.Point(335, 63)
        Me.PanalChbBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanalChbBt.Name = "PanalChbBt"
        Me.PanalChbBt.Size = New System.Drawing.Size(90, 113)
        Me.PanalChbBt.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.PanalChbBt, "INPUT CHB EQ")
        Me.PanalChbBt.UseVisualStyleBackColor = False
        '
        'PanalChaBt
        '
        Me.PanalChaBt.BackColor = System.Drawing.Color.Transparent
        Me.PanalChaBt.BackgroundImage = My.Resources.Resources.CHA90x113
        Me.PanalChaBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PanalChaBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanalChaBt.FlatAppearance.BorderSize = 0
        Me.PanalChaBt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PanalChaBt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PanalChaBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PanalChaBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PanalChaBt.Location = New System.Drawing.Point(229, 62)
        Me.PanalChaBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanalChaBt.Name = "PanalChaBt"
        Me.PanalChaBt.Size = New System.Drawing.Size(90, 113)
        Me.PanalChaBt.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.PanalChaBt, "INPUT CHA EQ")
        Me.PanalChaBt.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Transparent
        Me.Button37.BackgroundImage = My.Resources.Resources.systemSet313x289
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(476, 43)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(313, 289)
        Me.Button37.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button37, "System Setting")
        Me.Button37.UseVisualStyleBackColor = False
        '
        'sysSetPre7
        '
        Me.sysSetPre7.BackgroundImage = CType(resources.GetObject("sysSetPre7.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre7.ContextMenuStrip = Me.ReNameContextMenuStripPre7
        Me.sysSetPre7.FlatAppearance.BorderSize = 0
        Me.sysSetPre7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre7.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre7.Location = New System.Drawing.Point(184, 19)
        Me.sysSetPre7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre7.Name = "sysSetPre7"
        Me.sysSetPre7.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre7.TabIndex = 135
        Me.sysSetPre7.Text = "用户预设3"
        Me.ToolTip1.SetToolTip(Me.sysSetPre7, "Right Click: ReName")
        Me.sysSetPre7.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre7
        '
        Me.ReNameContextMenuStripPre7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre7.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre7})
        Me.ReNameContextMenuStripPre7.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre7.ShowImageMargin = False
        Me.ReNameContextMenuStripPre7.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre7
        '
        Me.ReNamePre7.ForeColor = System.Drawing.Color.White
        Me.ReNamePre7.Name = "ReNamePre7"
        Me.ReNamePre7.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre7.Text = "重命名"
        '
        'sysSetPre8
        '
        Me.sysSetPre8.BackgroundImage = CType(resources.GetObject("sysSetPre8.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre8.ContextMenuStrip = Me.ReNameContextMenuStripPre8
        Me.sysSetPre8.FlatAppearance.BorderSize = 0
        Me.sysSetPre8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre8.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre8.Location = New System.Drawing.Point(273, 19)
        Me.sysSetPre8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre8.Name = "sysSetPre8"
        Me.sysSetPre8.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre8.TabIndex = 136
        Me.sysSetPre8.Text = "用户预设4"
        Me.ToolTip1.SetToolTip(Me.sysSetPre8, "Right Click: ReName")
        Me.sysSetPre8.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre8
        '
        Me.ReNameContextMenuStripPre8.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre8.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre8})
        Me.ReNameContextMenuStripPre8.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre8.ShowImageMargin = False
        Me.ReNameContextMenuStripPre8.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre8
        '
        Me.ReNamePre8.ForeColor = System.Drawing.Color.White
        Me.ReNamePre8.Name = "ReNamePre8"
        Me.ReNamePre8.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre8.Text = "重命名"
        '
        'sysSetPre5
        '
        Me.sysSetPre5.BackgroundImage = CType(resources.GetObject("sysSetPre5.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre5.ContextMenuStrip = Me.ReNameContextMenuStripPre5
        Me.sysSetPre5.FlatAppearance.BorderSize = 0
        Me.sysSetPre5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre5.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre5.Location = New System.Drawing.Point(6, 19)
        Me.sysSetPre5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre5.Name = "sysSetPre5"
        Me.sysSetPre5.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre5.TabIndex = 130
        Me.sysSetPre5.Text = "用户预设1"
        Me.ToolTip1.SetToolTip(Me.sysSetPre5, "Right Click: ReName")
        Me.sysSetPre5.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre5
        '
        Me.ReNameContextMenuStripPre5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre5.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre5})
        Me.ReNameContextMenuStripPre5.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre5.ShowImageMargin = False
        Me.ReNameContextMenuStripPre5.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre5
        '
        Me.ReNamePre5.ForeColor = System.Drawing.Color.White
        Me.ReNamePre5.Name = "ReNamePre5"
        Me.ReNamePre5.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre5.Text = "重命名"
        '
        'sysSetPre6
        '
        Me.sysSetPre6.BackgroundImage = CType(resources.GetObject("sysSetPre6.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre6.ContextMenuStrip = Me.ReNameContextMenuStripPre6
        Me.sysSetPre6.FlatAppearance.BorderSize = 0
        Me.sysSetPre6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre6.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre6.Location = New System.Drawing.Point(95, 19)
        Me.sysSetPre6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre6.Name = "sysSetPre6"
        Me.sysSetPre6.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre6.TabIndex = 131
        Me.sysSetPre6.Text = "用户预设2"
        Me.ToolTip1.SetToolTip(Me.sysSetPre6, "Right Click: ReName")
        Me.sysSetPre6.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre6
        '
        Me.ReNameContextMenuStripPre6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre6.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre6})
        Me.ReNameContextMenuStripPre6.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre6.ShowImageMargin = False
        Me.ReNameContextMenuStripPre6.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre6
        '
        Me.ReNamePre6.ForeColor = System.Drawing.Color.White
        Me.ReNamePre6.Name = "ReNamePre6"
        Me.ReNamePre6.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre6.Text = "重命名"
        '
        'TimerV
        '
        Me.TimerV.Interval = 10
        '
        'TimerEq
        '
        Me.TimerEq.Interval = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.GroupBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GroupBox1.Controls.Add(Me.LabelMsg)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(2, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(980, 38)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "连接状态"
        '
        'LabelMsg
        '
        Me.LabelMsg.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Location = New System.Drawing.Point(136, 16)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(677, 17)
        Me.LabelMsg.TabIndex = 2
        Me.LabelMsg.Text = "正在搜索设备..."
        Me.LabelMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageMain)
        Me.TabControl1.Controls.Add(Me.TabPageVmeter)
        Me.TabControl1.Controls.Add(Me.TabPageGain)
        Me.TabControl1.Controls.Add(Me.TabPageDelay)
        Me.TabControl1.Controls.Add(Me.TabPageInputA)
        Me.TabControl1.Controls.Add(Me.TabPageInputB)
        Me.TabControl1.Controls.Add(Me.TabPageInputAB)
        Me.TabControl1.Controls.Add(Me.TabPageOut3)
        Me.TabControl1.Controls.Add(Me.TabPageOut2)
        Me.TabControl1.Controls.Add(Me.TabPageOut1)
        Me.TabControl1.Controls.Add(Me.TabPageOut4)
        Me.TabControl1.Controls.Add(Me.TabPageOutAll)
        Me.TabControl1.Controls.Add(Me.TabPageTest)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 74)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 570)
        Me.TabControl1.TabIndex = 7
        '
        'TabPageMain
        '
        Me.TabPageMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageMain.BackgroundImage = My.Resources.Resources.T3SA2
        Me.TabPageMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPageMain.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPageMain.Controls.Add(Me.PanalHfBt)
        Me.TabPageMain.Controls.Add(Me.PanalMfBt)
        Me.TabPageMain.Controls.Add(Me.PanalLfBt)
        Me.TabPageMain.Controls.Add(Me.Button46)
        Me.TabPageMain.Controls.Add(Me.Button40)
        Me.TabPageMain.Controls.Add(Me.PanalChbBt)
        Me.TabPageMain.Controls.Add(Me.PanalChaBt)
        Me.TabPageMain.Controls.Add(Me.Button37)
        Me.TabPageMain.ForeColor = System.Drawing.Color.White
        Me.TabPageMain.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMain.Name = "TabPageMain"
        Me.TabPageMain.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageMain.Size = New System.Drawing.Size(976, 544)
        Me.TabPageMain.TabIndex = 6
        Me.TabPageMain.Text = "面板"
        '
        'PanalHfBt
        '
        Me.PanalHfBt.BackColor = System.Drawing.Color.Transparent
        Me.PanalHfBt.FlatAppearance.BorderSize = 0
        Me.PanalHfBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PanalHfBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PanalHfBt.ForeColor = System.Drawing.Color.White
        Me.PanalHfBt.Location = New System.Drawing.Point(252, 211)
        Me.PanalHfBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanalHfBt.Name = "PanalHfBt"
        Me.PanalHfBt.Size = New System.Drawing.Size(53, 23)
        Me.PanalHfBt.TabIndex = 7
        Me.PanalHfBt.Text = "F1 EQ"
        Me.PanalHfBt.UseVisualStyleBackColor = False
        Me.PanalHfBt.Visible = False
        '
        'PanalMfBt
        '
        Me.PanalMfBt.BackColor = System.Drawing.Color.Transparent
        Me.PanalMfBt.FlatAppearance.BorderSize = 0
        Me.PanalMfBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PanalMfBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PanalMfBt.ForeColor = System.Drawing.Color.White
        Me.PanalMfBt.Location = New System.Drawing.Point(252, 239)
        Me.PanalMfBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanalMfBt.Name = "PanalMfBt"
        Me.PanalMfBt.Size = New System.Drawing.Size(53, 23)
        Me.PanalMfBt.TabIndex = 6
        Me.PanalMfBt.Text = "F2 EQ"
        Me.PanalMfBt.UseVisualStyleBackColor = False
        Me.PanalMfBt.Visible = False
        '
        'PanalLfBt
        '
        Me.PanalLfBt.BackColor = System.Drawing.Color.Transparent
        Me.PanalLfBt.FlatAppearance.BorderSize = 0
        Me.PanalLfBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PanalLfBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PanalLfBt.ForeColor = System.Drawing.Color.White
        Me.PanalLfBt.Location = New System.Drawing.Point(252, 268)
        Me.PanalLfBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanalLfBt.Name = "PanalLfBt"
        Me.PanalLfBt.Size = New System.Drawing.Size(53, 23)
        Me.PanalLfBt.TabIndex = 5
        Me.PanalLfBt.Text = "SUB EQ"
        Me.PanalLfBt.UseVisualStyleBackColor = False
        Me.PanalLfBt.Visible = False
        '
        'TabPageVmeter
        '
        Me.TabPageVmeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageVmeter.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPageVmeter.Controls.Add(Me.ButtonForAutoMute)
        Me.TabPageVmeter.Controls.Add(Me.sysLockBt)
        Me.TabPageVmeter.Controls.Add(Me.Button91)
        Me.TabPageVmeter.Controls.Add(Me.Button89)
        Me.TabPageVmeter.Controls.Add(Me.Button59)
        Me.TabPageVmeter.Controls.Add(Me.Button56)
        Me.TabPageVmeter.Controls.Add(Me.Button55)
        Me.TabPageVmeter.Controls.Add(Me.Button42)
        Me.TabPageVmeter.Controls.Add(Me.Button54)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox56)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox61)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox55)
        Me.TabPageVmeter.Controls.Add(Me.BlueToothTiShi)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox60)
        Me.TabPageVmeter.Controls.Add(Me.Button33)
        Me.TabPageVmeter.Controls.Add(Me.TabPageVmeterPanelInputToOut)
        Me.TabPageVmeter.Controls.Add(Me.Panel75)
        Me.TabPageVmeter.Controls.Add(Me.Panel69)
        Me.TabPageVmeter.Controls.Add(Me.Panel68)
        Me.TabPageVmeter.Controls.Add(Me.Panel54)
        Me.TabPageVmeter.Controls.Add(Me.Panel48)
        Me.TabPageVmeter.Controls.Add(Me.Panel27)
        Me.TabPageVmeter.Controls.Add(Me.Panel22)
        Me.TabPageVmeter.Controls.Add(Me.Panel17)
        Me.TabPageVmeter.Controls.Add(Me.Panel6)
        Me.TabPageVmeter.Controls.Add(Me.Panel4)
        Me.TabPageVmeter.Controls.Add(Me.Panel18)
        Me.TabPageVmeter.Controls.Add(Me.Button43)
        Me.TabPageVmeter.Controls.Add(Me.Button45)
        Me.TabPageVmeter.Controls.Add(Me.Label100)
        Me.TabPageVmeter.Controls.Add(Me.NumericUpDown171)
        Me.TabPageVmeter.Controls.Add(Me.ChannelLabel)
        Me.TabPageVmeter.Controls.Add(Me.Panel65)
        Me.TabPageVmeter.Controls.Add(Me.sysResetBt)
        Me.TabPageVmeter.Controls.Add(Me.Panel36)
        Me.TabPageVmeter.Controls.Add(Me.Panel52)
        Me.TabPageVmeter.Controls.Add(Me.Label83)
        Me.TabPageVmeter.Controls.Add(Me.Panel47)
        Me.TabPageVmeter.Controls.Add(Me.Button57)
        Me.TabPageVmeter.Controls.Add(Me.Button58)
        Me.TabPageVmeter.Controls.Add(Me.Panel10)
        Me.TabPageVmeter.Controls.Add(Me.Panel37)
        Me.TabPageVmeter.Controls.Add(Me.Panel61)
        Me.TabPageVmeter.Controls.Add(Me.Panel67)
        Me.TabPageVmeter.Controls.Add(Me.Panel62)
        Me.TabPageVmeter.Controls.Add(Me.Panel60)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChabP)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChbP)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChabPeqBt)
        Me.TabPageVmeter.Controls.Add(Me.Panel49)
        Me.TabPageVmeter.Controls.Add(Me.Panel55)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChbPeqBt)
        Me.TabPageVmeter.Controls.Add(Me.Panel23)
        Me.TabPageVmeter.Controls.Add(Me.InputABSameCheckBox)
        Me.TabPageVmeter.Controls.Add(Me.Button48)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox13)
        Me.TabPageVmeter.Controls.Add(Me.Button41)
        Me.TabPageVmeter.Controls.Add(Me.Panel56)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox20)
        Me.TabPageVmeter.Controls.Add(Me.Panel26)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox36)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox30)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox24)
        Me.TabPageVmeter.Controls.Add(Me.Panel21)
        Me.TabPageVmeter.Controls.Add(Me.Button36)
        Me.TabPageVmeter.Controls.Add(Me.GroupBox17)
        Me.TabPageVmeter.Controls.Add(Me.Label26)
        Me.TabPageVmeter.Controls.Add(Me.Button35)
        Me.TabPageVmeter.Controls.Add(Me.Button44)
        Me.TabPageVmeter.Controls.Add(Me.Label81)
        Me.TabPageVmeter.Controls.Add(Me.Panel20)
        Me.TabPageVmeter.Controls.Add(Me.Panel34)
        Me.TabPageVmeter.Controls.Add(Me.Label72)
        Me.TabPageVmeter.Controls.Add(Me.Panel25)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChaPeqBt)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChaP)
        Me.TabPageVmeter.Controls.Add(Me.Panel28)
        Me.TabPageVmeter.Controls.Add(Me.Panel58)
        Me.TabPageVmeter.Controls.Add(Me.Panel59)
        Me.TabPageVmeter.Controls.Add(Me.Panel53)
        Me.TabPageVmeter.Controls.Add(Me.Panel1)
        Me.TabPageVmeter.Controls.Add(Me.Panel64)
        Me.TabPageVmeter.Controls.Add(Me.Panel66)
        Me.TabPageVmeter.Controls.Add(Me.Panel63)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChbLine)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChabLine)
        Me.TabPageVmeter.Controls.Add(Me.SysInputChaLine)
        Me.TabPageVmeter.ForeColor = System.Drawing.Color.White
        Me.TabPageVmeter.Location = New System.Drawing.Point(4, 22)
        Me.TabPageVmeter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeter.Name = "TabPageVmeter"
        Me.TabPageVmeter.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeter.Size = New System.Drawing.Size(976, 544)
        Me.TabPageVmeter.TabIndex = 2
        Me.TabPageVmeter.Text = "系统设置"
        '
        'ButtonForAutoMute
        '
        Me.ButtonForAutoMute.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonForAutoMute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonForAutoMute.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonForAutoMute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForAutoMute.ForeColor = System.Drawing.Color.White
        Me.ButtonForAutoMute.Location = New System.Drawing.Point(703, 418)
        Me.ButtonForAutoMute.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonForAutoMute.Name = "ButtonForAutoMute"
        Me.ButtonForAutoMute.Size = New System.Drawing.Size(75, 80)
        Me.ButtonForAutoMute.TabIndex = 172
        Me.ButtonForAutoMute.Text = "自动静音"
        Me.ButtonForAutoMute.UseVisualStyleBackColor = False
        '
        'sysLockBt
        '
        Me.sysLockBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysLockBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysLockBt.FlatAppearance.BorderSize = 0
        Me.sysLockBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysLockBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysLockBt.ForeColor = System.Drawing.Color.Black
        Me.sysLockBt.Location = New System.Drawing.Point(793, 415)
        Me.sysLockBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysLockBt.Name = "sysLockBt"
        Me.sysLockBt.Size = New System.Drawing.Size(80, 23)
        Me.sysLockBt.TabIndex = 171
        Me.sysLockBt.Text = "Lock"
        Me.sysLockBt.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.FlatAppearance.BorderSize = 0
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.Black
        Me.Button91.Location = New System.Drawing.Point(606, 286)
        Me.Button91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(50, 29)
        Me.Button91.TabIndex = 170
        Me.Button91.Text = "Gain"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatAppearance.BorderSize = 0
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.Black
        Me.Button89.Location = New System.Drawing.Point(606, 230)
        Me.Button89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(50, 29)
        Me.Button89.TabIndex = 169
        Me.Button89.Text = "Gain"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(606, 176)
        Me.Button59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(50, 29)
        Me.Button59.TabIndex = 168
        Me.Button59.Text = "Gain"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Transparent
        Me.Button56.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(672, 286)
        Me.Button56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(57, 29)
        Me.Button56.TabIndex = 167
        Me.Button56.Text = "Delay"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Transparent
        Me.Button55.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(672, 230)
        Me.Button55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(57, 29)
        Me.Button55.TabIndex = 166
        Me.Button55.Text = "Delay"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.BackgroundImage = My.Resources.Resources.GainDelay0
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(472, 176)
        Me.Button42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(50, 194)
        Me.Button42.TabIndex = 81
        Me.Button42.Text = "Gain"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Transparent
        Me.Button54.BackgroundImage = My.Resources.Resources.GainDelay0
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(539, 176)
        Me.Button54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(50, 139)
        Me.Button54.TabIndex = 165
        Me.Button54.Text = "PEQ"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.sysSetPre13)
        Me.GroupBox56.Controls.Add(Me.sysSetPre14)
        Me.GroupBox56.Controls.Add(Me.sysSetPre15)
        Me.GroupBox56.Controls.Add(Me.sysSetPre7)
        Me.GroupBox56.Controls.Add(Me.sysSetPre8)
        Me.GroupBox56.Controls.Add(Me.sysSetPre9)
        Me.GroupBox56.Controls.Add(Me.sysSetPre10)
        Me.GroupBox56.Controls.Add(Me.sysSetPre11)
        Me.GroupBox56.Controls.Add(Me.sysSetPre12)
        Me.GroupBox56.Controls.Add(Me.sysSetPre5)
        Me.GroupBox56.Controls.Add(Me.sysSetPre6)
        Me.GroupBox56.ForeColor = System.Drawing.Color.White
        Me.GroupBox56.Location = New System.Drawing.Point(317, 467)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(358, 53)
        Me.GroupBox56.TabIndex = 132
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "自定义"
        '
        'sysSetPre13
        '
        Me.sysSetPre13.BackgroundImage = CType(resources.GetObject("sysSetPre13.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre13.ContextMenuStrip = Me.ReNameContextMenuStripPre13
        Me.sysSetPre13.FlatAppearance.BorderSize = 0
        Me.sysSetPre13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre13.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre13.Location = New System.Drawing.Point(277, 67)
        Me.sysSetPre13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre13.Name = "sysSetPre13"
        Me.sysSetPre13.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre13.TabIndex = 138
        Me.sysSetPre13.Text = "用户预设9"
        Me.sysSetPre13.UseVisualStyleBackColor = False
        Me.sysSetPre13.Visible = False
        '
        'ReNameContextMenuStripPre13
        '
        Me.ReNameContextMenuStripPre13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre13.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre13})
        Me.ReNameContextMenuStripPre13.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre13.ShowImageMargin = False
        Me.ReNameContextMenuStripPre13.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre13
        '
        Me.ReNamePre13.ForeColor = System.Drawing.Color.White
        Me.ReNamePre13.Name = "ReNamePre13"
        Me.ReNamePre13.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre13.Text = "重命名"
        '
        'sysSetPre14
        '
        Me.sysSetPre14.BackgroundImage = CType(resources.GetObject("sysSetPre14.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre14.ContextMenuStrip = Me.ReNameContextMenuStripPre14
        Me.sysSetPre14.FlatAppearance.BorderSize = 0
        Me.sysSetPre14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre14.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre14.Location = New System.Drawing.Point(366, 67)
        Me.sysSetPre14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre14.Name = "sysSetPre14"
        Me.sysSetPre14.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre14.TabIndex = 139
        Me.sysSetPre14.Text = "用户预设10"
        Me.sysSetPre14.UseVisualStyleBackColor = False
        Me.sysSetPre14.Visible = False
        '
        'ReNameContextMenuStripPre14
        '
        Me.ReNameContextMenuStripPre14.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre14.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre14})
        Me.ReNameContextMenuStripPre14.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre14.ShowImageMargin = False
        Me.ReNameContextMenuStripPre14.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre14
        '
        Me.ReNamePre14.ForeColor = System.Drawing.Color.White
        Me.ReNamePre14.Name = "ReNamePre14"
        Me.ReNamePre14.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre14.Text = "重命名"
        '
        'sysSetPre15
        '
        Me.sysSetPre15.BackgroundImage = CType(resources.GetObject("sysSetPre15.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre15.ContextMenuStrip = Me.ReNameContextMenuStripPre15
        Me.sysSetPre15.FlatAppearance.BorderSize = 0
        Me.sysSetPre15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre15.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre15.Location = New System.Drawing.Point(455, 67)
        Me.sysSetPre15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre15.Name = "sysSetPre15"
        Me.sysSetPre15.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre15.TabIndex = 140
        Me.sysSetPre15.Text = "用户预设11"
        Me.sysSetPre15.UseVisualStyleBackColor = False
        Me.sysSetPre15.Visible = False
        '
        'ReNameContextMenuStripPre15
        '
        Me.ReNameContextMenuStripPre15.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre15.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre15})
        Me.ReNameContextMenuStripPre15.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre15.ShowImageMargin = False
        Me.ReNameContextMenuStripPre15.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre15
        '
        Me.ReNamePre15.ForeColor = System.Drawing.Color.White
        Me.ReNamePre15.Name = "ReNamePre15"
        Me.ReNamePre15.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre15.Text = "重命名"
        '
        'sysSetPre9
        '
        Me.sysSetPre9.BackgroundImage = CType(resources.GetObject("sysSetPre9.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre9.ContextMenuStrip = Me.ReNameContextMenuStripPre9
        Me.sysSetPre9.FlatAppearance.BorderSize = 0
        Me.sysSetPre9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre9.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre9.Location = New System.Drawing.Point(366, 19)
        Me.sysSetPre9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre9.Name = "sysSetPre9"
        Me.sysSetPre9.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre9.TabIndex = 137
        Me.sysSetPre9.Text = "用户预设5"
        Me.sysSetPre9.UseVisualStyleBackColor = False
        Me.sysSetPre9.Visible = False
        '
        'ReNameContextMenuStripPre9
        '
        Me.ReNameContextMenuStripPre9.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre9.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre9})
        Me.ReNameContextMenuStripPre9.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre9.ShowImageMargin = False
        Me.ReNameContextMenuStripPre9.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre9
        '
        Me.ReNamePre9.ForeColor = System.Drawing.Color.White
        Me.ReNamePre9.Name = "ReNamePre9"
        Me.ReNamePre9.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre9.Text = "重命名"
        '
        'sysSetPre10
        '
        Me.sysSetPre10.BackgroundImage = CType(resources.GetObject("sysSetPre10.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre10.ContextMenuStrip = Me.ReNameContextMenuStripPre10
        Me.sysSetPre10.FlatAppearance.BorderSize = 0
        Me.sysSetPre10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre10.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre10.Location = New System.Drawing.Point(10, 67)
        Me.sysSetPre10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre10.Name = "sysSetPre10"
        Me.sysSetPre10.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre10.TabIndex = 132
        Me.sysSetPre10.Text = "用户预设6"
        Me.sysSetPre10.UseVisualStyleBackColor = False
        Me.sysSetPre10.Visible = False
        '
        'ReNameContextMenuStripPre10
        '
        Me.ReNameContextMenuStripPre10.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre10.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre10})
        Me.ReNameContextMenuStripPre10.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre10.ShowImageMargin = False
        Me.ReNameContextMenuStripPre10.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre10
        '
        Me.ReNamePre10.ForeColor = System.Drawing.Color.White
        Me.ReNamePre10.Name = "ReNamePre10"
        Me.ReNamePre10.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre10.Text = "重命名"
        '
        'sysSetPre11
        '
        Me.sysSetPre11.BackgroundImage = CType(resources.GetObject("sysSetPre11.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre11.ContextMenuStrip = Me.ReNameContextMenuStripPre11
        Me.sysSetPre11.FlatAppearance.BorderSize = 0
        Me.sysSetPre11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre11.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre11.Location = New System.Drawing.Point(99, 67)
        Me.sysSetPre11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre11.Name = "sysSetPre11"
        Me.sysSetPre11.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre11.TabIndex = 133
        Me.sysSetPre11.Text = "用户预设7"
        Me.sysSetPre11.UseVisualStyleBackColor = False
        Me.sysSetPre11.Visible = False
        '
        'ReNameContextMenuStripPre11
        '
        Me.ReNameContextMenuStripPre11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre11.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre11})
        Me.ReNameContextMenuStripPre11.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre11.ShowImageMargin = False
        Me.ReNameContextMenuStripPre11.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre11
        '
        Me.ReNamePre11.ForeColor = System.Drawing.Color.White
        Me.ReNamePre11.Name = "ReNamePre11"
        Me.ReNamePre11.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre11.Text = "重命名"
        '
        'sysSetPre12
        '
        Me.sysSetPre12.BackgroundImage = CType(resources.GetObject("sysSetPre12.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre12.ContextMenuStrip = Me.ReNameContextMenuStripPre12
        Me.sysSetPre12.FlatAppearance.BorderSize = 0
        Me.sysSetPre12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre12.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre12.Location = New System.Drawing.Point(188, 67)
        Me.sysSetPre12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre12.Name = "sysSetPre12"
        Me.sysSetPre12.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre12.TabIndex = 134
        Me.sysSetPre12.Text = "用户预设8"
        Me.sysSetPre12.UseVisualStyleBackColor = False
        Me.sysSetPre12.Visible = False
        '
        'ReNameContextMenuStripPre12
        '
        Me.ReNameContextMenuStripPre12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre12.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre12})
        Me.ReNameContextMenuStripPre12.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre12.ShowImageMargin = False
        Me.ReNameContextMenuStripPre12.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre12
        '
        Me.ReNamePre12.ForeColor = System.Drawing.Color.White
        Me.ReNamePre12.Name = "ReNamePre12"
        Me.ReNamePre12.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre12.Text = "重命名"
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.sysSetPre4)
        Me.GroupBox61.Controls.Add(Me.sysSetPre3)
        Me.GroupBox61.Controls.Add(Me.sysSetPre2)
        Me.GroupBox61.Controls.Add(Me.sysSetPre1)
        Me.GroupBox61.ForeColor = System.Drawing.Color.White
        Me.GroupBox61.Location = New System.Drawing.Point(317, 396)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(358, 53)
        Me.GroupBox61.TabIndex = 164
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "情景模式"
        '
        'sysSetPre4
        '
        Me.sysSetPre4.BackgroundImage = CType(resources.GetObject("sysSetPre4.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre4.FlatAppearance.BorderSize = 0
        Me.sysSetPre4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre4.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre4.Location = New System.Drawing.Point(273, 19)

    End Sub

End Class
