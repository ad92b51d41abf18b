Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(547, 147)
        Me.Button42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(50, 29)
        Me.Button42.TabIndex = 196
        Me.Button42.Text = "Gain"
        Me.Button42.UseVisualStyleBackColor = False
        Me.Button42.Visible = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel48.Controls.Add(Me.Label82)
        Me.Panel48.Location = New System.Drawing.Point(885, 312)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(79, 29)
        Me.Panel48.TabIndex = 195
        Me.Panel48.Visible = False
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
        Me.Label82.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH4"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel27.Controls.Add(Me.Label80)
        Me.Panel27.Location = New System.Drawing.Point(885, 257)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(79, 29)
        Me.Panel27.TabIndex = 194
        Me.Panel27.Visible = False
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
        Me.Label80.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH3"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel22.Controls.Add(Me.Label27)
        Me.Panel22.Location = New System.Drawing.Point(885, 202)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(79, 29)
        Me.Panel22.TabIndex = 193
        Me.Panel22.Visible = False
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
        Me.Label27.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label73)
        Me.Panel17.Location = New System.Drawing.Point(885, 147)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(79, 29)
        Me.Panel17.TabIndex = 192
        Me.Panel17.Visible = False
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
        Me.Label73.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH1"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button45.Location = New System.Drawing.Point(777, 147)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(71, 29)
        Me.Button45.TabIndex = 186
        Me.Button45.Text = "Limiter"
        Me.Button45.UseVisualStyleBackColor = False
        Me.Button45.Visible = False
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Red
        Me.Label83.Location = New System.Drawing.Point(885, 326)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 14)
        Me.Label83.TabIndex = 182
        Me.Label83.Text = "AUXoutput"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.Visible = False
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
        Me.Button48.Location = New System.Drawing.Point(777, 257)
        Me.Button48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(71, 29)
        Me.Button48.TabIndex = 191
        Me.Button48.Text = "Limiter"
        Me.Button48.UseVisualStyleBackColor = False
        Me.Button48.Visible = False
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
        Me.Button41.Location = New System.Drawing.Point(777, 201)
        Me.Button41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(71, 29)
        Me.Button41.TabIndex = 190
        Me.Button41.Text = "Limiter"
        Me.Button41.UseVisualStyleBackColor = False
        Me.Button41.Visible = False
        '
        'Button37
        '
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(704, 257)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(50, 29)
        Me.Button37.TabIndex = 188
        Me.Button37.Text = "PEQ"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button37.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(885, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 14)
        Me.Label26.TabIndex = 185
        Me.Label26.Text = "MFoutput"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Black
        Me.Button38.Location = New System.Drawing.Point(704, 147)
        Me.Button38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(50, 29)
        Me.Button38.TabIndex = 189
        Me.Button38.Text = "PEQ"
        Me.Button38.UseVisualStyleBackColor = False
        Me.Button38.Visible = False
        '
        'Button39
        '
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.Location = New System.Drawing.Point(704, 201)
        Me.Button39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(50, 29)
        Me.Button39.TabIndex = 187
        Me.Button39.Text = "PEQ"
        Me.Button39.UseVisualStyleBackColor = False
        Me.Button39.Visible = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Black
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(885, 272)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 14)
        Me.Label81.TabIndex = 181
        Me.Label81.Text = "HFoutput"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.Visible = False
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(885, 161)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 14)
        Me.Label72.TabIndex = 183
        Me.Label72.Text = "LFoutput"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.Visible = False
        '
        'SysRoute
        '
        Me.SysRoute.BackColor = System.Drawing.Color.Transparent
        Me.SysRoute.BackgroundImage = My.Resources.Resources.GainDelay0
        Me.SysRoute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SysRoute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysRoute.FlatAppearance.BorderSize = 0
        Me.SysRoute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysRoute.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysRoute.ForeColor = System.Drawing.Color.Black
        Me.SysRoute.Location = New System.Drawing.Point(436, 147)
        Me.SysRoute.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysRoute.Name = "SysRoute"
        Me.SysRoute.Size = New System.Drawing.Size(63, 194)
        Me.SysRoute.TabIndex = 177
        Me.SysRoute.Text = "Route"
        Me.SysRoute.UseVisualStyleBackColor = False
        Me.SysRoute.Visible = False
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
        Me.Button57.Location = New System.Drawing.Point(246, 147)
        Me.Button57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(57, 29)
        Me.Button57.TabIndex = 176
        Me.Button57.Text = "Delay"
        Me.Button57.UseVisualStyleBackColor = False
        Me.Button57.Visible = False
        '
        'SysInputChaGainBt
        '
        Me.SysInputChaGainBt.BackgroundImage = CType(resources.GetObject("SysInputChaGainBt.BackgroundImage"), System.Drawing.Image)
        Me.SysInputChaGainBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChaGainBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChaGainBt.FlatAppearance.BorderSize = 0
        Me.SysInputChaGainBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChaGainBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChaGainBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChaGainBt.Location = New System.Drawing.Point(158, 147)
        Me.SysInputChaGainBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaGainBt.Name = "SysInputChaGainBt"
        Me.SysInputChaGainBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChaGainBt.TabIndex = 175
        Me.SysInputChaGainBt.Text = "Gain"
        Me.SysInputChaGainBt.UseVisualStyleBackColor = False
        Me.SysInputChaGainBt.Visible = False
        '
        'SysInputChaPeqBt
        '
        Me.SysInputChaPeqBt.BackgroundImage = CType(resources.GetObject("SysInputChaPeqBt.BackgroundImage"), System.Drawing.Image)
        Me.SysInputChaPeqBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChaPeqBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChaPeqBt.FlatAppearance.BorderSize = 0
        Me.SysInputChaPeqBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChaPeqBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChaPeqBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChaPeqBt.Location = New System.Drawing.Point(338, 147)
        Me.SysInputChaPeqBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaPeqBt.Name = "SysInputChaPeqBt"
        Me.SysInputChaPeqBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChaPeqBt.TabIndex = 174
        Me.SysInputChaPeqBt.Text = "PEQ"
        Me.SysInputChaPeqBt.UseVisualStyleBackColor = False
        Me.SysInputChaPeqBt.Visible = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel37.Location = New System.Drawing.Point(99, 325)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(800, 2)
        Me.Panel37.TabIndex = 180
        Me.Panel37.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel20.Location = New System.Drawing.Point(99, 215)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(800, 2)
        Me.Panel20.TabIndex = 184
        Me.Panel20.Visible = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel34.Location = New System.Drawing.Point(99, 270)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(800, 2)
        Me.Panel34.TabIndex = 179
        Me.Panel34.Visible = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel25.Location = New System.Drawing.Point(99, 160)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(800, 2)
        Me.Panel25.TabIndex = 178
        Me.Panel25.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(528, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 270)
        Me.GroupBox2.TabIndex = 215
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(138, 105)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 270)
        Me.GroupBox3.TabIndex = 216
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.sysSetPre1)
        Me.GroupBox61.Controls.Add(Me.sysSetPre3)
        Me.GroupBox61.Controls.Add(Me.sysSetPre2)
        Me.GroupBox61.Controls.Add(Me.sysSetPre4)
        Me.GroupBox61.ForeColor = System.Drawing.Color.White
        Me.GroupBox61.Location = New System.Drawing.Point(177, 408)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(322, 53)
        Me.GroupBox61.TabIndex = 239
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "情景模式"
        '
        'sysSetPre1
        '
        Me.sysSetPre1.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysSetPre1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre1.FlatAppearance.BorderSize = 0
        Me.sysSetPre1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre1.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre1.Location = New System.Drawing.Point(20, 44)
        Me.sysSetPre1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre1.Name = "sysSetPre1"
        Me.sysSetPre1.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre1.TabIndex = 126
        Me.sysSetPre1.Text = "会议"
        Me.sysSetPre1.UseVisualStyleBackColor = False
        Me.sysSetPre1.Visible = False
        '
        'sysSetPre3
        '
        Me.sysSetPre3.BackgroundImage = CType(resources.GetObject("sysSetPre3.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre3.FlatAppearance.BorderSize = 0
        Me.sysSetPre3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre3.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre3.Location = New System.Drawing.Point(20, 18)
        Me.sysSetPre3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre3.Name = "sysSetPre3"
        Me.sysSetPre3.Size = New System.Drawing.Size(130, 23)
        Me.sysSetPre3.TabIndex = 128
        Me.sysSetPre3.Text = "监听"
        Me.sysSetPre3.UseVisualStyleBackColor = False
        '
        'sysSetPre2
        '
        Me.sysSetPre2.BackgroundImage = CType(resources.GetObject("sysSetPre2.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre2.FlatAppearance.BorderSize = 0
        Me.sysSetPre2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre2.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre2.Location = New System.Drawing.Point(167, 44)
        Me.sysSetPre2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre2.Name = "sysSetPre2"
        Me.sysSetPre2.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre2.TabIndex = 127
        Me.sysSetPre2.Text = "商演"
        Me.sysSetPre2.UseVisualStyleBackColor = False
        Me.sysSetPre2.Visible = False
        '
        'sysSetPre4
        '
        Me.sysSetPre4.BackgroundImage = CType(resources.GetObject("sysSetPre4.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre4.FlatAppearance.BorderSize = 0
        Me.sysSetPre4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre4.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre4.Location = New System.Drawing.Point(173, 18)
        Me.sysSetPre4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre4.Name = "sysSetPre4"
        Me.sysSetPre4.Size = New System.Drawing.Size(130, 23)
        Me.sysSetPre4.TabIndex = 129
        Me.sysSetPre4.Text = "音乐"
        Me.sysSetPre4.UseVisualStyleBackColor = False
        '
        'GroupBoxGain
        '
        Me.GroupBoxGain.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxGain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxGain.Controls.Add(Me.GroupBox40)
        Me.GroupBoxGain.Controls.Add(Me.GainVolMaxBtAll)
        Me.GroupBoxGain.Controls.Add(Me.GainVolMaxNumAll)
        Me.GroupBoxGain.Controls.Add(Me.Label255)
        Me.GroupBoxGain.Controls.Add(Me.GroupBox14)
        Me.GroupBoxGain.Controls.Add(Me.GroupBox13)
        Me.GroupBoxGain.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxGain.Name = "GroupBoxGain"
        Me.GroupBoxGain.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxGain.TabIndex = 38
        Me.GroupBoxGain.TabStop = False
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox40.Controls.Add(Me.Button365)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown326)
        Me.GroupBox40.Controls.Add(Me.Label659)
        Me.GroupBox40.Controls.Add(Me.Button366)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown327)
        Me.GroupBox40.Controls.Add(Me.Label660)
        Me.GroupBox40.Controls.Add(Me.Button367)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown328)
        Me.GroupBox40.Controls.Add(Me.Label661)
        Me.GroupBox40.Controls.Add(Me.Button368)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown329)
        Me.GroupBox40.Controls.Add(Me.Label662)
        Me.GroupBox40.Controls.Add(Me.GroupBox41)
        Me.GroupBox40.Controls.Add(Me.GroupBox42)
        Me.GroupBox40.Controls.Add(Me.GroupBox43)
        Me.GroupBox40.Controls.Add(Me.GroupBox44)
        Me.GroupBox40.Controls.Add(Me.Button83)
        Me.GroupBox40.Controls.Add(Me.Button382)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown331)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox40.Controls.Add(Me.Label671)
        Me.GroupBox40.Controls.Add(Me.Button384)
        Me.GroupBox40.Controls.Add(Me.InputVolMaxButton)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown333)
        Me.GroupBox40.Controls.Add(Me.Button385)
        Me.GroupBox40.Controls.Add(Me.Label87)
        Me.GroupBox40.Controls.Add(Me.Label691)
        Me.GroupBox40.Controls.Add(Me.Button386)
        Me.GroupBox40.Controls.Add(Me.InputVolMax)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown335)
        Me.GroupBox40.Controls.Add(Me.Label694)
        Me.GroupBox40.Controls.Add(Me.Button388)
        Me.GroupBox40.Controls.Add(Me.Panel87)
        Me.GroupBox40.Controls.Add(Me.Label374)
        Me.GroupBox40.Controls.Add(Me.GroupBox49)
        Me.GroupBox40.Controls.Add(Me.GroupBox51)
        Me.GroupBox40.Controls.Add(Me.GroupBox52)
        Me.GroupBox40.Controls.Add(Me.GroupBox4)
        Me.GroupBox40.Controls.Add(Me.GroupBox12)
        Me.GroupBox40.Location = New System.Drawing.Point(293, 14)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox40.Size = New System.Drawing.Size(103, 494)
        Me.GroupBox40.TabIndex = 119
        Me.GroupBox40.TabStop = False
        '
        'Button365
        '
        Me.Button365.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button365.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button365.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button365.ForeColor = System.Drawing.Color.White
        Me.Button365.Location = New System.Drawing.Point(1018, 498)
        Me.Button365.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(41, 23)
        Me.Button365.TabIndex = 135
        Me.Button365.Text = "关"
        Me.Button365.UseVisualStyleBackColor = False
        Me.Button365.Visible = False
        '
        'NumericUpDown326
        '
        Me.NumericUpDown326.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown326.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown326.Location = New System.Drawing.Point(1028, 476)
        Me.NumericUpDown326.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown326.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown326.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown326.Name = "NumericUpDown326"
        Me.NumericUpDown326.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown326.TabIndex = 133
        Me.NumericUpDown326.Visible = False
        '
        'Label659
        '
        Me.Label659.AutoSize = True
        Me.Label659.ForeColor = System.Drawing.Color.White
        Me.Label659.Location = New System.Drawing.Point(1005, 477)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(23, 12)
        Me.Label659.TabIndex = 134
        Me.Label659.Text = "Max"
        Me.Label659.Visible = False
        '
        'Button366
        '
        Me.Button366.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button366.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button366.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button366.ForeColor = System.Drawing.Color.White
        Me.Button366.Location = New System.Drawing.Point(928, 498)
        Me.Button366.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(41, 23)
        Me.Button366.TabIndex = 132
        Me.Button366.Text = "关"
        Me.Button366.UseVisualStyleBackColor = False
        Me.Button366.Visible = False
        '
        'NumericUpDown327
        '
        Me.NumericUpDown327.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown327.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown327.Location = New System.Drawing.Point(938, 476)
        Me.NumericUpDown327.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown327.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown327.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown327.Name = "NumericUpDown327"
        Me.NumericUpDown327.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown327.TabIndex = 130
        Me.NumericUpDown327.Visible = False
        '
        'Label660
        '
        Me.Label660.AutoSize = True
        Me.Label660.ForeColor = System.Drawing.Color.White
        Me.Label660.Location = New System.Drawing.Point(915, 477)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(23, 12)
        Me.Label660.TabIndex = 131
        Me.Label660.Text = "Max"
        Me.Label660.Visible = False
        '
        'Button367
        '
        Me.Button367.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button367.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button367.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button367.ForeColor = System.Drawing.Color.White
        Me.Button367.Location = New System.Drawing.Point(838, 498)
        Me.Button367.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(41, 23)
        Me.Button367.TabIndex = 129
        Me.Button367.Text = "关"
        Me.Button367.UseVisualStyleBackColor = False
        Me.Button367.Visible = False
        '
        'NumericUpDown328
        '
        Me.NumericUpDown328.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown328.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown328.Location = New System.Drawing.Point(848, 476)
        Me.NumericUpDown328.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown328.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown328.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown328.Name = "NumericUpDown328"
        Me.NumericUpDown328.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown328.TabIndex = 127
        Me.NumericUpDown328.Visible = False
        '
        'Label661
        '
        Me.Label661.AutoSize = True
        Me.Label661.ForeColor = System.Drawing.Color.White
        Me.Label661.Location = New System.Drawing.Point(825, 477)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(23, 12)
        Me.Label661.TabIndex = 128
        Me.Label661.Text = "Max"
        Me.Label661.Visible = False
        '
        'Button368
        '
        Me.Button368.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button368.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button368.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button368.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button368.ForeColor = System.Drawing.Color.White
        Me.Button368.Location = New System.Drawing.Point(748, 498)
        Me.Button368.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(41, 23)
        Me.Button368.TabIndex = 126
        Me.Button368.Text = "关"
        Me.Button368.UseVisualStyleBackColor = False
        Me.Button368.Visible = False
        '
        'NumericUpDown329
        '
        Me.NumericUpDown329.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown329.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown329.Location = New System.Drawing.Point(758, 476)
        Me.NumericUpDown329.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown329.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown329.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown329.Name = "NumericUpDown329"
        Me.NumericUpDown329.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown329.TabIndex = 124
        Me.NumericUpDown329.Visible = False
        '
        'Label662
        '
        Me.Label662.AutoSize = True
        Me.Label662.ForeColor = System.Drawing.Color.White
        Me.Label662.Location = New System.Drawing.Point(735, 477)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(23, 12)
        Me.Label662.TabIndex = 125
        Me.Label662.Text = "Max"
        Me.Label662.Visible = False
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.Button369)
        Me.GroupBox41.Controls.Add(Me.Panel83)
        Me.GroupBox41.Controls.Add(Me.Button370)
        Me.GroupBox41.Controls.Add(Me.PictureBox13)
        Me.GroupBox41.Controls.Add(Me.TextBox13)
        Me.GroupBox41.Controls.Add(Me.Button371)
        Me.GroupBox41.Controls.Add(Me.Label664)
        Me.GroupBox41.Location = New System.Drawing.Point(733, 25)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox41.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox41.TabIndex = 120
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Visible = False
        '
        'Button369
        '
        Me.Button369.BackColor = System.Drawing.Color.Transparent
        Me.Button369.BackgroundImage = CType(resources.GetObject("Button369.BackgroundImage"), System.Drawing.Image)
        Me.Button369.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button369.FlatAppearance.BorderSize = 0
        Me.Button369.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button369.Location = New System.Drawing.Point(33, 49)
        Me.Button369.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(17, 25)
        Me.Button369.TabIndex = 31
        Me.Button369.UseVisualStyleBackColor = False
        '
        'Panel83
        '
        Me.Panel83.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel83.Controls.Add(Me.Label663)
        Me.Panel83.Location = New System.Drawing.Point(0, 0)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(73, 18)
        Me.Panel83.TabIndex = 101
        '
        'Label663
        '
        Me.Label663.BackColor = System.Drawing.Color.Transparent
        Me.Label663.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label663.ForeColor = System.Drawing.Color.White
        Me.Label663.Location = New System.Drawing.Point(0, 0)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(73, 14)
        Me.Label663.TabIndex = 27
        Me.Label663.Text = "CH9"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button370
        '
        Me.Button370.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button370.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button370.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button370.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button370.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button370.ForeColor = System.Drawing.Color.White
        Me.Button370.Location = New System.Drawing.Point(7, 406)
        Me.Button370.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(58, 30)
        Me.Button370.TabIndex = 35
        Me.Button370.Text = "Ø 180°"
        Me.Button370.UseVisualStyleBackColor = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox13.TabIndex = 4
        Me.PictureBox13.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox13.Location = New System.Drawing.Point(10, 331)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox13.MaxLength = 5
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(40, 21)
        Me.TextBox13.TabIndex = 29
        Me.TextBox13.Text = "0.0"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button371
        '
        Me.Button371.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button371.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button371.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button371.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button371.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button371.ForeColor = System.Drawing.Color.White
        Me.Button371.Location = New System.Drawing.Point(7, 363)
        Me.Button371.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button371.Name = "Button371"
        Me.Button371.Size = New System.Drawing.Size(58, 30)
        Me.Button371.TabIndex = 28
        Me.Button371.Text = "MUTE"
        Me.Button371.UseVisualStyleBackColor = False
        '
        'Label664
        '
        Me.Label664.BackColor = System.Drawing.Color.Transparent
        Me.Label664.ForeColor = System.Drawing.Color.White
        Me.Label664.Location = New System.Drawing.Point(49, 331)
        Me.Label664.Margin = New System.Windows.Forms.Padding(0)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(17, 21)
        Me.Label664.TabIndex = 32
        Me.Label664.Text = "dB"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox42.Controls.Add(Me.Button372)
        Me.GroupBox42.Controls.Add(Me.Panel84)
        Me.GroupBox42.Controls.Add(Me.Button373)
        Me.GroupBox42.Controls.Add(Me.PictureBox14)
        Me.GroupBox42.Controls.Add(Me.TextBox14)
        Me.GroupBox42.Controls.Add(Me.Button374)
        Me.GroupBox42.Controls.Add(Me.Label666)
        Me.GroupBox42.Location = New System.Drawing.Point(1003, 25)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox42.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox42.TabIndex = 123
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Visible = False
        '
        'Button372
        '
        Me.Button372.BackColor = System.Drawing.Color.Transparent
        Me.Button372.BackgroundImage = CType(resources.GetObject("Button372.BackgroundImage"), System.Drawing.Image)
        Me.Button372.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button372.FlatAppearance.BorderSize = 0
        Me.Button372.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button372.Location = New System.Drawing.Point(33, 49)
        Me.Button372.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(17, 25)
        Me.Button372.TabIndex = 31
        Me.Button372.UseVisualStyleBackColor = False
        '
        'Panel84
        '
        Me.Panel84.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel84.Controls.Add(Me.Label665)
        Me.Panel84.Location = New System.Drawing.Point(0, 0)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(73, 18)
        Me.Panel84.TabIndex = 101
        '
        'Label665
        '
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label665.ForeColor = System.Drawing.Color.White
        Me.Label665.Location = New System.Drawing.Point(0, 0)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(73, 14)
        Me.Label665.TabIndex = 27
        Me.Label665.Text = "CH12"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button373
        '
        Me.Button373.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button373.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button373.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button373.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button373.ForeColor = System.Drawing.Color.White
        Me.Button373.Location = New System.Drawing.Point(7, 406)
        Me.Button373.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(58, 30)
        Me.Button373.TabIndex = 35
        Me.Button373.Text = "Ø 180°"
        Me.Button373.UseVisualStyleBackColor = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox14.TabIndex = 4
        Me.PictureBox14.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox14.Location = New System.Drawing.Point(10, 331)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox14.MaxLength = 5
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(40, 21)
        Me.TextBox14.TabIndex = 29
        Me.TextBox14.Text = "0.0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button374
        '
        Me.Button374.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button374.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button374.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button374.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button374.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button374.ForeColor = System.Drawing.Color.White
        Me.Button374.Location = New System.Drawing.Point(7, 363)
        Me.Button374.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(58, 30)
        Me.Button374.TabIndex = 28
        Me.Button374.Text = "MUTE"
        Me.Button374.UseVisualStyleBackColor = False
        '
        'Label666
        '
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.ForeColor = System.Drawing.Color.White
        Me.Label666.Location = New System.Drawing.Point(49, 336)
        Me.Label666.Margin = New System.Windows.Forms.Padding(0)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(17, 21)
        Me.Label666.TabIndex = 32
        Me.Label666.Text = "dB"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox43.Controls.Add(Me.Button375)
        Me.GroupBox43.Controls.Add(Me.Panel85)
        Me.GroupBox43.Controls.Add(Me.Button376)
        Me.GroupBox43.Controls.Add(Me.PictureBox15)
        Me.GroupBox43.Controls.Add(Me.TextBox15)
        Me.GroupBox43.Controls.Add(Me.Button377)
        Me.GroupBox43.Controls.Add(Me.Label668)
        Me.GroupBox43.Location = New System.Drawing.Point(823, 25)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox43.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox43.TabIndex = 121
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Visible = False
        '
        'Button375
        '
        Me.Button375.BackColor = System.Drawing.Color.Transparent
        Me.Button375.BackgroundImage = CType(resources.GetObject("Button375.BackgroundImage"), System.Drawing.Image)
        Me.Button375.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button375.FlatAppearance.BorderSize = 0
        Me.Button375.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button375.Location = New System.Drawing.Point(33, 49)
        Me.Button375.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(17, 25)
        Me.Button375.TabIndex = 31
        Me.Button375.UseVisualStyleBackColor = False
        '
        'Panel85
        '
        Me.Panel85.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel85.Controls.Add(Me.Label667)
        Me.Panel85.Location = New System.Drawing.Point(0, 0)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(73, 18)
        Me.Panel85.TabIndex = 101
        '
        'Label667
        '
        Me.Label667.BackColor = System.Drawing.Color.Transparent
        Me.Label667.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label667.ForeColor = System.Drawing.Color.White
        Me.Label667.Location = New System.Drawing.Point(0, 0)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(73, 14)
        Me.Label667.TabIndex = 27
        Me.Label667.Text = "CH10"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button376
        '
        Me.Button376.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button376.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button376.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button376.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button376.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button376.ForeColor = System.Drawing.Color.White
        Me.Button376.Location = New System.Drawing.Point(7, 406)
        Me.Button376.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(58, 30)
        Me.Button376.TabIndex = 35
        Me.Button376.Text = "Ø 180°"
        Me.Button376.UseVisualStyleBackColor = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox15.TabIndex = 4
        Me.PictureBox15.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox15.Location = New System.Drawing.Point(10, 331)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox15.MaxLength = 5
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(40, 21)
        Me.TextBox15.TabIndex = 29
        Me.TextBox15.Text = "0.0"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button377
        '
        Me.Button377.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button377.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button377.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button377.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button377.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button377.ForeColor = System.Drawing.Color.White
        Me.Button377.Location = New System.Drawing.Point(7, 363)
        Me.Button377.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(58, 30)
        Me.Button377.TabIndex = 28
        Me.Button377.Text = "MUTE"
        Me.Button377.UseVisualStyleBackColor = False
        '
        'Label668
        '
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.ForeColor = System.Drawing.Color.White
        Me.Label668.Location = New System.Drawing.Point(49, 331)
        Me.Label668.Margin = New System.Windows.Forms.Padding(0)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(17, 21)
        Me.Label668.TabIndex = 32
        Me.Label668.Text = "dB"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox44.Controls.Add(Me.Button378)
        Me.GroupBox44.Controls.Add(Me.Panel86)
        Me.GroupBox44.Controls.Add(Me.Button379)
        Me.GroupBox44.Controls.Add(Me.PictureBox16)
        Me.GroupBox44.Controls.Add(Me.TextBox16)
        Me.GroupBox44.Controls.Add(Me.Button380)
        Me.GroupBox44.Controls.Add(Me.Label670)
        Me.GroupBox44.Location = New System.Drawing.Point(913, 25)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox44.TabIndex = 122
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Visible = False
        '
        'Button378
        '
        Me.Button378.BackColor = System.Drawing.Color.Transparent
        Me.Button378.BackgroundImage = CType(resources.GetObject("Button378.BackgroundImage"), System.Drawing.Image)
        Me.Button378.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button378.FlatAppearance.BorderSize = 0
        Me.Button378.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button378.Location = New System.Drawing.Point(33, 49)
        Me.Button378.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(17, 25)
        Me.Button378.TabIndex = 31
        Me.Button378.UseVisualStyleBackColor = False
        '
        'Panel86
        '
        Me.Panel86.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel86.Controls.Add(Me.Label669)
        Me.Panel86.Location = New System.Drawing.Point(0, 0)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(73, 18)
        Me.Panel86.TabIndex = 101
        '
        'Label669
        '
        Me.Label669.BackColor = System.Drawing.Color.Transparent
        Me.Label669.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label669.ForeColor = System.Drawing.Color.White
        Me.Label669.Location = New System.Drawing.Point(0, 0)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(73, 14)
        Me.Label669.TabIndex = 27
        Me.Label669.Text = "CH11"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button379
        '
        Me.Button379.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button379.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button379.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button379.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button379.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button379.ForeColor = System.Drawing.Color.White
        Me.Button379.Location = New System.Drawing.Point(7, 406)
        Me.Button379.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(58, 30)
        Me.Button379.TabIndex = 35
        Me.Button379.Text = "Ø 180°"
        Me.Button379.UseVisualStyleBackColor = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox16.TabIndex = 4
        Me.PictureBox16.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox16.ForeColor = System.Drawing.Color.White
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox16.Location = New System.Drawing.Point(10, 331)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox16.MaxLength = 5
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(40, 21)
        Me.TextBox16.TabIndex = 29
        Me.TextBox16.Text = "0.0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button380
        '
        Me.Button380.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button380.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button380.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button380.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button380.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button380.ForeColor = System.Drawing.Color.White
        Me.Button380.Location = New System.Drawing.Point(7, 363)
        Me.Button380.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(58, 30)
        Me.Button380.TabIndex = 28
        Me.Button380.Text = "MUTE"
        Me.Button380.UseVisualStyleBackColor = False
        '
        'Label670
        '
        Me.Label670.BackColor = System.Drawing.Color.Transparent
        Me.Label670.ForeColor = System.Drawing.Color.White
        Me.Label670.Location = New System.Drawing.Point(49, 331)
        Me.Label670.Margin = New System.Windows.Forms.Padding(0)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(17, 21)
        Me.Label670.TabIndex = 32
        Me.Label670.Text = "dB"
        Me.Label670.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.ForeColor = System.Drawing.Color.White
        Me.Button83.Location = New System.Drawing.Point(119, 498)
        Me.Button83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(41, 23)
        Me.Button83.TabIndex = 107
        Me.Button83.Text = "关"
        Me.Button83.UseVisualStyleBackColor = False
        Me.Button83.Visible = False
        '
        'Button382
        '
        Me.Button382.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button382.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button382.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button382.ForeColor = System.Drawing.Color.White
        Me.Button382.Location = New System.Drawing.Point(658, 498)
        Me.Button382.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button382.Name = "Button382"
        Me.Button382.Size = New System.Drawing.Size(41, 23)
        Me.Button382.TabIndex = 119
        Me.Button382.Text = "关"
        Me.Button382.UseVisualStyleBackColor = False
        Me.Button382.Visible = False
        '
        'NumericUpDown331
        '
        Me.NumericUpDown331.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown331.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown331.Location = New System.Drawing.Point(668, 476)
        Me.NumericUpDown331.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown331.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown331.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown331.Name = "NumericUpDown331"
        Me.NumericUpDown331.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown331.TabIndex = 117
        Me.NumericUpDown331.Visible = False
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown43.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown43.Location = New System.Drawing.Point(129, 476)
        Me.NumericUpDown43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown43.TabIndex = 105
        Me.NumericUpDown43.Visible = False
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.ForeColor = System.Drawing.Color.White
        Me.Label671.Location = New System.Drawing.Point(645, 477)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(23, 12)
        Me.Label671.TabIndex = 118
        Me.Label671.Text = "Max"
        Me.Label671.Visible = False
        '
        'Button384
        '
        Me.Button384.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button384.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button384.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
