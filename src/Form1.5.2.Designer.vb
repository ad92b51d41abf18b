Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(480, 2)
        Me.Panel25.TabIndex = 54
        '
        'SysInputChaPeqBt
        '
        Me.SysInputChaPeqBt.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.SysInputChaPeqBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChaPeqBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChaPeqBt.FlatAppearance.BorderSize = 0
        Me.SysInputChaPeqBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChaPeqBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChaPeqBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChaPeqBt.Location = New System.Drawing.Point(304, 175)
        Me.SysInputChaPeqBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaPeqBt.Name = "SysInputChaPeqBt"
        Me.SysInputChaPeqBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChaPeqBt.TabIndex = 68
        Me.SysInputChaPeqBt.Text = "PEQ"
        Me.SysInputChaPeqBt.UseVisualStyleBackColor = False
        Me.SysInputChaPeqBt.Visible = False
        '
        'SysInputChaP
        '
        Me.SysInputChaP.BackColor = System.Drawing.Color.Brown
        Me.SysInputChaP.Location = New System.Drawing.Point(280, 185)
        Me.SysInputChaP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaP.Name = "SysInputChaP"
        Me.SysInputChaP.Size = New System.Drawing.Size(11, 11)
        Me.SysInputChaP.TabIndex = 51
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Brown
        Me.Panel28.Location = New System.Drawing.Point(160, 189)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(125, 2)
        Me.Panel28.TabIndex = 50
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Brown
        Me.Panel58.Location = New System.Drawing.Point(189, 260)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(30, 2)
        Me.Panel58.TabIndex = 101
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel59.Location = New System.Drawing.Point(189, 284)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(30, 2)
        Me.Panel59.TabIndex = 102
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Brown
        Me.Panel53.Location = New System.Drawing.Point(188, 191)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(3, 70)
        Me.Panel53.TabIndex = 100
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Brown
        Me.Panel1.Location = New System.Drawing.Point(75, 203)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(3, 45)
        Me.Panel1.TabIndex = 113
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel64.Location = New System.Drawing.Point(75, 366)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(3, 44)
        Me.Panel64.TabIndex = 105
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Brown
        Me.Panel66.Location = New System.Drawing.Point(43, 176)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(72, 2)
        Me.Panel66.TabIndex = 111
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel63.Location = New System.Drawing.Point(75, 365)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(31, 2)
        Me.Panel63.TabIndex = 107
        '
        'SysInputChbLine
        '
        Me.SysInputChbLine.BackColor = System.Drawing.Color.MediumBlue
        Me.SysInputChbLine.Location = New System.Drawing.Point(338, 354)
        Me.SysInputChbLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChbLine.Name = "SysInputChbLine"
        Me.SysInputChbLine.Size = New System.Drawing.Size(30, 2)
        Me.SysInputChbLine.TabIndex = 122
        Me.SysInputChbLine.Visible = False
        '
        'SysInputChabLine
        '
        Me.SysInputChabLine.BackColor = System.Drawing.Color.Green
        Me.SysInputChabLine.Location = New System.Drawing.Point(338, 272)
        Me.SysInputChabLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChabLine.Name = "SysInputChabLine"
        Me.SysInputChabLine.Size = New System.Drawing.Size(30, 2)
        Me.SysInputChabLine.TabIndex = 123
        Me.SysInputChabLine.Visible = False
        '
        'SysInputChaLine
        '
        Me.SysInputChaLine.BackColor = System.Drawing.Color.Brown
        Me.SysInputChaLine.Location = New System.Drawing.Point(338, 189)
        Me.SysInputChaLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaLine.Name = "SysInputChaLine"
        Me.SysInputChaLine.Size = New System.Drawing.Size(30, 2)
        Me.SysInputChaLine.TabIndex = 124
        Me.SysInputChaLine.Visible = False
        '
        'TabPageGain
        '
        Me.TabPageGain.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageGain.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPageGain.Controls.Add(Me.GroupBox54)
        Me.TabPageGain.Controls.Add(Me.GroupBox53)
        Me.TabPageGain.Controls.Add(Me.OutVolMax)
        Me.TabPageGain.Controls.Add(Me.GroupBox52)
        Me.TabPageGain.Controls.Add(Me.Label375)
        Me.TabPageGain.Controls.Add(Me.OutVolMaxButton)
        Me.TabPageGain.ForeColor = System.Drawing.Color.White
        Me.TabPageGain.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageGain.Name = "TabPageGain"
        Me.TabPageGain.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageGain.Size = New System.Drawing.Size(976, 544)
        Me.TabPageGain.TabIndex = 0
        Me.TabPageGain.Text = "增益"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.GroupBox12)
        Me.GroupBox54.Controls.Add(Me.GroupBox41)
        Me.GroupBox54.Controls.Add(Me.AuxVolMax0)
        Me.GroupBox54.Controls.Add(Me.AuxVolMax0Button)
        Me.GroupBox54.Controls.Add(Me.Label376)
        Me.GroupBox54.ForeColor = System.Drawing.Color.White
        Me.GroupBox54.Location = New System.Drawing.Point(723, 34)
        Me.GroupBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox54.Size = New System.Drawing.Size(181, 482)
        Me.GroupBox54.TabIndex = 99
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "辅助输出增益调节"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Button19)
        Me.GroupBox12.Controls.Add(Me.Panel94)
        Me.GroupBox12.Controls.Add(Me.Button24)
        Me.GroupBox12.Controls.Add(Me.PictureBox6)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.Button20)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox12.TabIndex = 32
        Me.GroupBox12.TabStop = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(33, 58)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(17, 25)
        Me.Button19.TabIndex = 31
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel94
        '
        Me.Panel94.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel94.Controls.Add(Me.Label54)
        Me.Panel94.Location = New System.Drawing.Point(0, 0)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(73, 14)
        Me.Panel94.TabIndex = 101
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 14)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "AUX"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(7, 405)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(58, 30)
        Me.Button24.TabIndex = 35
        Me.Button24.Text = "Ø 180°"
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(7, 40)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(7, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 14)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "AUX"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(10, 340)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.MaxLength = 5
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox11.TabIndex = 29
        Me.TextBox11.Text = "0.0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(7, 372)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(58, 30)
        Me.Button20.TabIndex = 28
        Me.Button20.Text = "MUTE"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Location = New System.Drawing.Point(49, 340)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 21)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "dB"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Label469)
        Me.GroupBox41.Controls.Add(Me.Label470)
        Me.GroupBox41.Controls.Add(Me.Label471)
        Me.GroupBox41.Controls.Add(Me.Label472)
        Me.GroupBox41.Controls.Add(Me.Label473)
        Me.GroupBox41.Controls.Add(Me.Label474)
        Me.GroupBox41.Controls.Add(Me.Label475)
        Me.GroupBox41.Controls.Add(Me.Label476)
        Me.GroupBox41.Controls.Add(Me.Label477)
        Me.GroupBox41.Controls.Add(Me.Label478)
        Me.GroupBox41.Controls.Add(Me.Label479)
        Me.GroupBox41.Controls.Add(Me.Label480)
        Me.GroupBox41.Controls.Add(Me.Label481)
        Me.GroupBox41.Controls.Add(Me.Label482)
        Me.GroupBox41.Controls.Add(Me.Label483)
        Me.GroupBox41.Controls.Add(Me.Label484)
        Me.GroupBox41.Controls.Add(Me.Label485)
        Me.GroupBox41.Controls.Add(Me.Label75)
        Me.GroupBox41.Controls.Add(Me.Label77)
        Me.GroupBox41.Controls.Add(Me.PictureBox12)
        Me.GroupBox41.Location = New System.Drawing.Point(81, 160)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox41.Size = New System.Drawing.Size(91, 192)
        Me.GroupBox41.TabIndex = 84
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Visible = False
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label469.Location = New System.Drawing.Point(46, 156)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(28, 8)
        Me.Label469.TabIndex = 107
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label470.Location = New System.Drawing.Point(46, 131)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(28, 8)
        Me.Label470.TabIndex = 106
        '
        'Label471
        '
        Me.Label471.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label471.Location = New System.Drawing.Point(46, 106)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(28, 8)
        Me.Label471.TabIndex = 105
        '
        'Label472
        '
        Me.Label472.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label472.Location = New System.Drawing.Point(46, 81)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(28, 8)
        Me.Label472.TabIndex = 104
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label473.Location = New System.Drawing.Point(46, 56)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(28, 8)
        Me.Label473.TabIndex = 103
        '
        'Label474
        '
        Me.Label474.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label474.Location = New System.Drawing.Point(46, 168)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(28, 8)
        Me.Label474.TabIndex = 102
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label475.Location = New System.Drawing.Point(21, 163)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(28, 17)
        Me.Label475.TabIndex = 101
        Me.Label475.Text = "SIG"
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label476.Location = New System.Drawing.Point(46, 143)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(28, 8)
        Me.Label476.TabIndex = 100
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label477.Location = New System.Drawing.Point(6, 138)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(43, 17)
        Me.Label477.TabIndex = 99
        Me.Label477.Text = "-24dB"
        '
        'Label478
        '
        Me.Label478.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label478.Location = New System.Drawing.Point(46, 118)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(28, 8)
        Me.Label478.TabIndex = 98
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label479.Location = New System.Drawing.Point(6, 113)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(43, 17)
        Me.Label479.TabIndex = 97
        Me.Label479.Text = "-12dB"
        '
        'Label480
        '
        Me.Label480.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label480.Location = New System.Drawing.Point(46, 93)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(28, 8)
        Me.Label480.TabIndex = 96
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label481.Location = New System.Drawing.Point(13, 88)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(36, 17)
        Me.Label481.TabIndex = 95
        Me.Label481.Text = "-6dB"
        '
        'Label482
        '
        Me.Label482.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label482.Location = New System.Drawing.Point(46, 68)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(28, 8)
        Me.Label482.TabIndex = 94
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label483.Location = New System.Drawing.Point(13, 62)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(36, 17)
        Me.Label483.TabIndex = 93
        Me.Label483.Text = "-3dB"
        '
        'Label484
        '
        Me.Label484.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label484.Location = New System.Drawing.Point(46, 43)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(28, 8)
        Me.Label484.TabIndex = 92
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label485.Location = New System.Drawing.Point(14, 38)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(35, 17)
        Me.Label485.TabIndex = 91
        Me.Label485.Text = "CLIP"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(16, 14)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(58, 14)
        Me.Label75.TabIndex = 90
        Me.Label75.Text = "AUX"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.Visible = False
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(16, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(58, 14)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "AUX"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox12.Location = New System.Drawing.Point(12, 38)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox12.TabIndex = 86
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'AuxVolMax0
        '
        Me.AuxVolMax0.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.AuxVolMax0.ForeColor = System.Drawing.Color.White
        Me.AuxVolMax0.Location = New System.Drawing.Point(128, 105)
        Me.AuxVolMax0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AuxVolMax0.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.AuxVolMax0.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.AuxVolMax0.Name = "AuxVolMax0"
        Me.AuxVolMax0.Size = New System.Drawing.Size(46, 21)
        Me.AuxVolMax0.TabIndex = 91
        Me.AuxVolMax0.Visible = False
        '
        'AuxVolMax0Button
        '
        Me.AuxVolMax0Button.BackgroundImage = CType(resources.GetObject("AuxVolMax0Button.BackgroundImage"), System.Drawing.Image)
        Me.AuxVolMax0Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.AuxVolMax0Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AuxVolMax0Button.FlatAppearance.BorderSize = 0
        Me.AuxVolMax0Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AuxVolMax0Button.ForeColor = System.Drawing.Color.Black
        Me.AuxVolMax0Button.Location = New System.Drawing.Point(85, 104)
        Me.AuxVolMax0Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AuxVolMax0Button.Name = "AuxVolMax0Button"
        Me.AuxVolMax0Button.Size = New System.Drawing.Size(41, 23)
        Me.AuxVolMax0Button.TabIndex = 95
        Me.AuxVolMax0Button.Text = "关"
        Me.AuxVolMax0Button.UseVisualStyleBackColor = False
        Me.AuxVolMax0Button.Visible = False
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(124, 86)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(53, 12)
        Me.Label376.TabIndex = 93
        Me.Label376.Text = "最大音量"
        Me.Label376.Visible = False
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.TabPageVmeterGroupBoxOut)
        Me.GroupBox53.Controls.Add(Me.GroupBox2)
        Me.GroupBox53.Controls.Add(Me.GroupBox3)
        Me.GroupBox53.Controls.Add(Me.GroupBox11)
        Me.GroupBox53.ForeColor = System.Drawing.Color.White
        Me.GroupBox53.Location = New System.Drawing.Point(461, 34)
        Me.GroupBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox53.Size = New System.Drawing.Size(242, 482)
        Me.GroupBox53.TabIndex = 98
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "功放输出增益调节"
        '
        'TabPageVmeterGroupBoxOut
        '
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label525)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label526)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label527)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label528)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label529)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label530)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label531)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label532)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label533)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label534)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label535)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label536)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label537)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label538)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label539)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label540)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label541)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label503)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label504)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label505)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label506)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label512)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label513)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label514)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label515)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label516)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label517)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label518)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label519)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label520)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label521)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label522)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label523)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label524)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label486)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label487)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label488)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label489)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label490)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label491)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label492)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label493)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label494)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label495)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label496)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label497)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label498)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label499)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label500)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label501)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label502)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label76)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.PictureBox11)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label78)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label70)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label24)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label71)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.PictureBox9)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.Label25)
        Me.TabPageVmeterGroupBoxOut.Controls.Add(Me.PictureBox10)
        Me.TabPageVmeterGroupBoxOut.Location = New System.Drawing.Point(81, 160)
        Me.TabPageVmeterGroupBoxOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxOut.Name = "TabPageVmeterGroupBoxOut"
        Me.TabPageVmeterGroupBoxOut.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxOut.Size = New System.Drawing.Size(225, 192)
        Me.TabPageVmeterGroupBoxOut.TabIndex = 83
        Me.TabPageVmeterGroupBoxOut.TabStop = False
        Me.TabPageVmeterGroupBoxOut.Visible = False
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label525.Location = New System.Drawing.Point(184, 156)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(28, 8)
        Me.Label525.TabIndex = 142
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label526.Location = New System.Drawing.Point(184, 131)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(28, 8)
        Me.Label526.TabIndex = 141
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label527.Location = New System.Drawing.Point(184, 106)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(28, 8)
        Me.Label527.TabIndex = 140
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label528.Location = New System.Drawing.Point(184, 81)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(28, 8)
        Me.Label528.TabIndex = 139
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label529.Location = New System.Drawing.Point(184, 56)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(28, 8)
        Me.Label529.TabIndex = 138
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label530.Location = New System.Drawing.Point(184, 168)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(28, 8)
        Me.Label530.TabIndex = 137
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label531.Location = New System.Drawing.Point(159, 163)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(28, 17)
        Me.Label531.TabIndex = 136
        Me.Label531.Text = "SIG"
        '
        'Label532
        '
        Me.Label532.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label532.Location = New System.Drawing.Point(184, 143)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(28, 8)
        Me.Label532.TabIndex = 135
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label533.Location = New System.Drawing.Point(144, 138)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(43, 17)
        Me.Label533.TabIndex = 134
        Me.Label533.Text = "-24dB"
        '
        'Label534
        '
        Me.Label534.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label534.Location = New System.Drawing.Point(184, 118)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(28, 8)
        Me.Label534.TabIndex = 133
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label535.Location = New System.Drawing.Point(144, 113)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(43, 17)
        Me.Label535.TabIndex = 132
        Me.Label535.Text = "-12dB"
        '
        'Label536
        '
        Me.Label536.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label536.Location = New System.Drawing.Point(184, 93)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(28, 8)
        Me.Label536.TabIndex = 131
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label537.Location = New System.Drawing.Point(151, 88)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(36, 17)
        Me.Label537.TabIndex = 130
        Me.Label537.Text = "-6dB"
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label538.Location = New System.Drawing.Point(184, 68)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(28, 8)
        Me.Label538.TabIndex = 129
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label539.Location = New System.Drawing.Point(151, 62)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(36, 17)
        Me.Label539.TabIndex = 128
        Me.Label539.Text = "-3dB"
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label540.Location = New System.Drawing.Point(184, 43)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(28, 8)
        Me.Label540.TabIndex = 127
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label541.Location = New System.Drawing.Point(152, 38)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(35, 17)
        Me.Label541.TabIndex = 126
        Me.Label541.Text = "CLIP"
        '
        'Label503
        '
        Me.Label503.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label503.Location = New System.Drawing.Point(115, 156)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(28, 8)
        Me.Label503.TabIndex = 125
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label504.Location = New System.Drawing.Point(115, 131)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(28, 8)
        Me.Label504.TabIndex = 124
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label505.Location = New System.Drawing.Point(115, 106)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(28, 8)
        Me.Label505.TabIndex = 123
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label506.Location = New System.Drawing.Point(115, 81)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(28, 8)
        Me.Label506.TabIndex = 122
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label512.Location = New System.Drawing.Point(115, 56)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(28, 8)
        Me.Label512.TabIndex = 121
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label513.Location = New System.Drawing.Point(115, 168)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(28, 8)
        Me.Label513.TabIndex = 120
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label514.Location = New System.Drawing.Point(90, 163)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(28, 17)
        Me.Label514.TabIndex = 119
        Me.Label514.Text = "SIG"
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label515.Location = New System.Drawing.Point(115, 143)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(28, 8)
        Me.Label515.TabIndex = 118
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label516.Location = New System.Drawing.Point(75, 138)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(43, 17)
        Me.Label516.TabIndex = 117
        Me.Label516.Text = "-24dB"
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label517.Location = New System.Drawing.Point(115, 118)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(28, 8)
        Me.Label517.TabIndex = 116
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label518.Location = New System.Drawing.Point(75, 113)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(43, 17)
        Me.Label518.TabIndex = 115
        Me.Label518.Text = "-12dB"
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label519.Location = New System.Drawing.Point(115, 93)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(28, 8)
        Me.Label519.TabIndex = 114
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label520.Location = New System.Drawing.Point(82, 88)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(36, 17)
        Me.Label520.TabIndex = 113
        Me.Label520.Text = "-6dB"
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label521.Location = New System.Drawing.Point(115, 68)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(28, 8)
        Me.Label521.TabIndex = 112
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label522.Location = New System.Drawing.Point(82, 62)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(36, 17)
        Me.Label522.TabIndex = 111
        Me.Label522.Text = "-3dB"
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label523.Location = New System.Drawing.Point(115, 43)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(28, 8)
        Me.Label523.TabIndex = 110
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label524.Location = New System.Drawing.Point(83, 38)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(35, 17)
        Me.Label524.TabIndex = 109
        Me.Label524.Text = "CLIP"
        '
        'Label486
        '
        Me.Label486.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label486.Location = New System.Drawing.Point(46, 156)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(28, 8)
        Me.Label486.TabIndex = 108
        '
        'Label487
        '
        Me.Label487.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label487.Location = New System.Drawing.Point(46, 131)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(28, 8)
        Me.Label487.TabIndex = 107
        '
        'Label488
        '
        Me.Label488.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label488.Location = New System.Drawing.Point(46, 106)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(28, 8)
        Me.Label488.TabIndex = 106
        '
        'Label489
        '
        Me.Label489.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label489.Location = New System.Drawing.Point(46, 81)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(28, 8)
        Me.Label489.TabIndex = 105
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label490.Location = New System.Drawing.Point(46, 56)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(28, 8)
        Me.Label490.TabIndex = 104
        '
        'Label491
        '
        Me.Label491.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label491.Location = New System.Drawing.Point(46, 168)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(28, 8)
        Me.Label491.TabIndex = 103
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label492.Location = New System.Drawing.Point(21, 163)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(28, 17)
        Me.Label492.TabIndex = 102
        Me.Label492.Text = "SIG"
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label493.Location = New System.Drawing.Point(46, 143)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(28, 8)
        Me.Label493.TabIndex = 101
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label494.Location = New System.Drawing.Point(6, 138)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(43, 17)
        Me.Label494.TabIndex = 100
        Me.Label494.Text = "-24dB"
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label495.Location = New System.Drawing.Point(46, 118)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(28, 8)
        Me.Label495.TabIndex = 99
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label496.Location = New System.Drawing.Point(6, 113)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(43, 17)
        Me.Label496.TabIndex = 98
        Me.Label496.Text = "-12dB"
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label497.Location = New System.Drawing.Point(46, 93)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(28, 8)
        Me.Label497.TabIndex = 97
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label498.Location = New System.Drawing.Point(13, 88)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(36, 17)
        Me.Label498.TabIndex = 96
        Me.Label498.Text = "-6dB"
        '
        'Label499
        '
        Me.Label499.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label499.Location = New System.Drawing.Point(46, 68)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(28, 8)
        Me.Label499.TabIndex = 95
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label500.Location = New System.Drawing.Point(13, 62)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(36, 17)
        Me.Label500.TabIndex = 94
        Me.Label500.Text = "-3dB"
        '
        'Label501
        '
        Me.Label501.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label501.Location = New System.Drawing.Point(46, 43)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(28, 8)
        Me.Label501.TabIndex = 93
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label502.Location = New System.Drawing.Point(14, 38)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(35, 17)
        Me.Label502.TabIndex = 92
        Me.Label502.Text = "CLIP"
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Black
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.Location = New System.Drawing.Point(154, 14)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(58, 14)
        Me.Label76.TabIndex = 91
        Me.Label76.Text = "HF"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox11.Location = New System.Drawing.Point(150, 38)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox11.TabIndex = 87
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(154, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(58, 14)
        Me.Label78.TabIndex = 89
        Me.Label78.Text = "HF"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Black
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(85, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(58, 14)
        Me.Label70.TabIndex = 85
        Me.Label70.Text = "MF"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.Visible = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(16, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 14)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "LF"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Visible = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(85, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(58, 14)
        Me.Label71.TabIndex = 84
        Me.Label71.Text = "MF"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox9.Location = New System.Drawing.Point(12, 38)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox9.TabIndex = 31
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(16, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 14)
        Me.Label25.TabIndex = 84
        Me.Label25.Text = "LF"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox10.Location = New System.Drawing.Point(81, 38)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox10.TabIndex = 30
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.PbGainOut)
        Me.GroupBox2.Controls.Add(Me.Panel93)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.PictureBoxGainOut)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        '
        'PbGainOut
        '
        Me.PbGainOut.BackColor = System.Drawing.Color.Transparent
        Me.PbGainOut.BackgroundImage = CType(resources.GetObject("PbGainOut.BackgroundImage"), System.Drawing.Image)
        Me.PbGainOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PbGainOut.FlatAppearance.BorderSize = 0
        Me.PbGainOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PbGainOut.Location = New System.Drawing.Point(33, 58)
        Me.PbGainOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PbGainOut.Name = "PbGainOut"
        Me.PbGainOut.Size = New System.Drawing.Size(17, 25)
        Me.PbGainOut.TabIndex = 31
        Me.PbGainOut.UseVisualStyleBackColor = False
        '
        'Panel93
        '
        Me.Panel93.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel93.Controls.Add(Me.Label4)
        Me.Panel93.Location = New System.Drawing.Point(0, 0)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(73, 14)
        Me.Panel93.TabIndex = 100
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 14)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "F1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(7, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 14)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Out"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'PictureBoxGainOut
        '
        Me.PictureBoxGainOut.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxGainOut.Location = New System.Drawing.Point(7, 40)
        Me.PictureBoxGainOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBoxGainOut.Name = "PictureBoxGainOut"
        Me.PictureBoxGainOut.Size = New System.Drawing.Size(58, 285)
        Me.PictureBoxGainOut.TabIndex = 4
        Me.PictureBoxGainOut.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(10, 340)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.Text = "0.0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(7, 372)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 30)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "MUTE"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(49, 340)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 21)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "dB"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(85, 26)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(33, 58)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(17, 25)
        Me.Button2.TabIndex = 31
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(7, 40)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(7, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 14)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Out2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(10, 340)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = "0.0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(7, 372)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
    End Sub


End Class
