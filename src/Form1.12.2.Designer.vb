Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox22.Controls.Add(Me.Panel109)
        Me.GroupBox22.Controls.Add(Me.Panel110)
        Me.GroupBox22.Controls.Add(Me.Panel111)
        Me.GroupBox22.Controls.Add(Me.Button92)
        Me.GroupBox22.Controls.Add(Me.Panel29)
        Me.GroupBox22.Controls.Add(Me.Button93)
        Me.GroupBox22.Location = New System.Drawing.Point(281, 357)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox22.Size = New System.Drawing.Size(462, 180)
        Me.GroupBox22.TabIndex = 66
        Me.GroupBox22.TabStop = False
        '
        'Panel109
        '
        Me.Panel109.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel109.Controls.Add(Me.Label215)
        Me.Panel109.Location = New System.Drawing.Point(257, 0)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(75, 20)
        Me.Panel109.TabIndex = 111
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(0, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(75, 20)
        Me.Label215.TabIndex = 27
        Me.Label215.Text = "增益(dB)"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel110
        '
        Me.Panel110.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel110.Controls.Add(Me.Label214)
        Me.Panel110.Location = New System.Drawing.Point(179, 0)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(75, 20)
        Me.Panel110.TabIndex = 110
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label214.ForeColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(0, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(75, 20)
        Me.Label214.TabIndex = 27
        Me.Label214.Text = "Q值"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel111
        '
        Me.Panel111.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel111.Controls.Add(Me.Label213)
        Me.Panel111.Location = New System.Drawing.Point(98, 0)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(78, 20)
        Me.Panel111.TabIndex = 109
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(0, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(78, 20)
        Me.Label213.TabIndex = 27
        Me.Label213.Text = "中心频率(Hz)"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(241, 152)
        Me.Button92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(113, 23)
        Me.Button92.TabIndex = 22
        Me.Button92.Text = "全部均衡平直"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.AutoScroll = True
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.CheckBox52)
        Me.Panel29.Controls.Add(Me.CheckBox53)
        Me.Panel29.Controls.Add(Me.CheckBox54)
        Me.Panel29.Controls.Add(Me.CheckBox55)
        Me.Panel29.Controls.Add(Me.CheckBox56)
        Me.Panel29.Controls.Add(Me.CheckBox57)
        Me.Panel29.Controls.Add(Me.CheckBox58)
        Me.Panel29.Controls.Add(Me.CheckBox59)
        Me.Panel29.Controls.Add(Me.CheckBox60)
        Me.Panel29.Controls.Add(Me.CheckBox61)
        Me.Panel29.Controls.Add(Me.CheckBox62)
        Me.Panel29.Controls.Add(Me.CheckBox63)
        Me.Panel29.Controls.Add(Me.CheckBox64)
        Me.Panel29.Controls.Add(Me.CheckBox65)
        Me.Panel29.Controls.Add(Me.CheckBox66)
        Me.Panel29.Controls.Add(Me.CheckBox67)
        Me.Panel29.Controls.Add(Me.CheckBox68)
        Me.Panel29.Controls.Add(Me.CheckBox69)
        Me.Panel29.Controls.Add(Me.CheckBox70)
        Me.Panel29.Controls.Add(Me.CheckBox71)
        Me.Panel29.Controls.Add(Me.Label194)
        Me.Panel29.Controls.Add(Me.Label195)
        Me.Panel29.Controls.Add(Me.Label196)
        Me.Panel29.Controls.Add(Me.Label197)
        Me.Panel29.Controls.Add(Me.Label198)
        Me.Panel29.Controls.Add(Me.Label199)
        Me.Panel29.Controls.Add(Me.Label200)
        Me.Panel29.Controls.Add(Me.Label201)
        Me.Panel29.Controls.Add(Me.Label202)
        Me.Panel29.Controls.Add(Me.Label203)
        Me.Panel29.Controls.Add(Me.NumericUpDown69)
        Me.Panel29.Controls.Add(Me.NumericUpDown70)
        Me.Panel29.Controls.Add(Me.NumericUpDown71)
        Me.Panel29.Controls.Add(Me.NumericUpDown72)
        Me.Panel29.Controls.Add(Me.NumericUpDown73)
        Me.Panel29.Controls.Add(Me.NumericUpDown74)
        Me.Panel29.Controls.Add(Me.NumericUpDown75)
        Me.Panel29.Controls.Add(Me.NumericUpDown76)
        Me.Panel29.Controls.Add(Me.NumericUpDown77)
        Me.Panel29.Controls.Add(Me.NumericUpDown78)
        Me.Panel29.Controls.Add(Me.NumericUpDown79)
        Me.Panel29.Controls.Add(Me.NumericUpDown80)
        Me.Panel29.Controls.Add(Me.NumericUpDown81)
        Me.Panel29.Controls.Add(Me.NumericUpDown82)
        Me.Panel29.Controls.Add(Me.NumericUpDown83)
        Me.Panel29.Controls.Add(Me.NumericUpDown84)
        Me.Panel29.Controls.Add(Me.NumericUpDown85)
        Me.Panel29.Controls.Add(Me.NumericUpDown86)
        Me.Panel29.Controls.Add(Me.NumericUpDown87)
        Me.Panel29.Controls.Add(Me.NumericUpDown88)
        Me.Panel29.Controls.Add(Me.NumericUpDown89)
        Me.Panel29.Controls.Add(Me.NumericUpDown90)
        Me.Panel29.Controls.Add(Me.NumericUpDown91)
        Me.Panel29.Controls.Add(Me.NumericUpDown92)
        Me.Panel29.Controls.Add(Me.NumericUpDown93)
        Me.Panel29.Controls.Add(Me.NumericUpDown94)
        Me.Panel29.Controls.Add(Me.NumericUpDown95)
        Me.Panel29.Controls.Add(Me.NumericUpDown96)
        Me.Panel29.Controls.Add(Me.NumericUpDown97)
        Me.Panel29.Controls.Add(Me.NumericUpDown98)
        Me.Panel29.Location = New System.Drawing.Point(39, 29)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(387, 110)
        Me.Panel29.TabIndex = 20
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(305, 197)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox52.TabIndex = 108
        Me.CheckBox52.Text = "平直"
        Me.CheckBox52.UseVisualStyleBackColor = True
        Me.CheckBox52.Visible = False
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(305, 177)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox53.TabIndex = 107
        Me.CheckBox53.Text = "平直"
        Me.CheckBox53.UseVisualStyleBackColor = True
        Me.CheckBox53.Visible = False
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(305, 156)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox54.TabIndex = 106
        Me.CheckBox54.Text = "平直"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(305, 134)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox55.TabIndex = 105
        Me.CheckBox55.Text = "平直"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(305, 114)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox56.TabIndex = 104
        Me.CheckBox56.Text = "平直"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(305, 92)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox57.TabIndex = 103
        Me.CheckBox57.Text = "平直"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(305, 71)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox58.TabIndex = 102
        Me.CheckBox58.Text = "平直"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(305, 50)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox59.TabIndex = 101
        Me.CheckBox59.Text = "平直"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(305, 28)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox60.TabIndex = 100
        Me.CheckBox60.Text = "平直"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(305, 8)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox61.TabIndex = 99
        Me.CheckBox61.Text = "平直"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox62.TabIndex = 98
        Me.CheckBox62.UseVisualStyleBackColor = True
        Me.CheckBox62.Visible = False
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox63.TabIndex = 97
        Me.CheckBox63.UseVisualStyleBackColor = True
        Me.CheckBox63.Visible = False
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Checked = True
        Me.CheckBox64.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox64.Location = New System.Drawing.Point(37, 156)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox64.TabIndex = 96
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Checked = True
        Me.CheckBox65.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox65.Location = New System.Drawing.Point(37, 134)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 95
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Checked = True
        Me.CheckBox66.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox66.Location = New System.Drawing.Point(37, 114)
        Me.CheckBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 94
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Checked = True
        Me.CheckBox67.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox67.Location = New System.Drawing.Point(37, 92)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 93
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Checked = True
        Me.CheckBox68.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox68.Location = New System.Drawing.Point(37, 71)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 92
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Checked = True
        Me.CheckBox69.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox69.Location = New System.Drawing.Point(37, 50)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 91
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Checked = True
        Me.CheckBox70.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox70.Location = New System.Drawing.Point(37, 28)
        Me.CheckBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 90
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Checked = True
        Me.CheckBox71.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox71.Location = New System.Drawing.Point(37, 8)
        Me.CheckBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 89
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Yellow
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Location = New System.Drawing.Point(9, 194)
        Me.Label194.Margin = New System.Windows.Forms.Padding(0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(25, 16)
        Me.Label194.TabIndex = 78
        Me.Label194.Text = "10"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label194.Visible = False
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Yellow
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Location = New System.Drawing.Point(9, 175)
        Me.Label195.Margin = New System.Windows.Forms.Padding(0)
        Me.Label195.Name = "Label195"
        Me.Label195.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label195.Size = New System.Drawing.Size(25, 16)
        Me.Label195.TabIndex = 77
        Me.Label195.Text = "9"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label195.Visible = False
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Olive
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Location = New System.Drawing.Point(9, 154)
        Me.Label196.Margin = New System.Windows.Forms.Padding(0)
        Me.Label196.Name = "Label196"
        Me.Label196.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label196.Size = New System.Drawing.Size(25, 16)
        Me.Label196.TabIndex = 76
        Me.Label196.Text = "8"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Olive
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Location = New System.Drawing.Point(9, 133)
        Me.Label197.Margin = New System.Windows.Forms.Padding(0)
        Me.Label197.Name = "Label197"
        Me.Label197.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label197.Size = New System.Drawing.Size(25, 16)
        Me.Label197.TabIndex = 75
        Me.Label197.Text = "7"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Olive
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Location = New System.Drawing.Point(9, 112)
        Me.Label198.Margin = New System.Windows.Forms.Padding(0)
        Me.Label198.Name = "Label198"
        Me.Label198.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label198.Size = New System.Drawing.Size(25, 16)
        Me.Label198.TabIndex = 74
        Me.Label198.Text = "6"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Olive
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Location = New System.Drawing.Point(9, 90)
        Me.Label199.Margin = New System.Windows.Forms.Padding(0)
        Me.Label199.Name = "Label199"
        Me.Label199.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label199.Size = New System.Drawing.Size(25, 16)
        Me.Label199.TabIndex = 73
        Me.Label199.Text = "5"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Olive
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Location = New System.Drawing.Point(9, 69)
        Me.Label200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label200.Name = "Label200"
        Me.Label200.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label200.Size = New System.Drawing.Size(25, 16)
        Me.Label200.TabIndex = 72
        Me.Label200.Text = "4"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Olive
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Location = New System.Drawing.Point(9, 48)
        Me.Label201.Margin = New System.Windows.Forms.Padding(0)
        Me.Label201.Name = "Label201"
        Me.Label201.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label201.Size = New System.Drawing.Size(25, 16)
        Me.Label201.TabIndex = 71
        Me.Label201.Text = "3"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Olive
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Location = New System.Drawing.Point(9, 26)
        Me.Label202.Margin = New System.Windows.Forms.Padding(0)
        Me.Label202.Name = "Label202"
        Me.Label202.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label202.Size = New System.Drawing.Size(25, 16)
        Me.Label202.TabIndex = 70
        Me.Label202.Text = "2"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Olive
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Location = New System.Drawing.Point(9, 6)
        Me.Label203.Margin = New System.Windows.Forms.Padding(0)
        Me.Label203.Name = "Label203"
        Me.Label203.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label203.Size = New System.Drawing.Size(25, 16)
        Me.Label203.TabIndex = 69
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.DecimalPlaces = 1
        Me.NumericUpDown69.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown69.Location = New System.Drawing.Point(217, 193)
        Me.NumericUpDown69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown69.TabIndex = 66
        Me.NumericUpDown69.Tag = ""
        Me.NumericUpDown69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown69.Visible = False
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.DecimalPlaces = 1
        Me.NumericUpDown70.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown70.Location = New System.Drawing.Point(139, 193)
        Me.NumericUpDown70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown70.TabIndex = 65
        Me.NumericUpDown70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown70.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown70.Visible = False
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.DecimalPlaces = 1
        Me.NumericUpDown71.Location = New System.Drawing.Point(58, 193)
        Me.NumericUpDown71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown71.TabIndex = 64
        Me.NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown71.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.NumericUpDown71.Visible = False
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.DecimalPlaces = 1
        Me.NumericUpDown72.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown72.Location = New System.Drawing.Point(217, 172)
        Me.NumericUpDown72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown72.TabIndex = 61
        Me.NumericUpDown72.Tag = ""
        Me.NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown72.Visible = False
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.DecimalPlaces = 1
        Me.NumericUpDown73.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown73.Location = New System.Drawing.Point(139, 172)
        Me.NumericUpDown73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown73.TabIndex = 60
        Me.NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown73.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown73.Visible = False
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.DecimalPlaces = 1
        Me.NumericUpDown74.Location = New System.Drawing.Point(58, 172)
        Me.NumericUpDown74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown74.TabIndex = 59
        Me.NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown74.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        Me.NumericUpDown74.Visible = False
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown75.DecimalPlaces = 1
        Me.NumericUpDown75.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown75.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown75.Location = New System.Drawing.Point(217, 151)
        Me.NumericUpDown75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown75.TabIndex = 56
        Me.NumericUpDown75.Tag = ""
        Me.NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown76.DecimalPlaces = 1
        Me.NumericUpDown76.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown76.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown76.Location = New System.Drawing.Point(139, 151)
        Me.NumericUpDown76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown76.TabIndex = 55
        Me.NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown76.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown77.DecimalPlaces = 1
        Me.NumericUpDown77.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown77.Location = New System.Drawing.Point(58, 151)
        Me.NumericUpDown77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown77.TabIndex = 54
        Me.NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown77.Value = New Decimal(New Integer() {13768, 0, 0, 0})
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown78.DecimalPlaces = 1
        Me.NumericUpDown78.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown78.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown78.Location = New System.Drawing.Point(139, 109)
        Me.NumericUpDown78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown78.TabIndex = 45
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown78.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown79.DecimalPlaces = 1
        Me.NumericUpDown79.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown79.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown79.Location = New System.Drawing.Point(217, 130)
        Me.NumericUpDown79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown79.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown79.TabIndex = 51
        Me.NumericUpDown79.Tag = ""
        Me.NumericUpDown79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown80.DecimalPlaces = 1
        Me.NumericUpDown80.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown80.Location = New System.Drawing.Point(58, 109)
        Me.NumericUpDown80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown80.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown80.TabIndex = 44
        Me.NumericUpDown80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown80.Value = New Decimal(New Integer() {3630, 0, 0, 0})
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown81.DecimalPlaces = 1
        Me.NumericUpDown81.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown81.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown81.Location = New System.Drawing.Point(139, 130)
        Me.NumericUpDown81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown81.TabIndex = 50
        Me.NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown81.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown82.DecimalPlaces = 1
        Me.NumericUpDown82.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown82.Location = New System.Drawing.Point(58, 130)
        Me.NumericUpDown82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown82.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown82.TabIndex = 49
        Me.NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown82.Value = New Decimal(New Integer() {8640, 0, 0, 0})
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown83.DecimalPlaces = 1
        Me.NumericUpDown83.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown83.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown83.Location = New System.Drawing.Point(217, 88)
        Me.NumericUpDown83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown83.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown83.TabIndex = 41
        Me.NumericUpDown83.Tag = ""
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown84.DecimalPlaces = 1
        Me.NumericUpDown84.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown84.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown84.Location = New System.Drawing.Point(139, 88)
        Me.NumericUpDown84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown84.TabIndex = 40
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown84.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown85.DecimalPlaces = 1
        Me.NumericUpDown85.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown85.Location = New System.Drawing.Point(58, 88)
        Me.NumericUpDown85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown85.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown85.TabIndex = 39
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown85.Value = New Decimal(New Integer() {1530, 0, 0, 0})
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown86.DecimalPlaces = 1
        Me.NumericUpDown86.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown86.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown86.Location = New System.Drawing.Point(217, 67)
        Me.NumericUpDown86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown86.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown86.TabIndex = 36
        Me.NumericUpDown86.Tag = ""
        Me.NumericUpDown86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown87.DecimalPlaces = 1
        Me.NumericUpDown87.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown87.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown87.Location = New System.Drawing.Point(139, 67)
        Me.NumericUpDown87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown87.TabIndex = 35
        Me.NumericUpDown87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown87.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown88.DecimalPlaces = 1
        Me.NumericUpDown88.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown88.Location = New System.Drawing.Point(58, 67)
        Me.NumericUpDown88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown88.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown88.TabIndex = 34
        Me.NumericUpDown88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown88.Value = New Decimal(New Integer() {642, 0, 0, 0})
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown89.DecimalPlaces = 1
        Me.NumericUpDown89.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown89.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown89.Location = New System.Drawing.Point(217, 46)
        Me.NumericUpDown89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown89.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        Me.NumericUpDown89.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown89.TabIndex = 31
        Me.NumericUpDown89.Tag = ""
        Me.NumericUpDown89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown90.DecimalPlaces = 1
        Me.NumericUpDown90.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown90.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown90.Location = New System.Drawing.Point(139, 46)
        Me.NumericUpDown90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        Me.NumericUpDown90.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown90.TabIndex = 30
        Me.NumericUpDown90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown90.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown91.DecimalPlaces = 1
        Me.NumericUpDown91.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown91.Location = New System.Drawing.Point(58, 46)
        Me.NumericUpDown91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown91.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        Me.NumericUpDown91.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown91.TabIndex = 29
        Me.NumericUpDown91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown91.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown92.DecimalPlaces = 1
        Me.NumericUpDown92.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown92.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown92.Location = New System.Drawing.Point(139, 4)
        Me.NumericUpDown92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        Me.NumericUpDown92.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown92.TabIndex = 19
        Me.NumericUpDown92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown92.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown93.DecimalPlaces = 1
        Me.NumericUpDown93.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown93.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown93.Location = New System.Drawing.Point(217, 25)
        Me.NumericUpDown93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown93.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        Me.NumericUpDown93.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown93.TabIndex = 26
        Me.NumericUpDown93.Tag = ""
        Me.NumericUpDown93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown94.DecimalPlaces = 1
        Me.NumericUpDown94.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown94.Location = New System.Drawing.Point(58, 4)
        Me.NumericUpDown94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown94.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        Me.NumericUpDown94.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown94.TabIndex = 16
        Me.NumericUpDown94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown94.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        '
        'NumericUpDown95
        '
        Me.NumericUpDown95.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown95.DecimalPlaces = 1
        Me.NumericUpDown95.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown95.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown95.Location = New System.Drawing.Point(139, 25)
        Me.NumericUpDown95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        Me.NumericUpDown95.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown95.TabIndex = 25
        Me.NumericUpDown95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown95.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown96
        '
        Me.NumericUpDown96.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown96.DecimalPlaces = 1
        Me.NumericUpDown96.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown96.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown96.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        Me.NumericUpDown96.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown96.TabIndex = 24
        Me.NumericUpDown96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown96.Value = New Decimal(New Integer() {114, 0, 0, 0})
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown97.DecimalPlaces = 1
        Me.NumericUpDown97.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown97.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown97.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown97.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown97.TabIndex = 20
        Me.NumericUpDown97.Tag = ""
        Me.NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown98.DecimalPlaces = 1
        Me.NumericUpDown98.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown98.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown98.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown98.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        Me.NumericUpDown98.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown98.TabIndex = 46
        Me.NumericUpDown98.Tag = ""
        Me.NumericUpDown98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(106, 152)
        Me.Button93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(113, 23)
        Me.Button93.TabIndex = 21
        Me.Button93.Text = "复位所有均衡"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Panel117)
        Me.GroupBox23.Controls.Add(Me.ComboBox3)
        Me.GroupBox23.Controls.Add(Me.Panel118)
        Me.GroupBox23.Controls.Add(Me.ComboBox4)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown99)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown100)
        Me.GroupBox23.Location = New System.Drawing.Point(119, 357)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox23.Size = New System.Drawing.Size(161, 180)
        Me.GroupBox23.TabIndex = 65
        Me.GroupBox23.TabStop = False
        '
        'Panel117
        '
        Me.Panel117.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel117.Controls.Add(Me.Label216)
        Me.Panel117.Location = New System.Drawing.Point(16, 91)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(129, 20)
        Me.Panel117.TabIndex = 113
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(0, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(129, 20)
        Me.Label216.TabIndex = 27
        Me.Label216.Text = "低通(高切)"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox3.ForeColor = System.Drawing.Color.White
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox3.Location = New System.Drawing.Point(39, 61)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox3.TabIndex = 63
        '
        'Panel118
        '
        Me.Panel118.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel118.Controls.Add(Me.Label217)
        Me.Panel118.Location = New System.Drawing.Point(16, 0)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(129, 20)
        Me.Panel118.TabIndex = 112
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(0, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(129, 20)
        Me.Label217.TabIndex = 27
        Me.Label217.Text = "高通(低切)"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox4.ForeColor = System.Drawing.Color.White
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox4.Location = New System.Drawing.Point(39, 152)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox4.TabIndex = 64
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown99.DecimalPlaces = 1
        Me.NumericUpDown99.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown99.Location = New System.Drawing.Point(39, 120)
        Me.NumericUpDown99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown99.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        Me.NumericUpDown99.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown99.TabIndex = 61
        Me.NumericUpDown99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown99.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown100.DecimalPlaces = 1
        Me.NumericUpDown100.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown100.Location = New System.Drawing.Point(39, 29)
        Me.NumericUpDown100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown100.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown100.TabIndex = 58
        Me.NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown100.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox26.Controls.Add(Me.Button101)
        Me.GroupBox26.Controls.Add(Me.PictureBox15)
        Me.GroupBox26.Controls.Add(Me.Button102)
        Me.GroupBox26.Controls.Add(Me.TextBox51)
        Me.GroupBox26.Controls.Add(Me.Label221)
        Me.GroupBox26.Controls.Add(Me.Label222)
        Me.GroupBox26.Location = New System.Drawing.Point(872, 71)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox26.Size = New System.Drawing.Size(84, 466)
        Me.GroupBox26.TabIndex = 62
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Visible = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Transparent
        Me.Button101.BackgroundImage = CType(resources.GetObject("Button101.BackgroundImage"), System.Drawing.Image)
        Me.Button101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button101.FlatAppearance.BorderSize = 0
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button101.Location = New System.Drawing.Point(40, 227)
        Me.Button101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(17, 25)
        Me.Button101.TabIndex = 37
        Me.Button101.UseVisualStyleBackColor = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox15.Location = New System.Drawing.Point(14, 158)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox15.TabIndex = 36
        Me.PictureBox15.TabStop = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Olive
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.ForeColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(14, 69)
        Me.Button102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(58, 30)
        Me.Button102.TabIndex = 35
        Me.Button102.Text = "Ø 180°"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'TextBox51
        '
        Me.TextBox51.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox51.Location = New System.Drawing.Point(17, 115)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox51.MaxLength = 5
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(40, 21)
        Me.TextBox51.TabIndex = 29
        Me.TextBox51.Text = "+0.0"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label221.ForeColor = System.Drawing.Color.White
        Me.Label221.Location = New System.Drawing.Point(15, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(56, 20)
        Me.Label221.TabIndex = 27
        Me.Label221.Text = "增益"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label222.Location = New System.Drawing.Point(56, 115)
        Me.Label222.Margin = New System.Windows.Forms.Padding(0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(17, 21)
        Me.Label222.TabIndex = 32
        Me.Label222.Text = "dB"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel
        '
        Me.MFLabel.BackColor = System.Drawing.Color.Black
        Me.MFLabel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MFLabel.ForeColor = System.Drawing.Color.Red
        Me.MFLabel.Location = New System.Drawing.Point(872, 16)
        Me.MFLabel.Name = "MFLabel"
        Me.MFLabel.Size = New System.Drawing.Size(96, 23)
        Me.MFLabel.TabIndex = 61
        Me.MFLabel.Text = "F2"
        Me.MFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.Label224)
        Me.Panel38.Controls.Add(Me.Label225)
        Me.Panel38.Controls.Add(Me.Label226)
        Me.Panel38.Controls.Add(Me.Label227)
        Me.Panel38.Controls.Add(Me.Label228)
        Me.Panel38.Controls.Add(Me.Label229)
        Me.Panel38.Controls.Add(Me.Label230)
        Me.Panel38.Controls.Add(Me.Label231)
        Me.Panel38.Controls.Add(Me.Label232)
        Me.Panel38.Controls.Add(Me.Label233)
        Me.Panel38.Controls.Add(Me.Label234)
        Me.Panel38.Controls.Add(Me.Label235)
        Me.Panel38.Controls.Add(Me.Label236)
        Me.Panel38.Controls.Add(Me.Label237)
        Me.Panel38.Controls.Add(Me.Label238)
        Me.Panel38.Controls.Add(Me.Label239)
        Me.Panel38.Controls.Add(Me.Label240)
        Me.Panel38.Controls.Add(Me.PictureBox16)
        Me.Panel38.Location = New System.Drawing.Point(6, 6)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(847, 348)
        Me.Panel38.TabIndex = 60
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Silver
        Me.Label224.Location = New System.Drawing.Point(774, 326)
        Me.Label224.Name = "Label224"
    End Sub

End Class
