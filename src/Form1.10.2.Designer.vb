Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button139.BackgroundImage = CType(resources.GetObject("Button139.BackgroundImage"), System.Drawing.Image)
        Me.Button139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button139.FlatAppearance.BorderSize = 0
        Me.Button139.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button139.ForeColor = System.Drawing.Color.Black
        Me.Button139.Location = New System.Drawing.Point(106, 152)
        Me.Button139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(113, 23)
        Me.Button139.TabIndex = 21
        Me.Button139.Text = "复位所有均衡"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label420)
        Me.GroupBox46.Controls.Add(Me.Button132)
        Me.GroupBox46.Controls.Add(Me.Button133)
        Me.GroupBox46.Controls.Add(Me.Button134)
        Me.GroupBox46.Controls.Add(Me.Button135)
        Me.GroupBox46.Controls.Add(Me.Label421)
        Me.GroupBox46.Controls.Add(Me.TextBox87)
        Me.GroupBox46.Location = New System.Drawing.Point(6, 463)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox46.Size = New System.Drawing.Size(107, 74)
        Me.GroupBox46.TabIndex = 54
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Visible = False
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label420.ForeColor = System.Drawing.Color.White
        Me.Label420.Location = New System.Drawing.Point(19, 0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(50, 16)
        Me.Label420.TabIndex = 28
        Me.Label420.Text = "延时"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.Transparent
        Me.Button132.BackgroundImage = CType(resources.GetObject("Button132.BackgroundImage"), System.Drawing.Image)
        Me.Button132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button132.FlatAppearance.BorderSize = 0
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button132.Location = New System.Drawing.Point(65, 49)
        Me.Button132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(18, 17)
        Me.Button132.TabIndex = 5
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Transparent
        Me.Button133.BackgroundImage = CType(resources.GetObject("Button133.BackgroundImage"), System.Drawing.Image)
        Me.Button133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button133.FlatAppearance.BorderSize = 0
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Location = New System.Drawing.Point(48, 49)
        Me.Button133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(18, 17)
        Me.Button133.TabIndex = 4
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.Transparent
        Me.Button134.BackgroundImage = CType(resources.GetObject("Button134.BackgroundImage"), System.Drawing.Image)
        Me.Button134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button134.FlatAppearance.BorderSize = 0
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button134.Location = New System.Drawing.Point(24, 49)
        Me.Button134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(18, 17)
        Me.Button134.TabIndex = 3
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Transparent
        Me.Button135.BackgroundImage = CType(resources.GetObject("Button135.BackgroundImage"), System.Drawing.Image)
        Me.Button135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button135.FlatAppearance.BorderSize = 0
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button135.Location = New System.Drawing.Point(7, 49)
        Me.Button135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(18, 17)
        Me.Button135.TabIndex = 2
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(86, 26)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(17, 12)
        Me.Label421.TabIndex = 1
        Me.Label421.Text = "ms"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(6, 22)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(76, 21)
        Me.TextBox87.TabIndex = 0
        Me.TextBox87.Text = "0.000"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox47.Controls.Add(Me.Button136)
        Me.GroupBox47.Controls.Add(Me.PictureBox23)
        Me.GroupBox47.Controls.Add(Me.TextBox88)
        Me.GroupBox47.Controls.Add(Me.Button137)
        Me.GroupBox47.Controls.Add(Me.Label422)
        Me.GroupBox47.Controls.Add(Me.Label423)
        Me.GroupBox47.Location = New System.Drawing.Point(872, 71)
        Me.GroupBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox47.Size = New System.Drawing.Size(84, 466)
        Me.GroupBox47.TabIndex = 53
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Visible = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Transparent
        Me.Button136.BackgroundImage = CType(resources.GetObject("Button136.BackgroundImage"), System.Drawing.Image)
        Me.Button136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button136.FlatAppearance.BorderSize = 0
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button136.Location = New System.Drawing.Point(40, 227)
        Me.Button136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(17, 25)
        Me.Button136.TabIndex = 31
        Me.Button136.UseVisualStyleBackColor = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox23.Location = New System.Drawing.Point(14, 204)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(58, 240)
        Me.PictureBox23.TabIndex = 4
        Me.PictureBox23.TabStop = False
        '
        'TextBox88
        '
        Me.TextBox88.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox88.Location = New System.Drawing.Point(17, 115)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox88.MaxLength = 5
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(40, 21)
        Me.TextBox88.TabIndex = 29
        Me.TextBox88.Text = "+0.0"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Maroon
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button137.ForeColor = System.Drawing.Color.White
        Me.Button137.Location = New System.Drawing.Point(14, 30)
        Me.Button137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(58, 30)
        Me.Button137.TabIndex = 28
        Me.Button137.Text = "MUTE"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label422.ForeColor = System.Drawing.Color.White
        Me.Label422.Location = New System.Drawing.Point(15, 0)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(56, 20)
        Me.Label422.TabIndex = 27
        Me.Label422.Text = "增益"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label423.Location = New System.Drawing.Point(56, 115)
        Me.Label423.Margin = New System.Windows.Forms.Padding(0)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(17, 21)
        Me.Label423.TabIndex = 32
        Me.Label423.Text = "dB"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Black
        Me.Label424.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label424.ForeColor = System.Drawing.Color.Red
        Me.Label424.Location = New System.Drawing.Point(869, 16)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(87, 23)
        Me.Label424.TabIndex = 52
        Me.Label424.Text = "CHA+CHB"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label424.Visible = False
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel51.Controls.Add(Me.Label448)
        Me.Panel51.Controls.Add(Me.Label449)
        Me.Panel51.Controls.Add(Me.Label450)
        Me.Panel51.Controls.Add(Me.Label451)
        Me.Panel51.Controls.Add(Me.Label452)
        Me.Panel51.Controls.Add(Me.Label453)
        Me.Panel51.Controls.Add(Me.Label454)
        Me.Panel51.Controls.Add(Me.Label455)
        Me.Panel51.Controls.Add(Me.Label456)
        Me.Panel51.Controls.Add(Me.Label457)
        Me.Panel51.Controls.Add(Me.Label458)
        Me.Panel51.Controls.Add(Me.Label459)
        Me.Panel51.Controls.Add(Me.Label460)
        Me.Panel51.Controls.Add(Me.Label461)
        Me.Panel51.Controls.Add(Me.Label462)
        Me.Panel51.Controls.Add(Me.Label463)
        Me.Panel51.Controls.Add(Me.Label464)
        Me.Panel51.Controls.Add(Me.PictureBox24)
        Me.Panel51.Location = New System.Drawing.Point(6, 6)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(847, 348)
        Me.Panel51.TabIndex = 47
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.Silver
        Me.Label448.Location = New System.Drawing.Point(774, 326)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(35, 12)
        Me.Label448.TabIndex = 31
        Me.Label448.Text = "20kHz"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Silver
        Me.Label449.Location = New System.Drawing.Point(707, 326)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(35, 12)
        Me.Label449.TabIndex = 30
        Me.Label449.Text = "10kHz"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label450.ForeColor = System.Drawing.Color.Silver
        Me.Label450.Location = New System.Drawing.Point(640, 326)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(29, 12)
        Me.Label450.TabIndex = 29
        Me.Label450.Text = "5kHz"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label451.ForeColor = System.Drawing.Color.Silver
        Me.Label451.Location = New System.Drawing.Point(555, 326)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(29, 12)
        Me.Label451.TabIndex = 28
        Me.Label451.Text = "2kHz"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label452.ForeColor = System.Drawing.Color.Silver
        Me.Label452.Location = New System.Drawing.Point(482, 326)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(29, 12)
        Me.Label452.TabIndex = 27
        Me.Label452.Text = "1kHz"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.Silver
        Me.Label453.Location = New System.Drawing.Point(412, 326)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(35, 12)
        Me.Label453.TabIndex = 26
        Me.Label453.Text = "500Hz"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.Silver
        Me.Label454.Location = New System.Drawing.Point(322, 326)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(35, 12)
        Me.Label454.TabIndex = 25
        Me.Label454.Text = "200Hz"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label455.ForeColor = System.Drawing.Color.Silver
        Me.Label455.Location = New System.Drawing.Point(251, 326)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(35, 12)
        Me.Label455.TabIndex = 24
        Me.Label455.Text = "100Hz"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Silver
        Me.Label456.Location = New System.Drawing.Point(185, 326)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(29, 12)
        Me.Label456.TabIndex = 23
        Me.Label456.Text = "50Hz"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Silver
        Me.Label457.Location = New System.Drawing.Point(98, 326)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(29, 12)
        Me.Label457.TabIndex = 22
        Me.Label457.Text = "20Hz"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label458.Location = New System.Drawing.Point(3, 314)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(35, 12)
        Me.Label458.TabIndex = 21
        Me.Label458.Text = "-18dB"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label459.Location = New System.Drawing.Point(3, 266)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(35, 12)
        Me.Label459.TabIndex = 20
        Me.Label459.Text = "-12dB"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label460.Location = New System.Drawing.Point(9, 213)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(29, 12)
        Me.Label460.TabIndex = 19
        Me.Label460.Text = "-6dB"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label461.Location = New System.Drawing.Point(15, 160)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(23, 12)
        Me.Label461.TabIndex = 18
        Me.Label461.Text = "0dB"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label462.Location = New System.Drawing.Point(9, 106)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(29, 12)
        Me.Label462.TabIndex = 17
        Me.Label462.Text = "+6dB"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label463.Location = New System.Drawing.Point(3, 55)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(35, 12)
        Me.Label463.TabIndex = 16
        Me.Label463.Text = "+12dB"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label464.Location = New System.Drawing.Point(3, 4)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(35, 12)
        Me.Label464.TabIndex = 15
        Me.Label464.Text = "+18dB"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox24.Location = New System.Drawing.Point(40, 8)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(793, 313)
        Me.PictureBox24.TabIndex = 13
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.WaitOnLoad = True
        '
        'TabPageOut3
        '
        Me.TabPageOut3.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageOut3.Controls.Add(Me.Button23)
        Me.TabPageOut3.Controls.Add(Me.GroupBox57)
        Me.TabPageOut3.Controls.Add(Me.HFEditText)
        Me.TabPageOut3.Controls.Add(Me.Button115)
        Me.TabPageOut3.Controls.Add(Me.GroupBox27)
        Me.TabPageOut3.Controls.Add(Me.GroupBox28)
        Me.TabPageOut3.Controls.Add(Me.GroupBox29)
        Me.TabPageOut3.Controls.Add(Me.GroupBox32)
        Me.TabPageOut3.Controls.Add(Me.HFLabel)
        Me.TabPageOut3.Controls.Add(Me.Panel42)
        Me.TabPageOut3.Controls.Add(Me.HFEditBt)
        Me.TabPageOut3.ForeColor = System.Drawing.Color.White
        Me.TabPageOut3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOut3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOut3.Name = "TabPageOut3"
        Me.TabPageOut3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOut3.Size = New System.Drawing.Size(976, 544)
        Me.TabPageOut3.TabIndex = 13
        Me.TabPageOut3.Text = "F1 EQ"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(774, 444)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(58, 30)
        Me.Button23.TabIndex = 106
        Me.Button23.Text = "Ø 180°"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label111)
        Me.GroupBox57.Controls.Add(Me.Label112)
        Me.GroupBox57.Controls.Add(Me.Label113)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown172)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown173)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown174)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown175)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown176)
        Me.GroupBox57.Controls.Add(Me.NumericUpDown177)
        Me.GroupBox57.ForeColor = System.Drawing.Color.White
        Me.GroupBox57.Location = New System.Drawing.Point(745, 357)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(200, 85)
        Me.GroupBox57.TabIndex = 52
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "All Pass  Hz          Q"
        Me.GroupBox57.Visible = False
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Olive
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(8, 58)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label111.Size = New System.Drawing.Size(25, 16)
        Me.Label111.TabIndex = 80
        Me.Label111.Text = "3"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Olive
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(8, 36)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label112.Size = New System.Drawing.Size(25, 16)
        Me.Label112.TabIndex = 79
        Me.Label112.Text = "2"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Olive
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(8, 16)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label113.Size = New System.Drawing.Size(25, 16)
        Me.Label113.TabIndex = 78
        Me.Label113.Text = "1"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown172
        '
        Me.NumericUpDown172.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown172.DecimalPlaces = 1
        Me.NumericUpDown172.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown172.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown172.Location = New System.Drawing.Point(118, 56)
        Me.NumericUpDown172.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown172.TabIndex = 77
        Me.NumericUpDown172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown172.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown173.DecimalPlaces = 1
        Me.NumericUpDown173.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown173.Location = New System.Drawing.Point(37, 56)
        Me.NumericUpDown173.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown173.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown173.TabIndex = 76
        Me.NumericUpDown173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown173.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown174.DecimalPlaces = 1
        Me.NumericUpDown174.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown174.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown174.Location = New System.Drawing.Point(118, 14)
        Me.NumericUpDown174.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown174.TabIndex = 73
        Me.NumericUpDown174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown174.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown175
        '
        Me.NumericUpDown175.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown175.DecimalPlaces = 1
        Me.NumericUpDown175.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown175.Location = New System.Drawing.Point(37, 14)
        Me.NumericUpDown175.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown175.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown175.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown175.TabIndex = 72
        Me.NumericUpDown175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown175.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        '
        'NumericUpDown176
        '
        Me.NumericUpDown176.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown176.DecimalPlaces = 1
        Me.NumericUpDown176.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown176.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown176.Location = New System.Drawing.Point(118, 35)
        Me.NumericUpDown176.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown176.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown176.TabIndex = 75
        Me.NumericUpDown176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown176.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown177
        '
        Me.NumericUpDown177.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown177.DecimalPlaces = 1
        Me.NumericUpDown177.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown177.Location = New System.Drawing.Point(37, 35)
        Me.NumericUpDown177.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown177.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown177.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown177.TabIndex = 74
        Me.NumericUpDown177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown177.Value = New Decimal(New Integer() {114, 0, 0, 0})
        '
        'HFEditText
        '
        Me.HFEditText.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.HFEditText.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.HFEditText.ForeColor = System.Drawing.Color.Red
        Me.HFEditText.Location = New System.Drawing.Point(872, 16)
        Me.HFEditText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HFEditText.Name = "HFEditText"
        Me.HFEditText.Size = New System.Drawing.Size(96, 26)
        Me.HFEditText.TabIndex = 105
        Me.HFEditText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HFEditText.Visible = False
        Me.HFEditText.WordWrap = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button115.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button115.ForeColor = System.Drawing.Color.White
        Me.Button115.Location = New System.Drawing.Point(774, 482)
        Me.Button115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(58, 30)
        Me.Button115.TabIndex = 28
        Me.Button115.Text = "MUTE"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.NumericUpDown101)
        Me.GroupBox27.Controls.Add(Me.Label79)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown102)
        Me.GroupBox27.Controls.Add(Me.Label241)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown103)
        Me.GroupBox27.Controls.Add(Me.Label242)
        Me.GroupBox27.Controls.Add(Me.Label243)
        Me.GroupBox27.Location = New System.Drawing.Point(744, 357)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox27.Size = New System.Drawing.Size(109, 180)
        Me.GroupBox27.TabIndex = 67
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Visible = False
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.DecimalPlaces = 1
        Me.NumericUpDown101.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown101.Location = New System.Drawing.Point(18, 146)
        Me.NumericUpDown101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown101.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown101.TabIndex = 67
        Me.NumericUpDown101.Tag = ""
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown101.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(22, 128)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(71, 12)
        Me.Label79.TabIndex = 66
        Me.Label79.Text = "释放时间(s)"
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.DecimalPlaces = 1
        Me.NumericUpDown102.Location = New System.Drawing.Point(18, 98)
        Me.NumericUpDown102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown102.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown102.TabIndex = 65
        Me.NumericUpDown102.Tag = ""
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown102.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(22, 80)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(77, 12)
        Me.Label241.TabIndex = 64
        Me.Label241.Text = "启动时间(ms)"
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Location = New System.Drawing.Point(18, 50)
        Me.NumericUpDown103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown103.Minimum = New Decimal(New Integer() {18, 0, 0, -2147483648})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown103.TabIndex = 63
        Me.NumericUpDown103.Tag = ""
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown103.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(22, 33)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(71, 12)
        Me.Label242.TabIndex = 62
        Me.Label242.Text = "门限值(dBu)"
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label243.ForeColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(16, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(77, 20)
        Me.Label243.TabIndex = 28
        Me.Label243.Text = "限幅器"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Panel106)
        Me.GroupBox28.Controls.Add(Me.Panel107)
        Me.GroupBox28.Controls.Add(Me.Panel108)
        Me.GroupBox28.Controls.Add(Me.Button104)
        Me.GroupBox28.Controls.Add(Me.Panel41)
        Me.GroupBox28.Controls.Add(Me.Button105)
        Me.GroupBox28.Location = New System.Drawing.Point(281, 357)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Size = New System.Drawing.Size(462, 180)
        Me.GroupBox28.TabIndex = 66
        Me.GroupBox28.TabStop = False
        '
        'Panel106
        '
        Me.Panel106.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel106.Controls.Add(Me.Label266)
        Me.Panel106.Location = New System.Drawing.Point(257, 0)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(75, 20)
        Me.Panel106.TabIndex = 111
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Location = New System.Drawing.Point(0, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(75, 20)
        Me.Label266.TabIndex = 27
        Me.Label266.Text = "增益(dB)"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel107
        '
        Me.Panel107.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel107.Controls.Add(Me.Label265)
        Me.Panel107.Location = New System.Drawing.Point(179, 0)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(75, 20)
        Me.Panel107.TabIndex = 110
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label265.ForeColor = System.Drawing.Color.White
        Me.Label265.Location = New System.Drawing.Point(0, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(75, 20)
        Me.Label265.TabIndex = 27
        Me.Label265.Text = "Q值"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel108
        '
        Me.Panel108.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel108.Controls.Add(Me.Label264)
        Me.Panel108.Location = New System.Drawing.Point(98, 0)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(78, 20)
        Me.Panel108.TabIndex = 109
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Location = New System.Drawing.Point(0, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(78, 20)
        Me.Label264.TabIndex = 27
        Me.Label264.Text = "中心频率(Hz)"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.ForeColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(241, 152)
        Me.Button104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(113, 23)
        Me.Button104.TabIndex = 22
        Me.Button104.Text = "全部均衡平直"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.AutoScroll = True
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.CheckBox11)
        Me.Panel41.Controls.Add(Me.CheckBox72)
        Me.Panel41.Controls.Add(Me.CheckBox73)
        Me.Panel41.Controls.Add(Me.CheckBox74)
        Me.Panel41.Controls.Add(Me.CheckBox75)
        Me.Panel41.Controls.Add(Me.CheckBox76)
        Me.Panel41.Controls.Add(Me.CheckBox77)
        Me.Panel41.Controls.Add(Me.CheckBox78)
        Me.Panel41.Controls.Add(Me.CheckBox79)
        Me.Panel41.Controls.Add(Me.CheckBox80)
        Me.Panel41.Controls.Add(Me.CheckBox81)
        Me.Panel41.Controls.Add(Me.CheckBox82)
        Me.Panel41.Controls.Add(Me.CheckBox83)
        Me.Panel41.Controls.Add(Me.CheckBox84)
        Me.Panel41.Controls.Add(Me.CheckBox85)
        Me.Panel41.Controls.Add(Me.CheckBox86)
        Me.Panel41.Controls.Add(Me.CheckBox87)
        Me.Panel41.Controls.Add(Me.CheckBox88)
        Me.Panel41.Controls.Add(Me.CheckBox89)
        Me.Panel41.Controls.Add(Me.CheckBox90)
        Me.Panel41.Controls.Add(Me.Label245)
        Me.Panel41.Controls.Add(Me.Label246)
        Me.Panel41.Controls.Add(Me.Label247)
        Me.Panel41.Controls.Add(Me.Label248)
        Me.Panel41.Controls.Add(Me.Label249)
        Me.Panel41.Controls.Add(Me.Label250)
        Me.Panel41.Controls.Add(Me.Label251)
        Me.Panel41.Controls.Add(Me.Label252)
        Me.Panel41.Controls.Add(Me.Label253)
        Me.Panel41.Controls.Add(Me.Label254)
        Me.Panel41.Controls.Add(Me.NumericUpDown104)
        Me.Panel41.Controls.Add(Me.NumericUpDown105)
        Me.Panel41.Controls.Add(Me.NumericUpDown106)
        Me.Panel41.Controls.Add(Me.NumericUpDown107)
        Me.Panel41.Controls.Add(Me.NumericUpDown108)
        Me.Panel41.Controls.Add(Me.NumericUpDown109)
        Me.Panel41.Controls.Add(Me.NumericUpDown110)
        Me.Panel41.Controls.Add(Me.NumericUpDown111)
        Me.Panel41.Controls.Add(Me.NumericUpDown112)
        Me.Panel41.Controls.Add(Me.NumericUpDown113)
        Me.Panel41.Controls.Add(Me.NumericUpDown114)
        Me.Panel41.Controls.Add(Me.NumericUpDown115)
        Me.Panel41.Controls.Add(Me.NumericUpDown116)
        Me.Panel41.Controls.Add(Me.NumericUpDown117)
        Me.Panel41.Controls.Add(Me.NumericUpDown118)
        Me.Panel41.Controls.Add(Me.NumericUpDown119)
        Me.Panel41.Controls.Add(Me.NumericUpDown120)
        Me.Panel41.Controls.Add(Me.NumericUpDown121)
        Me.Panel41.Controls.Add(Me.NumericUpDown122)
        Me.Panel41.Controls.Add(Me.NumericUpDown123)
        Me.Panel41.Controls.Add(Me.NumericUpDown124)
        Me.Panel41.Controls.Add(Me.NumericUpDown125)
        Me.Panel41.Controls.Add(Me.NumericUpDown126)
        Me.Panel41.Controls.Add(Me.NumericUpDown127)
        Me.Panel41.Controls.Add(Me.NumericUpDown128)
        Me.Panel41.Controls.Add(Me.NumericUpDown129)
        Me.Panel41.Controls.Add(Me.NumericUpDown130)
        Me.Panel41.Controls.Add(Me.NumericUpDown131)
        Me.Panel41.Controls.Add(Me.NumericUpDown132)
        Me.Panel41.Controls.Add(Me.NumericUpDown133)
        Me.Panel41.Location = New System.Drawing.Point(39, 29)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(387, 110)
        Me.Panel41.TabIndex = 20
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(305, 197)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox11.TabIndex = 108
        Me.CheckBox11.Text = "平直"
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox11.Visible = False
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(305, 177)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox72.TabIndex = 107
        Me.CheckBox72.Text = "平直"
        Me.CheckBox72.UseVisualStyleBackColor = True
        Me.CheckBox72.Visible = False
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(305, 156)
        Me.CheckBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox73.TabIndex = 106
        Me.CheckBox73.Text = "平直"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(305, 134)
        Me.CheckBox74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox74.TabIndex = 105
        Me.CheckBox74.Text = "平直"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(305, 114)
        Me.CheckBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox75.TabIndex = 104
        Me.CheckBox75.Text = "平直"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(305, 92)
        Me.CheckBox76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox76.TabIndex = 103
        Me.CheckBox76.Text = "平直"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(305, 71)
        Me.CheckBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox77.TabIndex = 102
        Me.CheckBox77.Text = "平直"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(305, 50)
        Me.CheckBox78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox78.TabIndex = 101
        Me.CheckBox78.Text = "平直"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(305, 28)
        Me.CheckBox79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox79.TabIndex = 100
        Me.CheckBox79.Text = "平直"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(305, 8)
        Me.CheckBox80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox80.TabIndex = 99
        Me.CheckBox80.Text = "平直"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 98
        Me.CheckBox81.UseVisualStyleBackColor = True
        Me.CheckBox81.Visible = False
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 97
        Me.CheckBox82.UseVisualStyleBackColor = True
        Me.CheckBox82.Visible = False
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Checked = True
        Me.CheckBox83.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox83.Location = New System.Drawing.Point(37, 156)
        Me.CheckBox83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox83.TabIndex = 96
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Checked = True
        Me.CheckBox84.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox84.Location = New System.Drawing.Point(37, 134)
        Me.CheckBox84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox84.TabIndex = 95
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Checked = True
        Me.CheckBox85.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox85.Location = New System.Drawing.Point(37, 114)
        Me.CheckBox85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox85.TabIndex = 94
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Checked = True
        Me.CheckBox86.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox86.Location = New System.Drawing.Point(37, 92)
        Me.CheckBox86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox86.TabIndex = 93
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Checked = True
        Me.CheckBox87.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox87.Location = New System.Drawing.Point(37, 71)
        Me.CheckBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox87.TabIndex = 92
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Checked = True
        Me.CheckBox88.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox88.Location = New System.Drawing.Point(37, 50)
        Me.CheckBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox88.TabIndex = 91
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Checked = True
        Me.CheckBox89.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox89.Location = New System.Drawing.Point(37, 28)
        Me.CheckBox89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox89.TabIndex = 90
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Checked = True
        Me.CheckBox90.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox90.Location = New System.Drawing.Point(37, 8)
        Me.CheckBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox90.TabIndex = 89
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Yellow
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label245.Location = New System.Drawing.Point(9, 194)
        Me.Label245.Margin = New System.Windows.Forms.Padding(0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(25, 16)
        Me.Label245.TabIndex = 78
        Me.Label245.Text = "10"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label245.Visible = False
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.Yellow
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.Location = New System.Drawing.Point(9, 175)
        Me.Label246.Margin = New System.Windows.Forms.Padding(0)
        Me.Label246.Name = "Label246"
        Me.Label246.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label246.Size = New System.Drawing.Size(25, 16)
        Me.Label246.TabIndex = 77
        Me.Label246.Text = "9"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label246.Visible = False
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.Olive
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.Location = New System.Drawing.Point(9, 154)
        Me.Label247.Margin = New System.Windows.Forms.Padding(0)
        Me.Label247.Name = "Label247"
        Me.Label247.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label247.Size = New System.Drawing.Size(25, 16)
        Me.Label247.TabIndex = 76
        Me.Label247.Text = "8"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.Olive
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label248.Location = New System.Drawing.Point(9, 133)
        Me.Label248.Margin = New System.Windows.Forms.Padding(0)
        Me.Label248.Name = "Label248"
        Me.Label248.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label248.Size = New System.Drawing.Size(25, 16)
        Me.Label248.TabIndex = 75
        Me.Label248.Text = "7"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.Olive
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label249.Location = New System.Drawing.Point(9, 112)
        Me.Label249.Margin = New System.Windows.Forms.Padding(0)
        Me.Label249.Name = "Label249"
        Me.Label249.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label249.Size = New System.Drawing.Size(25, 16)
        Me.Label249.TabIndex = 74
        Me.Label249.Text = "6"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.Olive
        Me.Label250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label250.Location = New System.Drawing.Point(9, 90)
        Me.Label250.Margin = New System.Windows.Forms.Padding(0)
        Me.Label250.Name = "Label250"
        Me.Label250.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label250.Size = New System.Drawing.Size(25, 16)
        Me.Label250.TabIndex = 73
        Me.Label250.Text = "5"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Olive
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Location = New System.Drawing.Point(9, 69)
        Me.Label251.Margin = New System.Windows.Forms.Padding(0)
        Me.Label251.Name = "Label251"
        Me.Label251.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label251.Size = New System.Drawing.Size(25, 16)
        Me.Label251.TabIndex = 72
        Me.Label251.Text = "4"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Olive
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Location = New System.Drawing.Point(9, 48)
        Me.Label252.Margin = New System.Windows.Forms.Padding(0)
        Me.Label252.Name = "Label252"
        Me.Label252.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label252.Size = New System.Drawing.Size(25, 16)
        Me.Label252.TabIndex = 71
        Me.Label252.Text = "3"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Olive
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label253.Location = New System.Drawing.Point(9, 26)
        Me.Label253.Margin = New System.Windows.Forms.Padding(0)
        Me.Label253.Name = "Label253"
        Me.Label253.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label253.Size = New System.Drawing.Size(25, 16)
        Me.Label253.TabIndex = 70
        Me.Label253.Text = "2"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Olive
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label254.Location = New System.Drawing.Point(9, 6)
        Me.Label254.Margin = New System.Windows.Forms.Padding(0)
        Me.Label254.Name = "Label254"
        Me.Label254.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label254.Size = New System.Drawing.Size(25, 16)
        Me.Label254.TabIndex = 69
        Me.Label254.Text = "1"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.DecimalPlaces = 1
        Me.NumericUpDown104.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown104.Location = New System.Drawing.Point(217, 193)
        Me.NumericUpDown104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown104.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown104.TabIndex = 66
        Me.NumericUpDown104.Tag = ""
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown104.Visible = False
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.DecimalPlaces = 1
        Me.NumericUpDown105.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown105.Location = New System.Drawing.Point(139, 193)
    End Sub

End Class
