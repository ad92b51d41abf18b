Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.sysSetPre4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre4.Name = "sysSetPre4"
        Me.sysSetPre4.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre4.TabIndex = 129
        Me.sysSetPre4.Text = "KTV"
        Me.sysSetPre4.UseVisualStyleBackColor = False
        '
        'sysSetPre3
        '
        Me.sysSetPre3.BackgroundImage = CType(resources.GetObject("sysSetPre3.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre3.FlatAppearance.BorderSize = 0
        Me.sysSetPre3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre3.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre3.Location = New System.Drawing.Point(184, 19)
        Me.sysSetPre3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre3.Name = "sysSetPre3"
        Me.sysSetPre3.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre3.TabIndex = 128
        Me.sysSetPre3.Text = "音乐"
        Me.sysSetPre3.UseVisualStyleBackColor = False
        '
        'sysSetPre2
        '
        Me.sysSetPre2.BackgroundImage = CType(resources.GetObject("sysSetPre2.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre2.FlatAppearance.BorderSize = 0
        Me.sysSetPre2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre2.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre2.Location = New System.Drawing.Point(95, 19)
        Me.sysSetPre2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre2.Name = "sysSetPre2"
        Me.sysSetPre2.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre2.TabIndex = 127
        Me.sysSetPre2.Text = "商演"
        Me.sysSetPre2.UseVisualStyleBackColor = False
        '
        'sysSetPre1
        '
        Me.sysSetPre1.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysSetPre1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysSetPre1.FlatAppearance.BorderSize = 0
        Me.sysSetPre1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre1.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre1.Location = New System.Drawing.Point(6, 19)
        Me.sysSetPre1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre1.Name = "sysSetPre1"
        Me.sysSetPre1.Size = New System.Drawing.Size(80, 23)
        Me.sysSetPre1.TabIndex = 126
        Me.sysSetPre1.Text = "会议"
        Me.sysSetPre1.UseVisualStyleBackColor = False
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Panel7)
        Me.GroupBox55.Controls.Add(Me.sysDelayUnit)
        Me.GroupBox55.Location = New System.Drawing.Point(601, 53)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox55.TabIndex = 130
        Me.GroupBox55.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Label564)
        Me.Panel7.Location = New System.Drawing.Point(6, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(95, 20)
        Me.Panel7.TabIndex = 150
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.White
        Me.Label564.Location = New System.Drawing.Point(1, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(95, 20)
        Me.Label564.TabIndex = 28
        Me.Label564.Text = "延时单位"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sysDelayUnit
        '
        Me.sysDelayUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sysDelayUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sysDelayUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysDelayUnit.ForeColor = System.Drawing.Color.White
        Me.sysDelayUnit.FormattingEnabled = True
        Me.sysDelayUnit.Items.AddRange(New Object() {"时间(毫秒)", "距离(米)", "距离(英尺)"})
        Me.sysDelayUnit.Location = New System.Drawing.Point(7, 32)
        Me.sysDelayUnit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysDelayUnit.Name = "sysDelayUnit"
        Me.sysDelayUnit.Size = New System.Drawing.Size(93, 20)
        Me.sysDelayUnit.TabIndex = 63
        '
        'BlueToothTiShi
        '
        Me.BlueToothTiShi.AutoSize = True
        Me.BlueToothTiShi.Location = New System.Drawing.Point(490, 123)
        Me.BlueToothTiShi.Name = "BlueToothTiShi"
        Me.BlueToothTiShi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BlueToothTiShi.Size = New System.Drawing.Size(107, 12)
        Me.BlueToothTiShi.TabIndex = 163
        Me.BlueToothTiShi.Text = "请从主箱的AUX输出"
        Me.BlueToothTiShi.Visible = False
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.BlueToothMode)
        Me.GroupBox60.Controls.Add(Me.BlueToothBt)
        Me.GroupBox60.Controls.Add(Me.Panel95)
        Me.GroupBox60.Location = New System.Drawing.Point(489, 53)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox60.TabIndex = 161
        Me.GroupBox60.TabStop = False
        '
        'BlueToothMode
        '
        Me.BlueToothMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.BlueToothMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BlueToothMode.Enabled = False
        Me.BlueToothMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BlueToothMode.ForeColor = System.Drawing.Color.White
        Me.BlueToothMode.FormattingEnabled = True
        Me.BlueToothMode.Items.AddRange(New Object() {"立体声", "单声道"})
        Me.BlueToothMode.Location = New System.Drawing.Point(14, 32)
        Me.BlueToothMode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BlueToothMode.Name = "BlueToothMode"
        Me.BlueToothMode.Size = New System.Drawing.Size(80, 20)
        Me.BlueToothMode.TabIndex = 163
        '
        'BlueToothBt
        '
        Me.BlueToothBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BlueToothBt.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.BlueToothBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BlueToothBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BlueToothBt.FlatAppearance.BorderSize = 0
        Me.BlueToothBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BlueToothBt.ForeColor = System.Drawing.Color.Black
        Me.BlueToothBt.Location = New System.Drawing.Point(9, 31)
        Me.BlueToothBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BlueToothBt.Name = "BlueToothBt"
        Me.BlueToothBt.Size = New System.Drawing.Size(41, 23)
        Me.BlueToothBt.TabIndex = 164
        Me.BlueToothBt.Text = "关"
        Me.BlueToothBt.UseVisualStyleBackColor = False
        Me.BlueToothBt.Visible = False
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.Transparent
        Me.Panel95.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel95.Controls.Add(Me.Label145)
        Me.Panel95.Location = New System.Drawing.Point(6, 0)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(95, 20)
        Me.Panel95.TabIndex = 162
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(1, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(95, 20)
        Me.Label145.TabIndex = 28
        Me.Label145.Text = "蓝牙"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button33
        '
        Me.Button33.BackgroundImage = My.Resources.Resources.Hgain0
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(104, 262)
        Me.Button33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(62, 29)
        Me.Button33.TabIndex = 67
        Me.Button33.Text = "Gain"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'TabPageVmeterPanelInputToOut
        '
        Me.TabPageVmeterPanelInputToOut.BackColor = System.Drawing.Color.Transparent
        Me.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Resources.Line_CHA_CHA
        Me.TabPageVmeterPanelInputToOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageVmeterPanelInputToOut.Location = New System.Drawing.Point(292, 185)
        Me.TabPageVmeterPanelInputToOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterPanelInputToOut.Name = "TabPageVmeterPanelInputToOut"
        Me.TabPageVmeterPanelInputToOut.Size = New System.Drawing.Size(112, 174)
        Me.TabPageVmeterPanelInputToOut.TabIndex = 89
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel75.Controls.Add(Me.Label563)
        Me.Panel75.Location = New System.Drawing.Point(406, 341)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(50, 27)
        Me.Panel75.TabIndex = 160
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.Color.Transparent
        Me.Label563.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label563.ForeColor = System.Drawing.Color.Black
        Me.Label563.Location = New System.Drawing.Point(9, 6)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(34, 14)
        Me.Label563.TabIndex = 121
        Me.Label563.Text = "AUX"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel69.Controls.Add(Me.Label562)
        Me.Panel69.Location = New System.Drawing.Point(406, 286)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(50, 27)
        Me.Panel69.TabIndex = 159
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.Black
        Me.Label562.Location = New System.Drawing.Point(9, 6)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(34, 14)
        Me.Label562.TabIndex = 120
        Me.Label562.Text = "SUB"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel68.Controls.Add(Me.Label561)
        Me.Panel68.Location = New System.Drawing.Point(406, 231)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(50, 27)
        Me.Panel68.TabIndex = 158
        '
        'Label561
        '
        Me.Label561.BackColor = System.Drawing.Color.Transparent
        Me.Label561.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label561.ForeColor = System.Drawing.Color.Black
        Me.Label561.Location = New System.Drawing.Point(9, 6)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(34, 14)
        Me.Label561.TabIndex = 119
        Me.Label561.Text = "F2"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Transparent
        Me.Panel54.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel54.Controls.Add(Me.Label560)
        Me.Panel54.Location = New System.Drawing.Point(406, 176)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(50, 27)
        Me.Panel54.TabIndex = 157
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.Black
        Me.Label560.Location = New System.Drawing.Point(9, 6)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(34, 14)
        Me.Label560.TabIndex = 118
        Me.Label560.Text = "F1"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel48.Controls.Add(Me.Label82)
        Me.Panel48.Location = New System.Drawing.Point(883, 341)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(79, 29)
        Me.Panel48.TabIndex = 156
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 29)
        Me.Label82.TabIndex = 55
        Me.Label82.Text = "AUXoutput"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel27.Controls.Add(Me.Label80)
        Me.Panel27.Location = New System.Drawing.Point(883, 285)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(79, 29)
        Me.Panel27.TabIndex = 155
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(79, 29)
        Me.Label80.TabIndex = 55
        Me.Label80.Text = "SUBoutput"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel22.Controls.Add(Me.Label27)
        Me.Panel22.Location = New System.Drawing.Point(883, 231)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(79, 29)
        Me.Panel22.TabIndex = 154
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 29)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "F2output"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel17.Controls.Add(Me.Label73)
        Me.Panel17.Location = New System.Drawing.Point(883, 176)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(79, 29)
        Me.Panel17.TabIndex = 153
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 29)
        Me.Label73.TabIndex = 55
        Me.Label73.Text = "F1output"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel6.Controls.Add(Me.Label69)
        Me.Panel6.Location = New System.Drawing.Point(13, 329)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(58, 26)
        Me.Panel6.TabIndex = 149
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(2, 5)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(58, 14)
        Me.Label69.TabIndex = 145
        Me.Label69.Text = "CHB"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Location = New System.Drawing.Point(13, 163)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(58, 26)
        Me.Panel4.TabIndex = 148
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(2, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(58, 14)
        Me.Label74.TabIndex = 145
        Me.Label74.Text = "CHA"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Brown
        Me.Panel18.Location = New System.Drawing.Point(134, 206)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(3, 57)
        Me.Panel18.TabIndex = 115
        Me.Panel18.Visible = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(672, 176)
        Me.Button43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(57, 29)
        Me.Button43.TabIndex = 80
        Me.Button43.Text = "Delay"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(743, 176)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(57, 29)
        Me.Button45.TabIndex = 78
        Me.Button45.Text = "Xover"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(667, 116)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(66, 12)
        Me.Label100.TabIndex = 134
        Me.Label100.Text = "压缩比："
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label100.Visible = False
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown171.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown171.Location = New System.Drawing.Point(674, 136)
        Me.NumericUpDown171.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown171.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown171.TabIndex = 133
        Me.NumericUpDown171.Tag = ""
        Me.NumericUpDown171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown171.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown171.Visible = False
        '
        'ChannelLabel
        '
        Me.ChannelLabel.AutoSize = True
        Me.ChannelLabel.ForeColor = System.Drawing.Color.Red
        Me.ChannelLabel.Location = New System.Drawing.Point(378, 18)
        Me.ChannelLabel.Name = "ChannelLabel"
        Me.ChannelLabel.Size = New System.Drawing.Size(107, 12)
        Me.ChannelLabel.TabIndex = 131
        Me.ChannelLabel.Text = "CHA CHB有信号输入"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.BackgroundImage = My.Resources.Resources.opa
        Me.Panel65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel65.Location = New System.Drawing.Point(104, 159)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(62, 62)
        Me.Panel65.TabIndex = 109
        '
        'sysResetBt
        '
        Me.sysResetBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysResetBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysResetBt.FlatAppearance.BorderSize = 0
        Me.sysResetBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysResetBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysResetBt.ForeColor = System.Drawing.Color.Black
        Me.sysResetBt.Location = New System.Drawing.Point(793, 482)
        Me.sysResetBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysResetBt.Name = "sysResetBt"
        Me.sysResetBt.Size = New System.Drawing.Size(80, 23)
        Me.sysResetBt.TabIndex = 129
        Me.sysResetBt.Text = "Reset"
        Me.sysResetBt.UseVisualStyleBackColor = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel36.Enabled = False
        Me.Panel36.Location = New System.Drawing.Point(393, 350)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(11, 11)
        Me.Panel36.TabIndex = 53
        Me.Panel36.Visible = False
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel52.Location = New System.Drawing.Point(66, 408)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(20, 2)
        Me.Panel52.TabIndex = 117
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Red
        Me.Label83.Location = New System.Drawing.Point(883, 355)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 14)
        Me.Label83.TabIndex = 56
        Me.Label83.Text = "AUXoutput"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.Visible = False
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Brown
        Me.Panel47.Location = New System.Drawing.Point(66, 247)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(20, 2)
        Me.Panel47.TabIndex = 116
        '
        'Button57
        '
        Me.Button57.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.Black
        Me.Button57.Location = New System.Drawing.Point(672, 341)
        Me.Button57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(57, 29)
        Me.Button57.TabIndex = 72
        Me.Button57.Text = "Delay"
        Me.Button57.UseVisualStyleBackColor = False
        Me.Button57.Visible = False
        '
        'Button58
        '
        Me.Button58.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Black
        Me.Button58.Location = New System.Drawing.Point(606, 341)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(50, 29)
        Me.Button58.TabIndex = 73
        Me.Button58.Text = "Gain"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel10.Location = New System.Drawing.Point(134, 294)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(3, 46)
        Me.Panel10.TabIndex = 114
        Me.Panel10.Visible = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel37.Location = New System.Drawing.Point(415, 354)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(480, 2)
        Me.Panel37.TabIndex = 54
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.BackgroundImage = My.Resources.Resources.opa
        Me.Panel61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel61.Location = New System.Drawing.Point(104, 324)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(62, 62)
        Me.Panel61.TabIndex = 104
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Brown
        Me.Panel67.Location = New System.Drawing.Point(76, 202)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(30, 2)
        Me.Panel67.TabIndex = 112
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel62.Location = New System.Drawing.Point(43, 341)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(72, 2)
        Me.Panel62.TabIndex = 106
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel60.Location = New System.Drawing.Point(188, 286)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(3, 68)
        Me.Panel60.TabIndex = 103
        '
        'SysInputChabP
        '
        Me.SysInputChabP.BackColor = System.Drawing.Color.Green
        Me.SysInputChabP.Location = New System.Drawing.Point(280, 267)
        Me.SysInputChabP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChabP.Name = "SysInputChabP"
        Me.SysInputChabP.Size = New System.Drawing.Size(11, 11)
        Me.SysInputChabP.TabIndex = 61
        '
        'SysInputChbP
        '
        Me.SysInputChbP.BackColor = System.Drawing.Color.MediumBlue
        Me.SysInputChbP.Location = New System.Drawing.Point(280, 350)
        Me.SysInputChbP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChbP.Name = "SysInputChbP"
        Me.SysInputChbP.Size = New System.Drawing.Size(11, 11)
        Me.SysInputChbP.TabIndex = 61
        '
        'SysInputChabPeqBt
        '
        Me.SysInputChabPeqBt.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain2
        Me.SysInputChabPeqBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChabPeqBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChabPeqBt.Enabled = False
        Me.SysInputChabPeqBt.FlatAppearance.BorderSize = 0
        Me.SysInputChabPeqBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChabPeqBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChabPeqBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChabPeqBt.Location = New System.Drawing.Point(304, 259)
        Me.SysInputChabPeqBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChabPeqBt.Name = "SysInputChabPeqBt"
        Me.SysInputChabPeqBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChabPeqBt.TabIndex = 76
        Me.SysInputChabPeqBt.Text = "PEQ"
        Me.SysInputChabPeqBt.UseVisualStyleBackColor = False
        Me.SysInputChabPeqBt.Visible = False
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Transparent
        Me.Panel49.BackgroundImage = My.Resources.Resources.opa
        Me.Panel49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel49.Controls.Add(Me.Label370)
        Me.Panel49.Location = New System.Drawing.Point(208, 242)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(62, 62)
        Me.Panel49.TabIndex = 99
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(1, 6)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(32, 47)
        Me.Label370.TabIndex = 59
        Me.Label370.Text = "CHA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHB"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Green
        Me.Panel55.Location = New System.Drawing.Point(245, 272)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(40, 2)
        Me.Panel55.TabIndex = 60
        '
        'SysInputChbPeqBt
        '
        Me.SysInputChbPeqBt.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain2
        Me.SysInputChbPeqBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChbPeqBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChbPeqBt.Enabled = False
        Me.SysInputChbPeqBt.FlatAppearance.BorderSize = 0
        Me.SysInputChbPeqBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChbPeqBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChbPeqBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChbPeqBt.Location = New System.Drawing.Point(304, 341)
        Me.SysInputChbPeqBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChbPeqBt.Name = "SysInputChbPeqBt"
        Me.SysInputChbPeqBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChbPeqBt.TabIndex = 76
        Me.SysInputChbPeqBt.Text = "PEQ"
        Me.SysInputChbPeqBt.UseVisualStyleBackColor = False
        Me.SysInputChbPeqBt.Visible = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel23.Location = New System.Drawing.Point(160, 354)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(125, 2)
        Me.Panel23.TabIndex = 60
        '
        'InputABSameCheckBox
        '
        Me.InputABSameCheckBox.AutoSize = True
        Me.InputABSameCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.InputABSameCheckBox.Enabled = False
        Me.InputABSameCheckBox.ForeColor = System.Drawing.Color.White
        Me.InputABSameCheckBox.Location = New System.Drawing.Point(72, 445)
        Me.InputABSameCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputABSameCheckBox.Name = "InputABSameCheckBox"
        Me.InputABSameCheckBox.Size = New System.Drawing.Size(120, 16)
        Me.InputABSameCheckBox.TabIndex = 96
        Me.InputABSameCheckBox.Text = "ChA和ChB同时调整"
        Me.InputABSameCheckBox.UseVisualStyleBackColor = False
        Me.InputABSameCheckBox.Visible = False
        '
        'Button48
        '
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(743, 286)
        Me.Button48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(57, 29)
        Me.Button48.TabIndex = 95
        Me.Button48.Text = "Xover"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton3)
        Me.GroupBox13.Controls.Add(Me.RadioButton2)
        Me.GroupBox13.Controls.Add(Me.RadioButton1)
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(767, 41)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(109, 90)
        Me.GroupBox13.TabIndex = 49
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "延时单位"
        Me.GroupBox13.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(16, 65)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "距离(英尺)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(16, 43)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "距离(米)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 21)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "时间(毫秒)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Black
        Me.Button41.Location = New System.Drawing.Point(743, 230)
        Me.Button41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(57, 29)
        Me.Button41.TabIndex = 94
        Me.Button41.Text = "Xover"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel56.Enabled = False
        Me.Panel56.Location = New System.Drawing.Point(393, 295)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(11, 11)
        Me.Panel56.TabIndex = 93
        Me.Panel56.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox20.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox20.Controls.Add(Me.Label188)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox20.Controls.Add(Me.Label187)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox20.Controls.Add(Me.Label185)
        Me.GroupBox20.Controls.Add(Me.Label186)
        Me.GroupBox20.Location = New System.Drawing.Point(660, 160)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox20.Size = New System.Drawing.Size(97, 170)
        Me.GroupBox20.TabIndex = 58
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Visible = False
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown65.DecimalPlaces = 1
        Me.NumericUpDown65.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown65.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown65.Location = New System.Drawing.Point(15, 141)
        Me.NumericUpDown65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown65.TabIndex = 67
        Me.NumericUpDown65.Tag = ""
        Me.NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown65.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(2, 122)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(95, 12)
        Me.Label188.TabIndex = 66
        Me.Label188.Text = "释放时间(s)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown63.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown63.Location = New System.Drawing.Point(15, 93)
        Me.NumericUpDown63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown63.TabIndex = 65
        Me.NumericUpDown63.Tag = ""
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown63.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(2, 74)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(95, 12)
        Me.Label187.TabIndex = 64
        Me.Label187.Text = "Attack Time(ms)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown64.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown64.Location = New System.Drawing.Point(15, 46)
        Me.NumericUpDown64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown64.TabIndex = 63
        Me.NumericUpDown64.Tag = ""
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown64.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(2, 28)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(95, 12)
        Me.Label185.TabIndex = 62
        Me.Label185.Text = "门限值(dBu)"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(13, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(68, 20)
        Me.Label186.TabIndex = 28
        Me.Label186.Text = "限幅器"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel26.Enabled = False
        Me.Panel26.Location = New System.Drawing.Point(393, 185)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(11, 11)
        Me.Panel26.TabIndex = 92
        Me.Panel26.Visible = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.ComboBox13)
        Me.GroupBox36.Controls.Add(Me.Panel8)
        Me.GroupBox36.Location = New System.Drawing.Point(377, 53)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox36.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox36.TabIndex = 69
        Me.GroupBox36.TabStop = False
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox13.ForeColor = System.Drawing.Color.White
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"AUTO", "CHA", "CHB"})
        Me.ComboBox13.Location = New System.Drawing.Point(15, 32)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox13.TabIndex = 63
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Label321)
        Me.Panel8.Location = New System.Drawing.Point(6, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(95, 20)
        Me.Panel8.TabIndex = 151
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.White
        Me.Label321.Location = New System.Drawing.Point(2, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(95, 20)
        Me.Label321.TabIndex = 28
        Me.Label321.Text = "AUX输出源"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ComboBox12)
        Me.GroupBox30.Controls.Add(Me.Panel9)
        Me.GroupBox30.Location = New System.Drawing.Point(250, 53)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox30.Size = New System.Drawing.Size(122, 67)
        Me.GroupBox30.TabIndex = 69
        Me.GroupBox30.TabStop = False
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox12.ForeColor = System.Drawing.Color.White
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"CHA", "CHB", "CHA+CHB", "BlueTooth"})
        Me.ComboBox12.Location = New System.Drawing.Point(22, 32)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox12.TabIndex = 63
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Label269)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(122, 20)
        Me.Panel9.TabIndex = 152
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.White
        Me.Label269.Location = New System.Drawing.Point(0, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(129, 20)
        Me.Label269.TabIndex = 28
        Me.Label269.Text = "F1/F2/SUB输入源"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ComboBox11)
        Me.GroupBox24.Controls.Add(Me.Label218)
        Me.GroupBox24.Location = New System.Drawing.Point(124, 53)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox24.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox24.TabIndex = 69
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Visible = False
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"CHA", "CHB", "CHA+CHB"})
        Me.ComboBox11.Location = New System.Drawing.Point(19, 32)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox11.TabIndex = 63
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label218.ForeColor = System.Drawing.Color.Snow
        Me.Label218.Location = New System.Drawing.Point(19, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(64, 20)
        Me.Label218.TabIndex = 28
        Me.Label218.Text = "MF输入源"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel21.Enabled = False
        Me.Panel21.Location = New System.Drawing.Point(393, 240)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(11, 11)
        Me.Panel21.TabIndex = 62
        Me.Panel21.Visible = False
        '
        'Button36
        '
        Me.Button36.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Black
        Me.Button36.Location = New System.Drawing.Point(816, 286)
        Me.Button36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(50, 29)
        Me.Button36.TabIndex = 91
        Me.Button36.Text = "PEQ"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Out1InputSource)
        Me.GroupBox17.Controls.Add(Me.Label182)
        Me.GroupBox17.Location = New System.Drawing.Point(11, 53)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox17.TabIndex = 55
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Visible = False
        '
        'Out1InputSource
        '
        Me.Out1InputSource.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Out1InputSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Out1InputSource.ForeColor = System.Drawing.Color.White
        Me.Out1InputSource.FormattingEnabled = True
        Me.Out1InputSource.Items.AddRange(New Object() {"CHA", "CHB", "CHA+CHB"})
        Me.Out1InputSource.Location = New System.Drawing.Point(19, 32)
        Me.Out1InputSource.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Out1InputSource.Name = "Out1InputSource"
        Me.Out1InputSource.Size = New System.Drawing.Size(64, 20)
        Me.Out1InputSource.TabIndex = 63
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label182.ForeColor = System.Drawing.Color.Snow
        Me.Label182.Location = New System.Drawing.Point(19, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(64, 20)
        Me.Label182.TabIndex = 28
        Me.Label182.Text = "LF输入源"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(883, 245)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 14)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "MFoutput"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        '
        'Button35
        '
        Me.Button35.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(816, 176)
        Me.Button35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(50, 29)
        Me.Button35.TabIndex = 91
        Me.Button35.Text = "PEQ"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.Location = New System.Drawing.Point(816, 230)
        Me.Button44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(50, 29)
        Me.Button44.TabIndex = 79
        Me.Button44.Text = "PEQ"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Black
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(883, 300)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 14)
        Me.Label81.TabIndex = 56
        Me.Label81.Text = "HFoutput"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel20.Location = New System.Drawing.Point(415, 244)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(480, 2)
        Me.Panel20.TabIndex = 64
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel34.Location = New System.Drawing.Point(415, 299)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(480, 2)
        Me.Panel34.TabIndex = 54
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(883, 190)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 14)
        Me.Label72.TabIndex = 56
        Me.Label72.Text = "LFoutput"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.Visible = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel25.Location = New System.Drawing.Point(415, 189)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    End Sub

End Class
