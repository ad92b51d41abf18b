Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器需要该方法,不要使用代码编辑器修改它。
    '可以使用 Windows 窗体设计器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button384.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button384.ForeColor = System.Drawing.Color.White
        Me.Button384.Location = New System.Drawing.Point(568, 498)
        Me.Button384.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button384.Name = "Button384"
        Me.Button384.Size = New System.Drawing.Size(41, 23)
        Me.Button384.TabIndex = 116
        Me.Button384.Text = "关"
        Me.Button384.UseVisualStyleBackColor = False
        Me.Button384.Visible = False
        '
        'InputVolMaxButton
        '
        Me.InputVolMaxButton.BackColor = System.Drawing.SystemColors.Highlight
        Me.InputVolMaxButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.InputVolMaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InputVolMaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputVolMaxButton.ForeColor = System.Drawing.Color.White
        Me.InputVolMaxButton.Location = New System.Drawing.Point(29, 498)
        Me.InputVolMaxButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMaxButton.Name = "InputVolMaxButton"
        Me.InputVolMaxButton.Size = New System.Drawing.Size(41, 23)
        Me.InputVolMaxButton.TabIndex = 104
        Me.InputVolMaxButton.Text = "关"
        Me.InputVolMaxButton.UseVisualStyleBackColor = False
        Me.InputVolMaxButton.Visible = False
        '
        'NumericUpDown333
        '
        Me.NumericUpDown333.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown333.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown333.Location = New System.Drawing.Point(578, 476)
        Me.NumericUpDown333.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown333.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown333.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown333.Name = "NumericUpDown333"
        Me.NumericUpDown333.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown333.TabIndex = 114
        Me.NumericUpDown333.Visible = False
        '
        'Button385
        '
        Me.Button385.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button385.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button385.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button385.ForeColor = System.Drawing.Color.White
        Me.Button385.Location = New System.Drawing.Point(298, 498)
        Me.Button385.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button385.Name = "Button385"
        Me.Button385.Size = New System.Drawing.Size(41, 23)
        Me.Button385.TabIndex = 113
        Me.Button385.Text = "关"
        Me.Button385.UseVisualStyleBackColor = False
        Me.Button385.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(106, 477)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(23, 12)
        Me.Label87.TabIndex = 106
        Me.Label87.Text = "Max"
        Me.Label87.Visible = False
        '
        'Label691
        '
        Me.Label691.AutoSize = True
        Me.Label691.ForeColor = System.Drawing.Color.White
        Me.Label691.Location = New System.Drawing.Point(555, 477)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(23, 12)
        Me.Label691.TabIndex = 115
        Me.Label691.Text = "Max"
        Me.Label691.Visible = False
        '
        'Button386
        '
        Me.Button386.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button386.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button386.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button386.ForeColor = System.Drawing.Color.White
        Me.Button386.Location = New System.Drawing.Point(478, 498)
        Me.Button386.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button386.Name = "Button386"
        Me.Button386.Size = New System.Drawing.Size(41, 23)
        Me.Button386.TabIndex = 113
        Me.Button386.Text = "关"
        Me.Button386.UseVisualStyleBackColor = False
        Me.Button386.Visible = False
        '
        'InputVolMax
        '
        Me.InputVolMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.InputVolMax.ForeColor = System.Drawing.Color.White
        Me.InputVolMax.Location = New System.Drawing.Point(39, 476)
        Me.InputVolMax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMax.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.InputVolMax.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.InputVolMax.Name = "InputVolMax"
        Me.InputVolMax.Size = New System.Drawing.Size(46, 21)
        Me.InputVolMax.TabIndex = 102
        Me.InputVolMax.Visible = False
        '
        'NumericUpDown335
        '
        Me.NumericUpDown335.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown335.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown335.Location = New System.Drawing.Point(488, 476)
        Me.NumericUpDown335.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown335.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown335.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown335.Name = "NumericUpDown335"
        Me.NumericUpDown335.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown335.TabIndex = 111
        Me.NumericUpDown335.Visible = False
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.ForeColor = System.Drawing.Color.White
        Me.Label694.Location = New System.Drawing.Point(465, 477)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(23, 12)
        Me.Label694.TabIndex = 112
        Me.Label694.Text = "Max"
        Me.Label694.Visible = False
        '
        'Button388
        '
        Me.Button388.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button388.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button388.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button388.ForeColor = System.Drawing.Color.White
        Me.Button388.Location = New System.Drawing.Point(388, 498)
        Me.Button388.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button388.Name = "Button388"
        Me.Button388.Size = New System.Drawing.Size(41, 23)
        Me.Button388.TabIndex = 110
        Me.Button388.Text = "关"
        Me.Button388.UseVisualStyleBackColor = False
        Me.Button388.Visible = False
        '
        'Panel87
        '
        Me.Panel87.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel87.Controls.Add(Me.Label697)
        Me.Panel87.Location = New System.Drawing.Point(15, 0)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(73, 14)
        Me.Panel87.TabIndex = 101
        '
        'Label697
        '
        Me.Label697.BackColor = System.Drawing.Color.Transparent
        Me.Label697.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label697.ForeColor = System.Drawing.Color.White
        Me.Label697.Location = New System.Drawing.Point(0, 0)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(73, 14)
        Me.Label697.TabIndex = 27
        Me.Label697.Text = "Input"
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.ForeColor = System.Drawing.Color.White
        Me.Label374.Location = New System.Drawing.Point(16, 477)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(23, 12)
        Me.Label374.TabIndex = 103
        Me.Label374.Text = "Max"
        Me.Label374.Visible = False
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox49.Controls.Add(Me.Button401)
        Me.GroupBox49.Controls.Add(Me.Panel92)
        Me.GroupBox49.Controls.Add(Me.Button402)
        Me.GroupBox49.Controls.Add(Me.PictureBox22)
        Me.GroupBox49.Controls.Add(Me.TextBox21)
        Me.GroupBox49.Controls.Add(Me.Button403)
        Me.GroupBox49.Controls.Add(Me.Label707)
        Me.GroupBox49.Location = New System.Drawing.Point(643, 25)
        Me.GroupBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox49.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox49.TabIndex = 40
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Visible = False
        '
        'Button401
        '
        Me.Button401.BackColor = System.Drawing.Color.Transparent
        Me.Button401.BackgroundImage = CType(resources.GetObject("Button401.BackgroundImage"),System.Drawing.Image)
        Me.Button401.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button401.FlatAppearance.BorderSize = 0
        Me.Button401.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button401.Location = New System.Drawing.Point(33, 49)
        Me.Button401.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button401.Name = "Button401"
        Me.Button401.Size = New System.Drawing.Size(17, 25)
        Me.Button401.TabIndex = 31
        Me.Button401.UseVisualStyleBackColor = False
        '
        'Panel92
        '
        Me.Panel92.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel92.Controls.Add(Me.Label706)
        Me.Panel92.Location = New System.Drawing.Point(0, 0)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(73, 18)
        Me.Panel92.TabIndex = 101
        '
        'Label706
        '
        Me.Label706.BackColor = System.Drawing.Color.Transparent
        Me.Label706.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.White
        Me.Label706.Location = New System.Drawing.Point(0, 0)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(73, 14)
        Me.Label706.TabIndex = 27
        Me.Label706.Text = "CH8"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button402
        '
        Me.Button402.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button402.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button402.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button402.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button402.ForeColor = System.Drawing.Color.White
        Me.Button402.Location = New System.Drawing.Point(7, 406)
        Me.Button402.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(58, 30)
        Me.Button402.TabIndex = 35
        Me.Button402.Text = "Ø 180°"
        Me.Button402.UseVisualStyleBackColor = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox22.TabIndex = 4
        Me.PictureBox22.TabStop = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox21.ForeColor = System.Drawing.Color.White
        Me.TextBox21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox21.Location = New System.Drawing.Point(10, 331)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox21.MaxLength = 5
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(40, 21)
        Me.TextBox21.TabIndex = 29
        Me.TextBox21.Text = "0.0"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button403
        '
        Me.Button403.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button403.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button403.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button403.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button403.ForeColor = System.Drawing.Color.White
        Me.Button403.Location = New System.Drawing.Point(7, 363)
        Me.Button403.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button403.Name = "Button403"
        Me.Button403.Size = New System.Drawing.Size(58, 30)
        Me.Button403.TabIndex = 28
        Me.Button403.Text = "MUTE"
        Me.Button403.UseVisualStyleBackColor = False
        '
        'Label707
        '
        Me.Label707.BackColor = System.Drawing.Color.Transparent
        Me.Label707.ForeColor = System.Drawing.Color.White
        Me.Label707.Location = New System.Drawing.Point(49, 336)
        Me.Label707.Margin = New System.Windows.Forms.Padding(0)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(17, 21)
        Me.Label707.TabIndex = 32
        Me.Label707.Text = "dB"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox51.Controls.Add(Me.Button407)
        Me.GroupBox51.Controls.Add(Me.Panel95)
        Me.GroupBox51.Controls.Add(Me.Button408)
        Me.GroupBox51.Controls.Add(Me.PictureBox24)
        Me.GroupBox51.Controls.Add(Me.TextBox23)
        Me.GroupBox51.Controls.Add(Me.Button409)
        Me.GroupBox51.Controls.Add(Me.Label711)
        Me.GroupBox51.Location = New System.Drawing.Point(463, 25)
        Me.GroupBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox51.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox51.TabIndex = 38
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Visible = False
        '
        'Button407
        '
        Me.Button407.BackColor = System.Drawing.Color.Transparent
        Me.Button407.BackgroundImage = CType(resources.GetObject("Button407.BackgroundImage"),System.Drawing.Image)
        Me.Button407.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button407.FlatAppearance.BorderSize = 0
        Me.Button407.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button407.Location = New System.Drawing.Point(33, 49)
        Me.Button407.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button407.Name = "Button407"
        Me.Button407.Size = New System.Drawing.Size(17, 25)
        Me.Button407.TabIndex = 31
        Me.Button407.UseVisualStyleBackColor = False
        '
        'Panel95
        '
        Me.Panel95.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel95.Controls.Add(Me.Label710)
        Me.Panel95.Location = New System.Drawing.Point(0, 0)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(73, 18)
        Me.Panel95.TabIndex = 101
        '
        'Label710
        '
        Me.Label710.BackColor = System.Drawing.Color.Transparent
        Me.Label710.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label710.ForeColor = System.Drawing.Color.White
        Me.Label710.Location = New System.Drawing.Point(0, 0)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(73, 14)
        Me.Label710.TabIndex = 27
        Me.Label710.Text = "CH6"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button408
        '
        Me.Button408.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button408.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button408.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button408.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button408.ForeColor = System.Drawing.Color.White
        Me.Button408.Location = New System.Drawing.Point(7, 406)
        Me.Button408.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button408.Name = "Button408"
        Me.Button408.Size = New System.Drawing.Size(58, 30)
        Me.Button408.TabIndex = 35
        Me.Button408.Text = "Ø 180°"
        Me.Button408.UseVisualStyleBackColor = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox24.TabIndex = 4
        Me.PictureBox24.TabStop = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox23.ForeColor = System.Drawing.Color.White
        Me.TextBox23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox23.Location = New System.Drawing.Point(10, 331)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox23.MaxLength = 5
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(40, 21)
        Me.TextBox23.TabIndex = 29
        Me.TextBox23.Text = "0.0"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button409
        '
        Me.Button409.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button409.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button409.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button409.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button409.ForeColor = System.Drawing.Color.White
        Me.Button409.Location = New System.Drawing.Point(7, 363)
        Me.Button409.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button409.Name = "Button409"
        Me.Button409.Size = New System.Drawing.Size(58, 30)
        Me.Button409.TabIndex = 28
        Me.Button409.Text = "MUTE"
        Me.Button409.UseVisualStyleBackColor = False
        '
        'Label711
        '
        Me.Label711.BackColor = System.Drawing.Color.Transparent
        Me.Label711.ForeColor = System.Drawing.Color.White
        Me.Label711.Location = New System.Drawing.Point(49, 331)
        Me.Label711.Margin = New System.Windows.Forms.Padding(0)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(17, 21)
        Me.Label711.TabIndex = 32
        Me.Label711.Text = "dB"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox52.Controls.Add(Me.Button410)
        Me.GroupBox52.Controls.Add(Me.Panel96)
        Me.GroupBox52.Controls.Add(Me.Button411)
        Me.GroupBox52.Controls.Add(Me.PictureBox25)
        Me.GroupBox52.Controls.Add(Me.TextBox24)
        Me.GroupBox52.Controls.Add(Me.Button412)
        Me.GroupBox52.Controls.Add(Me.Label713)
        Me.GroupBox52.Location = New System.Drawing.Point(553, 25)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox52.TabIndex = 39
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Visible = False
        '
        'Button410
        '
        Me.Button410.BackColor = System.Drawing.Color.Transparent
        Me.Button410.BackgroundImage = CType(resources.GetObject("Button410.BackgroundImage"),System.Drawing.Image)
        Me.Button410.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button410.FlatAppearance.BorderSize = 0
        Me.Button410.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button410.Location = New System.Drawing.Point(33, 49)
        Me.Button410.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button410.Name = "Button410"
        Me.Button410.Size = New System.Drawing.Size(17, 25)
        Me.Button410.TabIndex = 31
        Me.Button410.UseVisualStyleBackColor = False
        '
        'Panel96
        '
        Me.Panel96.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel96.Controls.Add(Me.Label712)
        Me.Panel96.Location = New System.Drawing.Point(0, 0)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(73, 18)
        Me.Panel96.TabIndex = 101
        '
        'Label712
        '
        Me.Label712.BackColor = System.Drawing.Color.Transparent
        Me.Label712.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label712.ForeColor = System.Drawing.Color.White
        Me.Label712.Location = New System.Drawing.Point(0, 0)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(73, 14)
        Me.Label712.TabIndex = 27
        Me.Label712.Text = "CH7"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button411
        '
        Me.Button411.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button411.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button411.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button411.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button411.ForeColor = System.Drawing.Color.White
        Me.Button411.Location = New System.Drawing.Point(7, 406)
        Me.Button411.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button411.Name = "Button411"
        Me.Button411.Size = New System.Drawing.Size(58, 30)
        Me.Button411.TabIndex = 35
        Me.Button411.Text = "Ø 180°"
        Me.Button411.UseVisualStyleBackColor = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox25.TabIndex = 4
        Me.PictureBox25.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox24.ForeColor = System.Drawing.Color.White
        Me.TextBox24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox24.Location = New System.Drawing.Point(10, 331)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox24.MaxLength = 5
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(40, 21)
        Me.TextBox24.TabIndex = 29
        Me.TextBox24.Text = "0.0"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button412
        '
        Me.Button412.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button412.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button412.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button412.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button412.ForeColor = System.Drawing.Color.White
        Me.Button412.Location = New System.Drawing.Point(7, 363)
        Me.Button412.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button412.Name = "Button412"
        Me.Button412.Size = New System.Drawing.Size(58, 30)
        Me.Button412.TabIndex = 28
        Me.Button412.Text = "MUTE"
        Me.Button412.UseVisualStyleBackColor = False
        '
        'Label713
        '
        Me.Label713.BackColor = System.Drawing.Color.Transparent
        Me.Label713.ForeColor = System.Drawing.Color.White
        Me.Label713.Location = New System.Drawing.Point(49, 331)
        Me.Label713.Margin = New System.Windows.Forms.Padding(0)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(17, 21)
        Me.Label713.TabIndex = 32
        Me.Label713.Text = "dB"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 25)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"),System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(33, 49)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(17, 25)
        Me.Button16.TabIndex = 31
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(73, 18)
        Me.Panel14.TabIndex = 101
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 14)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Digital"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(7, 406)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(58, 30)
        Me.Button17.TabIndex = 35
        Me.Button17.Text = "Ø 180°"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(10, 331)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox1.TabIndex = 29
        Me.TextBox1.Text = "0.0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(49, 331)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 21)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "dB"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(7, 363)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 30)
        Me.Button18.TabIndex = 28
        Me.Button18.Text = "MUTE"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Button19)
        Me.GroupBox12.Controls.Add(Me.Panel94)
        Me.GroupBox12.Controls.Add(Me.Button24)
        Me.GroupBox12.Controls.Add(Me.PictureBox6)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Button20)
        Me.GroupBox12.Location = New System.Drawing.Point(15, 25)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox12.TabIndex = 33
        Me.GroupBox12.TabStop = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"),System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(33, 69)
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
        Me.Panel94.Size = New System.Drawing.Size(73, 18)
        Me.Panel94.TabIndex = 101
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 14)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Analog"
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
        Me.Button24.Location = New System.Drawing.Point(7, 406)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(58, 30)
        Me.Button24.TabIndex = 35
        Me.Button24.Text = "Ø 180°"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(10, 331)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.MaxLength = 5
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox11.TabIndex = 29
        Me.TextBox11.Text = "0.0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(49, 331)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 21)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "dB"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(7, 363)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(58, 30)
        Me.Button20.TabIndex = 28
        Me.Button20.Text = "MUTE"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'GainVolMaxBtAll
        '
        Me.GainVolMaxBtAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.GainVolMaxBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GainVolMaxBtAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GainVolMaxBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainVolMaxBtAll.ForeColor = System.Drawing.Color.White
        Me.GainVolMaxBtAll.Location = New System.Drawing.Point(82, 513)
        Me.GainVolMaxBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainVolMaxBtAll.Name = "GainVolMaxBtAll"
        Me.GainVolMaxBtAll.Size = New System.Drawing.Size(41, 23)
        Me.GainVolMaxBtAll.TabIndex = 118
        Me.GainVolMaxBtAll.Text = "关"
        Me.GainVolMaxBtAll.UseVisualStyleBackColor = False
        Me.GainVolMaxBtAll.Visible = False
        '
        'GainVolMaxNumAll
        '
        Me.GainVolMaxNumAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GainVolMaxNumAll.ForeColor = System.Drawing.Color.White
        Me.GainVolMaxNumAll.Location = New System.Drawing.Point(92, 491)
        Me.GainVolMaxNumAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainVolMaxNumAll.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GainVolMaxNumAll.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.GainVolMaxNumAll.Name = "GainVolMaxNumAll"
        Me.GainVolMaxNumAll.Size = New System.Drawing.Size(46, 21)
        Me.GainVolMaxNumAll.TabIndex = 116
        Me.GainVolMaxNumAll.Visible = False
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.ForeColor = System.Drawing.Color.White
        Me.Label255.Location = New System.Drawing.Point(69, 492)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(23, 12)
        Me.Label255.TabIndex = 117
        Me.Label255.Text = "Max"
        Me.Label255.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.GainBtAll)
        Me.GroupBox14.Controls.Add(Me.Panel39)
        Me.GroupBox14.Controls.Add(Me.GainPictureBoxAll)
        Me.GroupBox14.Controls.Add(Me.GainTextAll)
        Me.GroupBox14.Controls.Add(Me.GainMuteBtAll)
        Me.GroupBox14.Controls.Add(Me.Label257)
        Me.GroupBox14.Location = New System.Drawing.Point(87, 40)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox14.TabIndex = 115
        Me.GroupBox14.TabStop = False
        '
        'GainBtAll
        '
        Me.GainBtAll.BackColor = System.Drawing.Color.Transparent
        Me.GainBtAll.BackgroundImage = CType(resources.GetObject("GainBtAll.BackgroundImage"),System.Drawing.Image)
        Me.GainBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GainBtAll.FlatAppearance.BorderSize = 0
        Me.GainBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainBtAll.Location = New System.Drawing.Point(33, 69)
        Me.GainBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainBtAll.Name = "GainBtAll"
        Me.GainBtAll.Size = New System.Drawing.Size(17, 25)
        Me.GainBtAll.TabIndex = 31
        Me.GainBtAll.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel39.Controls.Add(Me.Label256)
        Me.Panel39.Location = New System.Drawing.Point(0, 0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(73, 18)
        Me.Panel39.TabIndex = 101
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.White
        Me.Label256.Location = New System.Drawing.Point(0, 1)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(73, 14)
        Me.Label256.TabIndex = 27
        Me.Label256.Text = "Main"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainPictureBoxAll
        '
        Me.GainPictureBoxAll.BackColor = System.Drawing.Color.Transparent
        Me.GainPictureBoxAll.Location = New System.Drawing.Point(7, 64)
        Me.GainPictureBoxAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainPictureBoxAll.Name = "GainPictureBoxAll"
        Me.GainPictureBoxAll.Size = New System.Drawing.Size(58, 235)
        Me.GainPictureBoxAll.TabIndex = 4
        Me.GainPictureBoxAll.TabStop = False
        '
        'GainTextAll
        '
        Me.GainTextAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GainTextAll.ForeColor = System.Drawing.Color.White
        Me.GainTextAll.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GainTextAll.Location = New System.Drawing.Point(10, 331)
        Me.GainTextAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainTextAll.MaxLength = 5
        Me.GainTextAll.Name = "GainTextAll"
        Me.GainTextAll.Size = New System.Drawing.Size(40, 21)
        Me.GainTextAll.TabIndex = 29
        Me.GainTextAll.Text = "0.0"
        Me.GainTextAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GainMuteBtAll
        '
        Me.GainMuteBtAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.GainMuteBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GainMuteBtAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GainMuteBtAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.GainMuteBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainMuteBtAll.ForeColor = System.Drawing.Color.White
        Me.GainMuteBtAll.Location = New System.Drawing.Point(7, 363)
        Me.GainMuteBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainMuteBtAll.Name = "GainMuteBtAll"
        Me.GainMuteBtAll.Size = New System.Drawing.Size(58, 30)
        Me.GainMuteBtAll.TabIndex = 28
        Me.GainMuteBtAll.Text = "MUTE"
        Me.GainMuteBtAll.UseVisualStyleBackColor = False
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(49, 331)
        Me.Label257.Margin = New System.Windows.Forms.Padding(0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(17, 21)
        Me.Label257.TabIndex = 32
        Me.Label257.Text = "dB"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.Button276)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown261)
        Me.GroupBox13.Controls.Add(Me.Label89)
        Me.GroupBox13.Controls.Add(Me.Button277)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown262)
        Me.GroupBox13.Controls.Add(Me.Label596)
        Me.GroupBox13.Controls.Add(Me.GroupBox5)
        Me.GroupBox13.Controls.Add(Me.Label90)
        Me.GroupBox13.Controls.Add(Me.Button278)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown263)
        Me.GroupBox13.Controls.Add(Me.Button84)
        Me.GroupBox13.Controls.Add(Me.Label597)
        Me.GroupBox13.Controls.Add(Me.Button279)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown309)
        Me.GroupBox13.Controls.Add(Me.Label598)
        Me.GroupBox13.Controls.Add(Me.GroupBox11)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.GroupBox17)
        Me.GroupBox13.Controls.Add(Me.GroupBox18)
        Me.GroupBox13.Controls.Add(Me.Button89)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox13.Controls.Add(Me.Label95)
        Me.GroupBox13.Controls.Add(Me.Button88)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox13.Controls.Add(Me.Button85)
        Me.GroupBox13.Controls.Add(Me.Label94)
        Me.GroupBox13.Controls.Add(Me.Button87)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox13.Controls.Add(Me.Label91)
        Me.GroupBox13.Controls.Add(Me.Label93)
        Me.GroupBox13.Controls.Add(Me.Button86)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox13.Controls.Add(Me.Label92)
        Me.GroupBox13.Controls.Add(Me.Panel38)
        Me.GroupBox13.Controls.Add(Me.GroupBox10)
        Me.GroupBox13.Controls.Add(Me.GroupBox7)
        Me.GroupBox13.Controls.Add(Me.GroupBox6)
        Me.GroupBox13.Controls.Add(Me.GroupBox9)
        Me.GroupBox13.Controls.Add(Me.GroupBox8)
        Me.GroupBox13.Location = New System.Drawing.Point(584, 14)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(193, 494)
        Me.GroupBox13.TabIndex = 42
        Me.GroupBox13.TabStop = False
        '
        'Button276
        '
        Me.Button276.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button276.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button276.ForeColor = System.Drawing.Color.White
        Me.Button276.Location = New System.Drawing.Point(1018, 498)
        Me.Button276.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(41, 23)
        Me.Button276.TabIndex = 135
        Me.Button276.Text = "关"
        Me.Button276.UseVisualStyleBackColor = False
        Me.Button276.Visible = False
        '
        'NumericUpDown261
        '
        Me.NumericUpDown261.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown261.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown261.Location = New System.Drawing.Point(1028, 476)
        Me.NumericUpDown261.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown261.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown261.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown261.Name = "NumericUpDown261"
        Me.NumericUpDown261.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown261.TabIndex = 133
        Me.NumericUpDown261.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(1005, 477)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(23, 12)
        Me.Label89.TabIndex = 134
        Me.Label89.Text = "Max"
        Me.Label89.Visible = False
        '
        'Button277
        '
        Me.Button277.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button277.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button277.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button277.ForeColor = System.Drawing.Color.White
        Me.Button277.Location = New System.Drawing.Point(928, 498)
        Me.Button277.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button277.Name = "Button277"
        Me.Button277.Size = New System.Drawing.Size(41, 23)
        Me.Button277.TabIndex = 132
        Me.Button277.Text = "关"
        Me.Button277.UseVisualStyleBackColor = False
        Me.Button277.Visible = False
        '
        'NumericUpDown262
        '
        Me.NumericUpDown262.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown262.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown262.Location = New System.Drawing.Point(938, 476)
        Me.NumericUpDown262.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown262.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown262.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown262.Name = "NumericUpDown262"
        Me.NumericUpDown262.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown262.TabIndex = 130
        Me.NumericUpDown262.Visible = False
        '
        'Label596
        '
        Me.Label596.AutoSize = True
        Me.Label596.ForeColor = System.Drawing.Color.White
        Me.Label596.Location = New System.Drawing.Point(915, 477)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(23, 12)
        Me.Label596.TabIndex = 131
        Me.Label596.Text = "Max"
        Me.Label596.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Button21)
        Me.GroupBox5.Controls.Add(Me.Panel15)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.TextBox2)
        Me.GroupBox5.Controls.Add(Me.Button23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(341, 22)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"),System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(33, 69)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(17, 25)
        Me.Button21.TabIndex = 31
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Controls.Add(Me.Label21)
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(73, 18)
        Me.Panel15.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 14)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "CH3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(7, 406)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 30)
        Me.Button22.TabIndex = 35
        Me.Button22.Text = "Ø 180°"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(10, 331)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.Text = "0.0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(7, 363)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(58, 30)
        Me.Button23.TabIndex = 28
        Me.Button23.Text = "MUTE"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(49, 331)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 21)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "dB"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(342, 474)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(23, 12)
        Me.Label90.TabIndex = 109
        Me.Label90.Text = "Max"
        Me.Label90.Visible = False
        '
        'Button278
        '
        Me.Button278.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button278.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button278.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button278.ForeColor = System.Drawing.Color.White
        Me.Button278.Location = New System.Drawing.Point(838, 498)
        Me.Button278.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(41, 23)
        Me.Button278.TabIndex = 129
        Me.Button278.Text = "关"
        Me.Button278.UseVisualStyleBackColor = False
        Me.Button278.Visible = False
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown44.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown44.Location = New System.Drawing.Point(365, 473)
        Me.NumericUpDown44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown44.TabIndex = 108
        Me.NumericUpDown44.Visible = False
        '
        'NumericUpDown263
        '
        Me.NumericUpDown263.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown263.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown263.Location = New System.Drawing.Point(848, 476)
        Me.NumericUpDown263.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown263.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown263.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown263.Name = "NumericUpDown263"
        Me.NumericUpDown263.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown263.TabIndex = 127
        Me.NumericUpDown263.Visible = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(355, 495)
        Me.Button84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(41, 23)
        Me.Button84.TabIndex = 110
        Me.Button84.Text = "关"
        Me.Button84.UseVisualStyleBackColor = False
        Me.Button84.Visible = False
        '
        'Label597
        '
        Me.Label597.AutoSize = True
        Me.Label597.ForeColor = System.Drawing.Color.White
        Me.Label597.Location = New System.Drawing.Point(825, 477)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(23, 12)
        Me.Label597.TabIndex = 128
        Me.Label597.Text = "Max"
        Me.Label597.Visible = False
        '
        'Button279
        '
        Me.Button279.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button279.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button279.ForeColor = System.Drawing.Color.White
        Me.Button279.Location = New System.Drawing.Point(748, 498)
        Me.Button279.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button279.Name = "Button279"
        Me.Button279.Size = New System.Drawing.Size(41, 23)
        Me.Button279.TabIndex = 126
        Me.Button279.Text = "关"
        Me.Button279.UseVisualStyleBackColor = False
        Me.Button279.Visible = False
        '
        'NumericUpDown309
        '
        Me.NumericUpDown309.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown309.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown309.Location = New System.Drawing.Point(758, 476)
        Me.NumericUpDown309.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown309.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown309.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown309.Name = "NumericUpDown309"
        Me.NumericUpDown309.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown309.TabIndex = 124
        Me.NumericUpDown309.Visible = False
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.ForeColor = System.Drawing.Color.White
        Me.Label598.Location = New System.Drawing.Point(735, 477)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(23, 12)
        Me.Label598.TabIndex = 125
        Me.Label598.Text = "Max"
        Me.Label598.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Button280)
        Me.GroupBox11.Controls.Add(Me.Panel36)
        Me.GroupBox11.Controls.Add(Me.Button281)
        Me.GroupBox11.Controls.Add(Me.PictureBox9)
        Me.GroupBox11.Controls.Add(Me.TextBox8)
        Me.GroupBox11.Controls.Add(Me.Button282)
    End Sub

End Class
