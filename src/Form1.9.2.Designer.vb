Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label95.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label95.Location = New System.Drawing.Point(56, 115)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(17, 21)
        Me.Label95.TabIndex = 32
        Me.Label95.Text = "dB"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label96
        Me.Label96.BackColor = System.Drawing.Color.Black
        Me.Label96.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Red
        Me.Label96.Location = New System.Drawing.Point(869, 16)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(87, 23)
        Me.Label96.TabIndex = 44
        Me.Label96.Text = "CHB"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label96.Visible = False
        'Panel24
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label120)
        Me.Panel24.Controls.Add(Me.Label121)
        Me.Panel24.Controls.Add(Me.Label122)
        Me.Panel24.Controls.Add(Me.Label123)
        Me.Panel24.Controls.Add(Me.Label124)
        Me.Panel24.Controls.Add(Me.Label125)
        Me.Panel24.Controls.Add(Me.Label126)
        Me.Panel24.Controls.Add(Me.Label127)
        Me.Panel24.Controls.Add(Me.Label128)
        Me.Panel24.Controls.Add(Me.Label129)
        Me.Panel24.Controls.Add(Me.Label130)
        Me.Panel24.Controls.Add(Me.Label131)
        Me.Panel24.Controls.Add(Me.Label132)
        Me.Panel24.Controls.Add(Me.Label133)
        Me.Panel24.Controls.Add(Me.Label134)
        Me.Panel24.Controls.Add(Me.Label135)
        Me.Panel24.Controls.Add(Me.Label136)
        Me.Panel24.Controls.Add(Me.TabPageInputBPictureBox)
        Me.Panel24.Location = New System.Drawing.Point(6, 6)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(847, 348)
        Me.Panel24.TabIndex = 39
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Silver
        Me.Label120.Location = New System.Drawing.Point(774, 326)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 12)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "20kHz"
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Silver
        Me.Label121.Location = New System.Drawing.Point(707, 326)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(35, 12)
        Me.Label121.TabIndex = 30
        Me.Label121.Text = "10kHz"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Silver
        Me.Label122.Location = New System.Drawing.Point(640, 326)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(29, 12)
        Me.Label122.TabIndex = 29
        Me.Label122.Text = "5kHz"
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Silver
        Me.Label123.Location = New System.Drawing.Point(555, 326)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(29, 12)
        Me.Label123.TabIndex = 28
        Me.Label123.Text = "2kHz"
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Silver
        Me.Label124.Location = New System.Drawing.Point(482, 326)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(29, 12)
        Me.Label124.TabIndex = 27
        Me.Label124.Text = "1kHz"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Silver
        Me.Label125.Location = New System.Drawing.Point(412, 326)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(35, 12)
        Me.Label125.TabIndex = 26
        Me.Label125.Text = "500Hz"
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Silver
        Me.Label126.Location = New System.Drawing.Point(322, 326)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(35, 12)
        Me.Label126.TabIndex = 25
        Me.Label126.Text = "200Hz"
        'Label127
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Silver
        Me.Label127.Location = New System.Drawing.Point(251, 326)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(35, 12)
        Me.Label127.TabIndex = 24
        Me.Label127.Text = "100Hz"
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Silver
        Me.Label128.Location = New System.Drawing.Point(185, 326)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(29, 12)
        Me.Label128.TabIndex = 23
        Me.Label128.Text = "50Hz"
        'Label129
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Silver
        Me.Label129.Location = New System.Drawing.Point(98, 326)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(29, 12)
        Me.Label129.TabIndex = 22
        Me.Label129.Text = "20Hz"
        'Label130
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label130.Location = New System.Drawing.Point(3, 314)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(35, 12)
        Me.Label130.TabIndex = 21
        Me.Label130.Text = "-18dB"
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Location = New System.Drawing.Point(3, 266)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(35, 12)
        Me.Label131.TabIndex = 20
        Me.Label131.Text = "-12dB"
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Location = New System.Drawing.Point(9, 213)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 12)
        Me.Label132.TabIndex = 19
        Me.Label132.Text = "-6dB"
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(15, 160)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(23, 12)
        Me.Label133.TabIndex = 18
        Me.Label133.Text = "0dB"
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Location = New System.Drawing.Point(9, 106)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(29, 12)
        Me.Label134.TabIndex = 17
        Me.Label134.Text = "+6dB"
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Location = New System.Drawing.Point(3, 55)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(35, 12)
        Me.Label135.TabIndex = 16
        Me.Label135.Text = "+12dB"
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Location = New System.Drawing.Point(3, 4)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(35, 12)
        Me.Label136.TabIndex = 15
        Me.Label136.Text = "+18dB"
        'TabPageInputBPictureBox
        Me.TabPageInputBPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TabPageInputBPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageInputBPictureBox.Location = New System.Drawing.Point(40, 8)
        Me.TabPageInputBPictureBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputBPictureBox.Name = "TabPageInputBPictureBox"
        Me.TabPageInputBPictureBox.Size = New System.Drawing.Size(793, 313)
        Me.TabPageInputBPictureBox.TabIndex = 13
        Me.TabPageInputBPictureBox.TabStop = False
        Me.TabPageInputBPictureBox.WaitOnLoad = True
        'TabPageInputAB
        Me.TabPageInputAB.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageInputAB.Controls.Add(Me.GroupBox48)
        Me.TabPageInputAB.Controls.Add(Me.GroupBox46)
        Me.TabPageInputAB.Controls.Add(Me.GroupBox47)
        Me.TabPageInputAB.Controls.Add(Me.Label424)
        Me.TabPageInputAB.Controls.Add(Me.Panel51)
        Me.TabPageInputAB.ForeColor = System.Drawing.Color.White
        Me.TabPageInputAB.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInputAB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputAB.Name = "TabPageInputAB"
        Me.TabPageInputAB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputAB.Size = New System.Drawing.Size(976, 544)
        Me.TabPageInputAB.TabIndex = 9
        Me.TabPageInputAB.Text = "InputChA+ChB EQ"
        'GroupBox48
        Me.GroupBox48.Controls.Add(Me.Panel103)
        Me.GroupBox48.Controls.Add(Me.Button138)
        Me.GroupBox48.Controls.Add(Me.Panel104)
        Me.GroupBox48.Controls.Add(Me.Panel50)
        Me.GroupBox48.Controls.Add(Me.Panel105)
        Me.GroupBox48.Controls.Add(Me.Button139)
        Me.GroupBox48.Location = New System.Drawing.Point(219, 357)
        Me.GroupBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox48.Size = New System.Drawing.Size(462, 180)
        Me.GroupBox48.TabIndex = 55
        Me.GroupBox48.TabStop = False
        'Panel103
        Me.Panel103.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel103.Controls.Add(Me.Label425)
        Me.Panel103.Location = New System.Drawing.Point(257, 0)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(75, 20)
        Me.Panel103.TabIndex = 111
        'Label425
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label425.ForeColor = System.Drawing.Color.White
        Me.Label425.Location = New System.Drawing.Point(0, 0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(75, 20)
        Me.Label425.TabIndex = 27
        Me.Label425.Text = "增益(dB)"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button138
        Me.Button138.BackgroundImage = CType(resources.GetObject("Button138.BackgroundImage"), System.Drawing.Image)
        Me.Button138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button138.FlatAppearance.BorderSize = 0
        Me.Button138.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button138.ForeColor = System.Drawing.Color.Black
        Me.Button138.Location = New System.Drawing.Point(241, 152)
        Me.Button138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(113, 23)
        Me.Button138.TabIndex = 22
        Me.Button138.Text = "全部均衡平直"
        Me.Button138.UseVisualStyleBackColor = False
        'Panel104
        Me.Panel104.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel104.Controls.Add(Me.Label426)
        Me.Panel104.Location = New System.Drawing.Point(179, 0)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(75, 20)
        Me.Panel104.TabIndex = 110
        'Label426
        Me.Label426.BackColor = System.Drawing.Color.Transparent
        Me.Label426.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label426.ForeColor = System.Drawing.Color.White
        Me.Label426.Location = New System.Drawing.Point(0, 0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(75, 20)
        Me.Label426.TabIndex = 27
        Me.Label426.Text = "Q值"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel50
        Me.Panel50.AutoScroll = True
        Me.Panel50.BackColor = System.Drawing.Color.Transparent
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.CheckBox131)
        Me.Panel50.Controls.Add(Me.CheckBox132)
        Me.Panel50.Controls.Add(Me.CheckBox133)
        Me.Panel50.Controls.Add(Me.CheckBox134)
        Me.Panel50.Controls.Add(Me.CheckBox135)
        Me.Panel50.Controls.Add(Me.CheckBox136)
        Me.Panel50.Controls.Add(Me.CheckBox137)
        Me.Panel50.Controls.Add(Me.CheckBox138)
        Me.Panel50.Controls.Add(Me.CheckBox139)
        Me.Panel50.Controls.Add(Me.CheckBox140)
        Me.Panel50.Controls.Add(Me.CheckBox141)
        Me.Panel50.Controls.Add(Me.CheckBox142)
        Me.Panel50.Controls.Add(Me.CheckBox143)
        Me.Panel50.Controls.Add(Me.CheckBox144)
        Me.Panel50.Controls.Add(Me.CheckBox145)
        Me.Panel50.Controls.Add(Me.CheckBox146)
        Me.Panel50.Controls.Add(Me.CheckBox147)
        Me.Panel50.Controls.Add(Me.CheckBox148)
        Me.Panel50.Controls.Add(Me.CheckBox149)
        Me.Panel50.Controls.Add(Me.CheckBox150)
        Me.Panel50.Controls.Add(Me.Label429)
        Me.Panel50.Controls.Add(Me.Label430)
        Me.Panel50.Controls.Add(Me.Label431)
        Me.Panel50.Controls.Add(Me.Label432)
        Me.Panel50.Controls.Add(Me.Label433)
        Me.Panel50.Controls.Add(Me.Label434)
        Me.Panel50.Controls.Add(Me.Label435)
        Me.Panel50.Controls.Add(Me.Label436)
        Me.Panel50.Controls.Add(Me.Label437)
        Me.Panel50.Controls.Add(Me.Label438)
        Me.Panel50.Controls.Add(Me.NumericUpDown206)
        Me.Panel50.Controls.Add(Me.NumericUpDown207)
        Me.Panel50.Controls.Add(Me.NumericUpDown208)
        Me.Panel50.Controls.Add(Me.NumericUpDown209)
        Me.Panel50.Controls.Add(Me.NumericUpDown210)
        Me.Panel50.Controls.Add(Me.NumericUpDown211)
        Me.Panel50.Controls.Add(Me.NumericUpDown212)
        Me.Panel50.Controls.Add(Me.NumericUpDown213)
        Me.Panel50.Controls.Add(Me.NumericUpDown214)
        Me.Panel50.Controls.Add(Me.NumericUpDown215)
        Me.Panel50.Controls.Add(Me.NumericUpDown216)
        Me.Panel50.Controls.Add(Me.NumericUpDown217)
        Me.Panel50.Controls.Add(Me.NumericUpDown218)
        Me.Panel50.Controls.Add(Me.NumericUpDown219)
        Me.Panel50.Controls.Add(Me.NumericUpDown220)
        Me.Panel50.Controls.Add(Me.NumericUpDown221)
        Me.Panel50.Controls.Add(Me.NumericUpDown222)
        Me.Panel50.Controls.Add(Me.NumericUpDown223)
        Me.Panel50.Controls.Add(Me.NumericUpDown224)
        Me.Panel50.Controls.Add(Me.NumericUpDown225)
        Me.Panel50.Controls.Add(Me.NumericUpDown226)
        Me.Panel50.Controls.Add(Me.NumericUpDown227)
        Me.Panel50.Controls.Add(Me.NumericUpDown228)
        Me.Panel50.Controls.Add(Me.NumericUpDown229)
        Me.Panel50.Controls.Add(Me.NumericUpDown230)
        Me.Panel50.Controls.Add(Me.NumericUpDown231)
        Me.Panel50.Controls.Add(Me.NumericUpDown232)
        Me.Panel50.Controls.Add(Me.NumericUpDown233)
        Me.Panel50.Controls.Add(Me.NumericUpDown234)
        Me.Panel50.Controls.Add(Me.NumericUpDown235)
        Me.Panel50.Location = New System.Drawing.Point(39, 29)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(387, 110)
        Me.Panel50.TabIndex = 20
        'CheckBox131
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(305, 197)
        Me.CheckBox131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox131.TabIndex = 108
        Me.CheckBox131.Text = "平直"
        Me.CheckBox131.UseVisualStyleBackColor = True
        Me.CheckBox131.Visible = False
        'CheckBox132
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(305, 177)
        Me.CheckBox132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox132.TabIndex = 107
        Me.CheckBox132.Text = "平直"
        Me.CheckBox132.UseVisualStyleBackColor = True
        Me.CheckBox132.Visible = False
        'CheckBox133
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(305, 156)
        Me.CheckBox133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox133.TabIndex = 106
        Me.CheckBox133.Text = "平直"
        Me.CheckBox133.UseVisualStyleBackColor = True
        Me.CheckBox133.Visible = False
        'CheckBox134
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(305, 134)
        Me.CheckBox134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox134.TabIndex = 105
        Me.CheckBox134.Text = "平直"
        Me.CheckBox134.UseVisualStyleBackColor = True
        Me.CheckBox134.Visible = False
        'CheckBox135
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox135.ForeColor = System.Drawing.Color.White
        Me.CheckBox135.Location = New System.Drawing.Point(305, 114)
        Me.CheckBox135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox135.TabIndex = 104
        Me.CheckBox135.Text = "平直"
        Me.CheckBox135.UseVisualStyleBackColor = False
        'CheckBox136
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox136.ForeColor = System.Drawing.Color.White
        Me.CheckBox136.Location = New System.Drawing.Point(305, 92)
        Me.CheckBox136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox136.TabIndex = 103
        Me.CheckBox136.Text = "平直"
        Me.CheckBox136.UseVisualStyleBackColor = False
        'CheckBox137
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox137.ForeColor = System.Drawing.Color.White
        Me.CheckBox137.Location = New System.Drawing.Point(305, 71)
        Me.CheckBox137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox137.TabIndex = 102
        Me.CheckBox137.Text = "平直"
        Me.CheckBox137.UseVisualStyleBackColor = False
        'CheckBox138
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox138.ForeColor = System.Drawing.Color.White
        Me.CheckBox138.Location = New System.Drawing.Point(305, 50)
        Me.CheckBox138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox138.TabIndex = 101
        Me.CheckBox138.Text = "平直"
        Me.CheckBox138.UseVisualStyleBackColor = False
        'CheckBox139
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox139.ForeColor = System.Drawing.Color.White
        Me.CheckBox139.Location = New System.Drawing.Point(305, 28)
        Me.CheckBox139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox139.TabIndex = 100
        Me.CheckBox139.Text = "平直"
        Me.CheckBox139.UseVisualStyleBackColor = False
        'CheckBox140
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox140.ForeColor = System.Drawing.Color.White
        Me.CheckBox140.Location = New System.Drawing.Point(305, 8)
        Me.CheckBox140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox140.TabIndex = 99
        Me.CheckBox140.Text = "平直"
        Me.CheckBox140.UseVisualStyleBackColor = False
        'CheckBox141
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox141.TabIndex = 98
        Me.CheckBox141.UseVisualStyleBackColor = True
        Me.CheckBox141.Visible = False
        'CheckBox142
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox142.TabIndex = 97
        Me.CheckBox142.UseVisualStyleBackColor = True
        Me.CheckBox142.Visible = False
        'CheckBox143
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(37, 156)
        Me.CheckBox143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox143.TabIndex = 96
        Me.CheckBox143.UseVisualStyleBackColor = True
        Me.CheckBox143.Visible = False
        'CheckBox144
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(37, 134)
        Me.CheckBox144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox144.TabIndex = 95
        Me.CheckBox144.UseVisualStyleBackColor = True
        Me.CheckBox144.Visible = False
        'CheckBox145
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Checked = True
        Me.CheckBox145.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox145.Location = New System.Drawing.Point(37, 114)
        Me.CheckBox145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox145.TabIndex = 94
        Me.CheckBox145.UseVisualStyleBackColor = True
        'CheckBox146
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Checked = True
        Me.CheckBox146.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox146.Location = New System.Drawing.Point(37, 92)
        Me.CheckBox146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox146.TabIndex = 93
        Me.CheckBox146.UseVisualStyleBackColor = True
        'CheckBox147
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Checked = True
        Me.CheckBox147.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox147.Location = New System.Drawing.Point(37, 71)
        Me.CheckBox147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox147.TabIndex = 92
        Me.CheckBox147.UseVisualStyleBackColor = True
        'CheckBox148
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Checked = True
        Me.CheckBox148.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox148.Location = New System.Drawing.Point(37, 50)
        Me.CheckBox148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox148.TabIndex = 91
        Me.CheckBox148.UseVisualStyleBackColor = True
        'CheckBox149
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Checked = True
        Me.CheckBox149.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox149.Location = New System.Drawing.Point(37, 28)
        Me.CheckBox149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox149.TabIndex = 90
        Me.CheckBox149.UseVisualStyleBackColor = True
        'CheckBox150
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Checked = True
        Me.CheckBox150.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox150.Location = New System.Drawing.Point(37, 8)
        Me.CheckBox150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox150.TabIndex = 89
        Me.CheckBox150.UseVisualStyleBackColor = True
        'Label429
        Me.Label429.BackColor = System.Drawing.Color.Yellow
        Me.Label429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label429.Location = New System.Drawing.Point(9, 194)
        Me.Label429.Margin = New System.Windows.Forms.Padding(0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(25, 16)
        Me.Label429.TabIndex = 78
        Me.Label429.Text = "10"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label429.Visible = False
        'Label430
        Me.Label430.BackColor = System.Drawing.Color.Yellow
        Me.Label430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label430.Location = New System.Drawing.Point(9, 175)
        Me.Label430.Margin = New System.Windows.Forms.Padding(0)
        Me.Label430.Name = "Label430"
        Me.Label430.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label430.Size = New System.Drawing.Size(25, 16)
        Me.Label430.TabIndex = 77
        Me.Label430.Text = "9"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label430.Visible = False
        'Label431
        Me.Label431.BackColor = System.Drawing.Color.Yellow
        Me.Label431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label431.Location = New System.Drawing.Point(9, 154)
        Me.Label431.Margin = New System.Windows.Forms.Padding(0)
        Me.Label431.Name = "Label431"
        Me.Label431.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label431.Size = New System.Drawing.Size(25, 16)
        Me.Label431.TabIndex = 76
        Me.Label431.Text = "8"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label431.Visible = False
        'Label432
        Me.Label432.BackColor = System.Drawing.Color.Yellow
        Me.Label432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label432.Location = New System.Drawing.Point(9, 133)
        Me.Label432.Margin = New System.Windows.Forms.Padding(0)
        Me.Label432.Name = "Label432"
        Me.Label432.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label432.Size = New System.Drawing.Size(25, 16)
        Me.Label432.TabIndex = 75
        Me.Label432.Text = "7"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label432.Visible = False
        'Label433
        Me.Label433.BackColor = System.Drawing.Color.Olive
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label433.Location = New System.Drawing.Point(9, 112)
        Me.Label433.Margin = New System.Windows.Forms.Padding(0)
        Me.Label433.Name = "Label433"
        Me.Label433.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label433.Size = New System.Drawing.Size(25, 16)
        Me.Label433.TabIndex = 74
        Me.Label433.Text = "6"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label434
        Me.Label434.BackColor = System.Drawing.Color.Olive
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label434.Location = New System.Drawing.Point(9, 90)
        Me.Label434.Margin = New System.Windows.Forms.Padding(0)
        Me.Label434.Name = "Label434"
        Me.Label434.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label434.Size = New System.Drawing.Size(25, 16)
        Me.Label434.TabIndex = 73
        Me.Label434.Text = "5"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label435
        Me.Label435.BackColor = System.Drawing.Color.Olive
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label435.Location = New System.Drawing.Point(9, 69)
        Me.Label435.Margin = New System.Windows.Forms.Padding(0)
        Me.Label435.Name = "Label435"
        Me.Label435.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label435.Size = New System.Drawing.Size(25, 16)
        Me.Label435.TabIndex = 72
        Me.Label435.Text = "4"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label436
        Me.Label436.BackColor = System.Drawing.Color.Olive
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label436.Location = New System.Drawing.Point(9, 48)
        Me.Label436.Margin = New System.Windows.Forms.Padding(0)
        Me.Label436.Name = "Label436"
        Me.Label436.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label436.Size = New System.Drawing.Size(25, 16)
        Me.Label436.TabIndex = 71
        Me.Label436.Text = "3"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label437
        Me.Label437.BackColor = System.Drawing.Color.Olive
        Me.Label437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label437.Location = New System.Drawing.Point(9, 26)
        Me.Label437.Margin = New System.Windows.Forms.Padding(0)
        Me.Label437.Name = "Label437"
        Me.Label437.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label437.Size = New System.Drawing.Size(25, 16)
        Me.Label437.TabIndex = 70
        Me.Label437.Text = "2"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label438
        Me.Label438.BackColor = System.Drawing.Color.Olive
        Me.Label438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label438.Location = New System.Drawing.Point(9, 6)
        Me.Label438.Margin = New System.Windows.Forms.Padding(0)
        Me.Label438.Name = "Label438"
        Me.Label438.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label438.Size = New System.Drawing.Size(25, 16)
        Me.Label438.TabIndex = 69
        Me.Label438.Text = "1"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDown206
        Me.NumericUpDown206.DecimalPlaces = 1
        Me.NumericUpDown206.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown206.Location = New System.Drawing.Point(217, 193)
        Me.NumericUpDown206.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown206.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown206.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown206.Name = "NumericUpDown206"
        Me.NumericUpDown206.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown206.TabIndex = 66
        Me.NumericUpDown206.Tag = ""
        Me.NumericUpDown206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown206.Visible = False
        'NumericUpDown207
        Me.NumericUpDown207.DecimalPlaces = 1
        Me.NumericUpDown207.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown207.Location = New System.Drawing.Point(139, 193)
        Me.NumericUpDown207.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown207.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown207.Name = "NumericUpDown207"
        Me.NumericUpDown207.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown207.TabIndex = 65
        Me.NumericUpDown207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown207.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown207.Visible = False
        'NumericUpDown208
        Me.NumericUpDown208.DecimalPlaces = 1
        Me.NumericUpDown208.Location = New System.Drawing.Point(58, 193)
        Me.NumericUpDown208.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown208.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown208.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown208.Name = "NumericUpDown208"
        Me.NumericUpDown208.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown208.TabIndex = 64
        Me.NumericUpDown208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown208.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.NumericUpDown208.Visible = False
        'NumericUpDown209
        Me.NumericUpDown209.DecimalPlaces = 1
        Me.NumericUpDown209.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown209.Location = New System.Drawing.Point(217, 172)
        Me.NumericUpDown209.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown209.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown209.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown209.Name = "NumericUpDown209"
        Me.NumericUpDown209.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown209.TabIndex = 61
        Me.NumericUpDown209.Tag = ""
        Me.NumericUpDown209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown209.Visible = False
        'NumericUpDown210
        Me.NumericUpDown210.DecimalPlaces = 1
        Me.NumericUpDown210.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown210.Location = New System.Drawing.Point(139, 172)
        Me.NumericUpDown210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown210.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown210.Name = "NumericUpDown210"
        Me.NumericUpDown210.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown210.TabIndex = 60
        Me.NumericUpDown210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown210.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown210.Visible = False
        'NumericUpDown211
        Me.NumericUpDown211.DecimalPlaces = 1
        Me.NumericUpDown211.Location = New System.Drawing.Point(58, 172)
        Me.NumericUpDown211.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown211.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown211.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown211.Name = "NumericUpDown211"
        Me.NumericUpDown211.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown211.TabIndex = 59
        Me.NumericUpDown211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown211.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        Me.NumericUpDown211.Visible = False
        'NumericUpDown212
        Me.NumericUpDown212.DecimalPlaces = 1
        Me.NumericUpDown212.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown212.Location = New System.Drawing.Point(217, 151)
        Me.NumericUpDown212.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown212.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown212.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown212.Name = "NumericUpDown212"
        Me.NumericUpDown212.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown212.TabIndex = 56
        Me.NumericUpDown212.Tag = ""
        Me.NumericUpDown212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown212.Visible = False
        'NumericUpDown213
        Me.NumericUpDown213.DecimalPlaces = 1
        Me.NumericUpDown213.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown213.Location = New System.Drawing.Point(139, 151)
        Me.NumericUpDown213.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown213.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown213.Name = "NumericUpDown213"
        Me.NumericUpDown213.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown213.TabIndex = 55
        Me.NumericUpDown213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown213.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown213.Visible = False
        'NumericUpDown214
        Me.NumericUpDown214.DecimalPlaces = 1
        Me.NumericUpDown214.Location = New System.Drawing.Point(58, 151)
        Me.NumericUpDown214.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown214.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown214.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown214.Name = "NumericUpDown214"
        Me.NumericUpDown214.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown214.TabIndex = 54
        Me.NumericUpDown214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown214.Value = New Decimal(New Integer() {3240, 0, 0, 0})
        Me.NumericUpDown214.Visible = False
        'NumericUpDown215
        Me.NumericUpDown215.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown215.DecimalPlaces = 1
        Me.NumericUpDown215.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown215.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown215.Location = New System.Drawing.Point(139, 109)
        Me.NumericUpDown215.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown215.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown215.Name = "NumericUpDown215"
        Me.NumericUpDown215.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown215.TabIndex = 45
        Me.NumericUpDown215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown215.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown216
        Me.NumericUpDown216.DecimalPlaces = 1
        Me.NumericUpDown216.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown216.Location = New System.Drawing.Point(217, 130)
        Me.NumericUpDown216.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown216.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown216.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown216.Name = "NumericUpDown216"
        Me.NumericUpDown216.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown216.TabIndex = 51
        Me.NumericUpDown216.Tag = ""
        Me.NumericUpDown216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown216.Visible = False
        'NumericUpDown217
        Me.NumericUpDown217.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown217.DecimalPlaces = 1
        Me.NumericUpDown217.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown217.Location = New System.Drawing.Point(58, 109)
        Me.NumericUpDown217.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown217.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown217.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown217.Name = "NumericUpDown217"
        Me.NumericUpDown217.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown217.TabIndex = 44
        Me.NumericUpDown217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown217.Value = New Decimal(New Integer() {908, 0, 0, 0})
        'NumericUpDown218
        Me.NumericUpDown218.DecimalPlaces = 1
        Me.NumericUpDown218.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown218.Location = New System.Drawing.Point(139, 130)
        Me.NumericUpDown218.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown218.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown218.Name = "NumericUpDown218"
        Me.NumericUpDown218.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown218.TabIndex = 50
        Me.NumericUpDown218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown218.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown218.Visible = False
        'NumericUpDown219
        Me.NumericUpDown219.DecimalPlaces = 1
        Me.NumericUpDown219.Location = New System.Drawing.Point(58, 130)
        Me.NumericUpDown219.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown219.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown219.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown219.Name = "NumericUpDown219"
        Me.NumericUpDown219.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown219.TabIndex = 49
        Me.NumericUpDown219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown219.Value = New Decimal(New Integer() {1710, 0, 0, 0})
        Me.NumericUpDown219.Visible = False
        'NumericUpDown220
        Me.NumericUpDown220.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown220.DecimalPlaces = 1
        Me.NumericUpDown220.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown220.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown220.Location = New System.Drawing.Point(217, 88)
        Me.NumericUpDown220.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown220.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown220.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown220.Name = "NumericUpDown220"
        Me.NumericUpDown220.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown220.TabIndex = 41
        Me.NumericUpDown220.Tag = ""
        Me.NumericUpDown220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown221
        Me.NumericUpDown221.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown221.DecimalPlaces = 1
        Me.NumericUpDown221.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown221.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown221.Location = New System.Drawing.Point(139, 88)
        Me.NumericUpDown221.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown221.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown221.Name = "NumericUpDown221"
        Me.NumericUpDown221.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown221.TabIndex = 40
        Me.NumericUpDown221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown221.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown222
        Me.NumericUpDown222.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown222.DecimalPlaces = 1
        Me.NumericUpDown222.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown222.Location = New System.Drawing.Point(58, 88)
        Me.NumericUpDown222.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown222.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown222.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown222.Name = "NumericUpDown222"
        Me.NumericUpDown222.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown222.TabIndex = 39
        Me.NumericUpDown222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown222.Value = New Decimal(New Integer() {481, 0, 0, 0})
        'NumericUpDown223
        Me.NumericUpDown223.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown223.DecimalPlaces = 1
        Me.NumericUpDown223.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown223.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown223.Location = New System.Drawing.Point(217, 67)
        Me.NumericUpDown223.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown223.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown223.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown223.Name = "NumericUpDown223"
        Me.NumericUpDown223.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown223.TabIndex = 36
        Me.NumericUpDown223.Tag = ""
        Me.NumericUpDown223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown224
        Me.NumericUpDown224.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown224.DecimalPlaces = 1
        Me.NumericUpDown224.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown224.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown224.Location = New System.Drawing.Point(139, 67)
        Me.NumericUpDown224.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown224.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown224.Name = "NumericUpDown224"
        Me.NumericUpDown224.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown224.TabIndex = 35
        Me.NumericUpDown224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown224.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown225
        Me.NumericUpDown225.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown225.DecimalPlaces = 1
        Me.NumericUpDown225.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown225.Location = New System.Drawing.Point(58, 67)
        Me.NumericUpDown225.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown225.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown225.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown225.Name = "NumericUpDown225"
        Me.NumericUpDown225.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown225.TabIndex = 34
        Me.NumericUpDown225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown225.Value = New Decimal(New Integer() {255, 0, 0, 0})
        'NumericUpDown226
        Me.NumericUpDown226.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown226.DecimalPlaces = 1
        Me.NumericUpDown226.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown226.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown226.Location = New System.Drawing.Point(217, 46)
        Me.NumericUpDown226.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown226.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown226.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown226.Name = "NumericUpDown226"
        Me.NumericUpDown226.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown226.TabIndex = 31
        Me.NumericUpDown226.Tag = ""
        Me.NumericUpDown226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown227
        Me.NumericUpDown227.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown227.DecimalPlaces = 1
        Me.NumericUpDown227.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown227.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown227.Location = New System.Drawing.Point(139, 46)
        Me.NumericUpDown227.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown227.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown227.Name = "NumericUpDown227"
        Me.NumericUpDown227.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown227.TabIndex = 30
        Me.NumericUpDown227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown227.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown228
        Me.NumericUpDown228.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown228.DecimalPlaces = 1
        Me.NumericUpDown228.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown228.Location = New System.Drawing.Point(58, 46)
        Me.NumericUpDown228.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown228.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown228.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown228.Name = "NumericUpDown228"
        Me.NumericUpDown228.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown228.TabIndex = 29
        Me.NumericUpDown228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown228.Value = New Decimal(New Integer() {135, 0, 0, 0})
        'NumericUpDown229
        Me.NumericUpDown229.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown229.DecimalPlaces = 1
        Me.NumericUpDown229.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown229.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown229.Location = New System.Drawing.Point(139, 4)
        Me.NumericUpDown229.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown229.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown229.Name = "NumericUpDown229"
        Me.NumericUpDown229.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown229.TabIndex = 19
        Me.NumericUpDown229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown229.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown230
        Me.NumericUpDown230.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown230.DecimalPlaces = 1
        Me.NumericUpDown230.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown230.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown230.Location = New System.Drawing.Point(217, 25)
        Me.NumericUpDown230.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown230.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown230.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown230.Name = "NumericUpDown230"
        Me.NumericUpDown230.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown230.TabIndex = 26
        Me.NumericUpDown230.Tag = ""
        Me.NumericUpDown230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown231
        Me.NumericUpDown231.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown231.DecimalPlaces = 1
        Me.NumericUpDown231.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown231.Location = New System.Drawing.Point(58, 4)
        Me.NumericUpDown231.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown231.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown231.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown231.Name = "NumericUpDown231"
        Me.NumericUpDown231.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown231.TabIndex = 16
        Me.NumericUpDown231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown231.Value = New Decimal(New Integer() {379, 0, 0, 65536})
        'NumericUpDown232
        Me.NumericUpDown232.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown232.DecimalPlaces = 1
        Me.NumericUpDown232.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown232.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown232.Location = New System.Drawing.Point(139, 25)
        Me.NumericUpDown232.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown232.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown232.Name = "NumericUpDown232"
        Me.NumericUpDown232.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown232.TabIndex = 25
        Me.NumericUpDown232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown232.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown233
        Me.NumericUpDown233.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown233.DecimalPlaces = 1
        Me.NumericUpDown233.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown233.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown233.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown233.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown233.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown233.Name = "NumericUpDown233"
        Me.NumericUpDown233.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown233.TabIndex = 24
        Me.NumericUpDown233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown233.Value = New Decimal(New Integer() {715, 0, 0, 65536})
        'NumericUpDown234
        Me.NumericUpDown234.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown234.DecimalPlaces = 1
        Me.NumericUpDown234.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown234.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown234.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown234.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown234.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown234.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown234.Name = "NumericUpDown234"
        Me.NumericUpDown234.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown234.TabIndex = 20
        Me.NumericUpDown234.Tag = ""
        Me.NumericUpDown234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown235
        Me.NumericUpDown235.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown235.DecimalPlaces = 1
        Me.NumericUpDown235.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown235.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown235.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown235.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown235.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown235.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown235.Name = "NumericUpDown235"
        Me.NumericUpDown235.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown235.TabIndex = 46
        Me.NumericUpDown235.Tag = ""
        Me.NumericUpDown235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel105
        Me.Panel105.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel105.Controls.Add(Me.Label427)
        Me.Panel105.Location = New System.Drawing.Point(98, 0)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(78, 20)
        Me.Panel105.TabIndex = 109
        'Label427
        Me.Label427.BackColor = System.Drawing.Color.Transparent
        Me.Label427.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label427.ForeColor = System.Drawing.Color.White
        Me.Label427.Location = New System.Drawing.Point(0, 0)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(78, 20)
        Me.Label427.TabIndex = 27
        Me.Label427.Text = "中心频率(Hz)"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
