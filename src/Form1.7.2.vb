Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button4.Size = New System.Drawing.Size(58, 30)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "MUTE"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        Me.Label8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(7, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 14)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "F2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(49, 340)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 21)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "dB"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Button17)
        Me.GroupBox11.Controls.Add(Me.PictureBox5)
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.Button18)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Location = New System.Drawing.Point(164, 26)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox11.TabIndex = 31
        Me.GroupBox11.TabStop = False
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(33, 58)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(17, 25)
        Me.Button17.TabIndex = 31
        Me.Button17.UseVisualStyleBackColor = False
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(7, 40)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(7, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 14)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Out3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Visible = False
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(10, 340)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox10.MaxLength = 5
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox10.TabIndex = 29
        Me.TextBox10.Text = "0.0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(7, 372)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 30)
        Me.Button18.TabIndex = 28
        Me.Button18.Text = "MUTE"
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        Me.Label11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(7, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 14)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "SUB"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(49, 340)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 21)
        Me.Label52.TabIndex = 32
        Me.Label52.Text = "dB"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutVolMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.OutVolMax.ForeColor = System.Drawing.Color.White
        Me.OutVolMax.Location = New System.Drawing.Point(408, 134)
        Me.OutVolMax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.OutVolMax.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.OutVolMax.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.OutVolMax.Name = "OutVolMax"
        Me.OutVolMax.Size = New System.Drawing.Size(46, 21)
        Me.OutVolMax.TabIndex = 88
        Me.OutVolMax.Visible = False
        Me.GroupBox52.Controls.Add(Me.GroupBox9)
        Me.GroupBox52.Controls.Add(Me.TabPageVmeterGroupBoxInput)
        Me.GroupBox52.Controls.Add(Me.InputVolMaxButton)
        Me.GroupBox52.Controls.Add(Me.InputVolMax)
        Me.GroupBox52.Controls.Add(Me.Label374)
        Me.GroupBox52.Controls.Add(Me.GroupBox10)
        Me.GroupBox52.ForeColor = System.Drawing.Color.White
        Me.GroupBox52.Location = New System.Drawing.Point(66, 34)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Size = New System.Drawing.Size(249, 482)
        Me.GroupBox52.TabIndex = 97
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "信号输入增益调节"
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Panel92)
        Me.GroupBox9.Controls.Add(Me.Button12)
        Me.GroupBox9.Controls.Add(Me.TextBox8)
        Me.GroupBox9.Controls.Add(Me.PictureBox2)
        Me.GroupBox9.Controls.Add(Me.Button13)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox9.TabIndex = 27
        Me.GroupBox9.TabStop = False
        Me.Panel92.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel92.Controls.Add(Me.Label48)
        Me.Panel92.Location = New System.Drawing.Point(0, 0)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(73, 14)
        Me.Panel92.TabIndex = 100
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(73, 14)
        Me.Label48.TabIndex = 27
        Me.Label48.Text = "CHA/CHB"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(33, 58)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(17, 25)
        Me.Button12.TabIndex = 31
        Me.Button12.UseVisualStyleBackColor = False
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox8.Location = New System.Drawing.Point(10, 340)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.MaxLength = 5
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox8.TabIndex = 29
        Me.TextBox8.Text = "0.0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(7, 40)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.Button13.BackColor = System.Drawing.Color.Maroon
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(7, 372)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(58, 30)
        Me.Button13.TabIndex = 28
        Me.Button13.Text = "MUTE"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.Visible = False
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(49, 340)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 21)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "dB"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label407)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label408)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label409)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label410)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label411)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label412)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label413)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label414)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label415)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label416)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label417)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label418)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label419)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label465)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label466)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label467)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label468)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label390)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label391)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label392)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label393)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label394)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label395)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label396)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label397)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label398)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label399)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label400)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label401)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label402)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label403)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label404)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label405)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label406)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label511)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label510)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label509)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label508)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label507)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label388)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label389)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label386)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label387)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label384)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label385)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label382)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label383)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label380)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label381)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label379)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label378)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.PictureBox21)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label371)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.PictureBox8)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.PictureBox7)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label23)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label22)
        Me.TabPageVmeterGroupBoxInput.Location = New System.Drawing.Point(81, 153)
        Me.TabPageVmeterGroupBoxInput.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Name = "TabPageVmeterGroupBoxInput"
        Me.TabPageVmeterGroupBoxInput.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Size = New System.Drawing.Size(161, 192)
        Me.TabPageVmeterGroupBoxInput.TabIndex = 30
        Me.TabPageVmeterGroupBoxInput.TabStop = False
        Me.Label407.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label407.Location = New System.Drawing.Point(185, 156)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(28, 8)
        Me.Label407.TabIndex = 108
        Me.Label407.Visible = False
        Me.Label408.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label408.Location = New System.Drawing.Point(185, 131)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(28, 8)
        Me.Label408.TabIndex = 107
        Me.Label408.Visible = False
        Me.Label409.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label409.Location = New System.Drawing.Point(185, 106)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(28, 8)
        Me.Label409.TabIndex = 106
        Me.Label409.Visible = False
        Me.Label410.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label410.Location = New System.Drawing.Point(185, 81)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(28, 8)
        Me.Label410.TabIndex = 105
        Me.Label410.Visible = False
        Me.Label411.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label411.Location = New System.Drawing.Point(185, 56)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(28, 8)
        Me.Label411.TabIndex = 104
        Me.Label411.Visible = False
        Me.Label412.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label412.Location = New System.Drawing.Point(185, 168)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(28, 8)
        Me.Label412.TabIndex = 103
        Me.Label412.Visible = False
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label413.Location = New System.Drawing.Point(160, 163)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(28, 17)
        Me.Label413.TabIndex = 102
        Me.Label413.Text = "SIG"
        Me.Label413.Visible = False
        Me.Label414.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label414.Location = New System.Drawing.Point(185, 143)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(28, 8)
        Me.Label414.TabIndex = 101
        Me.Label414.Visible = False
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label415.Location = New System.Drawing.Point(145, 138)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(43, 17)
        Me.Label415.TabIndex = 100
        Me.Label415.Text = "-24dB"
        Me.Label415.Visible = False
        Me.Label416.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label416.Location = New System.Drawing.Point(185, 118)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(28, 8)
        Me.Label416.TabIndex = 99
        Me.Label416.Visible = False
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label417.Location = New System.Drawing.Point(145, 113)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(43, 17)
        Me.Label417.TabIndex = 98
        Me.Label417.Text = "-12dB"
        Me.Label417.Visible = False
        Me.Label418.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label418.Location = New System.Drawing.Point(185, 93)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(28, 8)
        Me.Label418.TabIndex = 97
        Me.Label418.Visible = False
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label419.Location = New System.Drawing.Point(152, 88)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(36, 17)
        Me.Label419.TabIndex = 96
        Me.Label419.Text = "-6dB"
        Me.Label419.Visible = False
        Me.Label465.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label465.Location = New System.Drawing.Point(185, 68)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(28, 8)
        Me.Label465.TabIndex = 95
        Me.Label465.Visible = False
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label466.Location = New System.Drawing.Point(152, 62)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(36, 17)
        Me.Label466.TabIndex = 94
        Me.Label466.Text = "-3dB"
        Me.Label466.Visible = False
        Me.Label467.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label467.Location = New System.Drawing.Point(185, 43)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(28, 8)
        Me.Label467.TabIndex = 93
        Me.Label467.Visible = False
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label468.Location = New System.Drawing.Point(153, 38)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(35, 17)
        Me.Label468.TabIndex = 92
        Me.Label468.Text = "CLIP"
        Me.Label468.Visible = False
        Me.Label390.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label390.Location = New System.Drawing.Point(116, 156)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(28, 8)
        Me.Label390.TabIndex = 91
        Me.Label391.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label391.Location = New System.Drawing.Point(116, 131)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(28, 8)
        Me.Label391.TabIndex = 90
        Me.Label392.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label392.Location = New System.Drawing.Point(116, 106)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(28, 8)
        Me.Label392.TabIndex = 89
        Me.Label393.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label393.Location = New System.Drawing.Point(116, 81)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(28, 8)
        Me.Label393.TabIndex = 88
        Me.Label394.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label394.Location = New System.Drawing.Point(116, 56)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(28, 8)
        Me.Label394.TabIndex = 87
        Me.Label395.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label395.Location = New System.Drawing.Point(116, 168)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(28, 8)
        Me.Label395.TabIndex = 86
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label396.Location = New System.Drawing.Point(91, 163)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(28, 17)
        Me.Label396.TabIndex = 85
        Me.Label396.Text = "SIG"
        Me.Label397.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label397.Location = New System.Drawing.Point(116, 143)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(28, 8)
        Me.Label397.TabIndex = 84
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label398.Location = New System.Drawing.Point(76, 138)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(43, 17)
        Me.Label398.TabIndex = 83
        Me.Label398.Text = "-24dB"
        Me.Label399.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label399.Location = New System.Drawing.Point(116, 118)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(28, 8)
        Me.Label399.TabIndex = 82
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label400.Location = New System.Drawing.Point(76, 113)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(43, 17)
        Me.Label400.TabIndex = 81
        Me.Label400.Text = "-12dB"
        Me.Label401.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label401.Location = New System.Drawing.Point(116, 93)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(28, 8)
        Me.Label401.TabIndex = 80
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label402.Location = New System.Drawing.Point(83, 88)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(36, 17)
        Me.Label402.TabIndex = 79
        Me.Label402.Text = "-6dB"
        Me.Label403.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label403.Location = New System.Drawing.Point(116, 68)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(28, 8)
        Me.Label403.TabIndex = 78
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label404.Location = New System.Drawing.Point(83, 62)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(36, 17)
        Me.Label404.TabIndex = 77
        Me.Label404.Text = "-3dB"
        Me.Label405.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label405.Location = New System.Drawing.Point(116, 43)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(28, 8)
        Me.Label405.TabIndex = 76
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label406.Location = New System.Drawing.Point(84, 38)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(35, 17)
        Me.Label406.TabIndex = 75
        Me.Label406.Text = "CLIP"
        Me.Label511.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label511.Location = New System.Drawing.Point(47, 156)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(28, 8)
        Me.Label511.TabIndex = 74
        Me.Label510.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label510.Location = New System.Drawing.Point(47, 131)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(28, 8)
        Me.Label510.TabIndex = 73
        Me.Label509.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label509.Location = New System.Drawing.Point(47, 106)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(28, 8)
        Me.Label509.TabIndex = 72
        Me.Label508.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label508.Location = New System.Drawing.Point(47, 81)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(28, 8)
        Me.Label508.TabIndex = 71
        Me.Label507.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label507.Location = New System.Drawing.Point(47, 56)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(28, 8)
        Me.Label507.TabIndex = 70
        Me.Label388.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label388.Location = New System.Drawing.Point(47, 168)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(28, 8)
        Me.Label388.TabIndex = 45
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label389.Location = New System.Drawing.Point(22, 163)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(28, 17)
        Me.Label389.TabIndex = 44
        Me.Label389.Text = "SIG"
        Me.Label386.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label386.Location = New System.Drawing.Point(47, 143)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(28, 8)
        Me.Label386.TabIndex = 43
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label387.Location = New System.Drawing.Point(7, 138)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(43, 17)
        Me.Label387.TabIndex = 42
        Me.Label387.Text = "-24dB"
        Me.Label384.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label384.Location = New System.Drawing.Point(47, 118)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(28, 8)
        Me.Label384.TabIndex = 41
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label385.Location = New System.Drawing.Point(7, 113)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(43, 17)
        Me.Label385.TabIndex = 40
        Me.Label385.Text = "-12dB"
        Me.Label382.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label382.Location = New System.Drawing.Point(47, 93)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(28, 8)
        Me.Label382.TabIndex = 39
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label383.Location = New System.Drawing.Point(14, 88)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(36, 17)
        Me.Label383.TabIndex = 38
        Me.Label383.Text = "-6dB"
        Me.Label380.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label380.Location = New System.Drawing.Point(47, 68)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(28, 8)
        Me.Label380.TabIndex = 37
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label381.Location = New System.Drawing.Point(14, 62)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(36, 17)
        Me.Label381.TabIndex = 36
        Me.Label381.Text = "-3dB"
        Me.Label379.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label379.Location = New System.Drawing.Point(47, 43)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(28, 8)
        Me.Label379.TabIndex = 35
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label378.Location = New System.Drawing.Point(15, 38)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(35, 17)
        Me.Label378.TabIndex = 34
        Me.Label378.Text = "CLIP"
        Me.PictureBox21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox21.Location = New System.Drawing.Point(150, 38)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox21.TabIndex = 33
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        Me.Label371.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label371.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.White
        Me.Label371.Location = New System.Drawing.Point(157, 0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(58, 14)
        Me.Label371.TabIndex = 32
        Me.Label371.Text = "CHA+B"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label371.Visible = False
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox8.Location = New System.Drawing.Point(81, 38)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox8.TabIndex = 31
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox7.Location = New System.Drawing.Point(12, 38)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(68, 144)
        Me.PictureBox7.TabIndex = 30
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        Me.Label23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(88, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 14)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "CHB"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(19, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 14)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "CHA"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputVolMaxButton.BackgroundImage = CType(resources.GetObject("InputVolMaxButton.BackgroundImage"), System.Drawing.Image)
        Me.InputVolMaxButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.InputVolMaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InputVolMaxButton.FlatAppearance.BorderSize = 0
        Me.InputVolMaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputVolMaxButton.ForeColor = System.Drawing.Color.Black
        Me.InputVolMaxButton.Location = New System.Drawing.Point(85, 98)
        Me.InputVolMaxButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMaxButton.Name = "InputVolMaxButton"
        Me.InputVolMaxButton.Size = New System.Drawing.Size(41, 23)
        Me.InputVolMaxButton.TabIndex = 94
        Me.InputVolMaxButton.Text = "关"
        Me.InputVolMaxButton.UseVisualStyleBackColor = False
        Me.InputVolMaxButton.Visible = False
        Me.InputVolMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.InputVolMax.ForeColor = System.Drawing.Color.White
        Me.InputVolMax.Location = New System.Drawing.Point(128, 99)
        Me.InputVolMax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMax.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.InputVolMax.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.InputVolMax.Name = "InputVolMax"
        Me.InputVolMax.Size = New System.Drawing.Size(46, 21)
        Me.InputVolMax.TabIndex = 85
        Me.InputVolMax.Visible = False
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(125, 81)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(53, 12)
        Me.Label374.TabIndex = 87
        Me.Label374.Text = "最大音量"
        Me.Label374.Visible = False
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox10.Controls.Add(Me.Panel5)
        Me.GroupBox10.Controls.Add(Me.TextBox9)
        Me.GroupBox10.Controls.Add(Me.Button15)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Location = New System.Drawing.Point(85, 20)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(73, 438)
        Me.GroupBox10.TabIndex = 28
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel5.Controls.Add(Me.Button14)
        Me.Panel5.Controls.Add(Me.PictureBox3)
        Me.Panel5.Location = New System.Drawing.Point(7, 78)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(58, 256)
        Me.Panel5.TabIndex = 31
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(26, 30)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(17, 25)
        Me.Button14.TabIndex = 31
        Me.Button14.UseVisualStyleBackColor = False
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox3.Location = New System.Drawing.Point(0, 7)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(58, 240)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox9.Location = New System.Drawing.Point(10, 338)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.MaxLength = 5
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox9.TabIndex = 29
        Me.TextBox9.Text = "+0.0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button15.BackColor = System.Drawing.Color.LimeGreen
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(7, 370)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(58, 30)
        Me.Button15.TabIndex = 28
        Me.Button15.Text = "MUTE"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Label50.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(7, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 14)
        Me.Label50.TabIndex = 27
        Me.Label50.Text = "ChB"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label51.Location = New System.Drawing.Point(49, 338)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 21)
        Me.Label51.TabIndex = 32
        Me.Label51.Text = "dB"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(404, 115)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(53, 12)
        Me.Label375.TabIndex = 90
        Me.Label375.Text = "最大音量"
        Me.Label375.Visible = False
        Me.OutVolMaxButton.BackgroundImage = CType(resources.GetObject("OutVolMaxButton.BackgroundImage"), System.Drawing.Image)
        Me.OutVolMaxButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.OutVolMaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutVolMaxButton.FlatAppearance.BorderSize = 0
        Me.OutVolMaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutVolMaxButton.ForeColor = System.Drawing.Color.Black
        Me.OutVolMaxButton.Location = New System.Drawing.Point(365, 133)
        Me.OutVolMaxButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.OutVolMaxButton.Name = "OutVolMaxButton"
        Me.OutVolMaxButton.Size = New System.Drawing.Size(41, 23)
        Me.OutVolMaxButton.TabIndex = 96
        Me.OutVolMaxButton.Text = "关"
        Me.OutVolMaxButton.UseVisualStyleBackColor = False
        Me.OutVolMaxButton.Visible = False
        Me.TabPageDelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageDelay.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPageDelay.Controls.Add(Me.Panel79)
        Me.TabPageDelay.Controls.Add(Me.Panel78)
        Me.TabPageDelay.Controls.Add(Me.Panel77)
        Me.TabPageDelay.Controls.Add(Me.Panel71)
        Me.TabPageDelay.Controls.Add(Me.Panel70)
        Me.TabPageDelay.Controls.Add(Me.GroupBox31)
        Me.TabPageDelay.Controls.Add(Me.GroupBox25)
        Me.TabPageDelay.Controls.Add(Me.GroupBox4)
        Me.TabPageDelay.Controls.Add(Me.GroupBox14)
        Me.TabPageDelay.Controls.Add(Me.GroupBox6)
        Me.TabPageDelay.Controls.Add(Me.Panel39)
        Me.TabPageDelay.Controls.Add(Me.Label88)
        Me.TabPageDelay.Controls.Add(Me.GroupBox15)
        Me.TabPageDelay.Controls.Add(Me.GroupBox5)
        Me.TabPageDelay.Controls.Add(Me.Panel32)
        Me.TabPageDelay.Controls.Add(Me.Panel16)
        Me.TabPageDelay.Controls.Add(Me.Label85)
        Me.TabPageDelay.Controls.Add(Me.Panel13)
        Me.TabPageDelay.Controls.Add(Me.Label19)
        Me.TabPageDelay.Controls.Add(Me.Label14)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChabP)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChbP)
        Me.TabPageDelay.Controls.Add(Me.TabPageDelayGroupBoxInputB)
        Me.TabPageDelay.Controls.Add(Me.GroupBox40)
        Me.TabPageDelay.Controls.Add(Me.TabPageDelayGroupBoxInputA)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChaP)
        Me.TabPageDelay.Controls.Add(Me.Panel12)
        Me.TabPageDelay.Controls.Add(Me.Panel57)
        Me.TabPageDelay.Controls.Add(Me.Panel72)
        Me.TabPageDelay.Controls.Add(Me.Panel73)
        Me.TabPageDelay.Controls.Add(Me.Panel85)
        Me.TabPageDelay.Controls.Add(Me.Panel86)
        Me.TabPageDelay.Controls.Add(Me.Panel87)
        Me.TabPageDelay.Controls.Add(Me.Panel88)
        Me.TabPageDelay.Controls.Add(Me.Panel74)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChbLine)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChaLine)
        Me.TabPageDelay.Controls.Add(Me.Panel82)
        Me.TabPageDelay.Controls.Add(Me.Panel83)
        Me.TabPageDelay.Controls.Add(Me.Panel84)
        Me.TabPageDelay.Controls.Add(Me.Panel76)
        Me.TabPageDelay.Controls.Add(Me.Panel80)
        Me.TabPageDelay.Controls.Add(Me.DelayInputChabLine)
        Me.TabPageDelay.Controls.Add(Me.Panel91)
        Me.TabPageDelay.Controls.Add(Me.Panel90)
        Me.TabPageDelay.Controls.Add(Me.Panel89)
        Me.TabPageDelay.Controls.Add(Me.Panel81)
        Me.TabPageDelay.Controls.Add(Me.TabPageDelayPanelInputToOut)
        Me.TabPageDelay.Controls.Add(Me.Panel14)
        Me.TabPageDelay.Controls.Add(Me.Panel15)
        Me.TabPageDelay.Controls.Add(Me.Panel35)
        Me.TabPageDelay.Controls.Add(Me.Panel40)
        Me.TabPageDelay.ForeColor = System.Drawing.Color.White
        Me.TabPageDelay.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDelay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelay.Name = "TabPageDelay"
        Me.TabPageDelay.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelay.Size = New System.Drawing.Size(976, 544)
        Me.TabPageDelay.TabIndex = 1
        Me.TabPageDelay.Text = "延时"
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel79.Controls.Add(Me.Label12)
        Me.Panel79.Location = New System.Drawing.Point(56, 289)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(58, 26)
        Me.Panel79.TabIndex = 150
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(2, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 14)
        Me.Label12.TabIndex = 145
        Me.Label12.Text = "CHB"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.BackgroundImage = My.Resources.Resources.CHA_CHB_HF_MF_LF_AUX
        Me.Panel78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel78.Controls.Add(Me.Label368)
        Me.Panel78.Location = New System.Drawing.Point(56, 128)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(58, 26)
        Me.Panel78.TabIndex = 149
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(2, 5)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(58, 14)
        Me.Label368.TabIndex = 145
        Me.Label368.Text = "CHA"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel77.BackColor = System.Drawing.Color.Transparent
        Me.Panel77.BackgroundImage = My.Resources.Resources.opa
        Me.Panel77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel77.Controls.Add(Me.Label21)
        Me.Panel77.Location = New System.Drawing.Point(282, 204)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(62, 62)
        Me.Panel77.TabIndex = 130
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(1, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 47)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "CHA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHB"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.BackgroundImage = My.Resources.Resources.opa
        Me.Panel71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel71.Location = New System.Drawing.Point(167, 283)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(62, 62)
        Me.Panel71.TabIndex = 135
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.BackgroundImage = My.Resources.Resources.opa
        Me.Panel70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel70.Location = New System.Drawing.Point(167, 124)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(62, 62)
        Me.Panel70.TabIndex = 139
        Me.GroupBox31.Controls.Add(Me.Button109)
        Me.GroupBox31.Controls.Add(Me.Button110)
        Me.GroupBox31.Controls.Add(Me.Button111)
        Me.GroupBox31.Controls.Add(Me.Button112)
        Me.GroupBox31.Controls.Add(Me.Label271)
        Me.GroupBox31.Controls.Add(Me.TextBox62)
        Me.GroupBox31.Controls.Add(Me.Label270)
        Me.GroupBox31.Location = New System.Drawing.Point(623, 118)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox31.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox31.TabIndex = 63
        Me.GroupBox31.TabStop = False
        Me.Button109.BackColor = System.Drawing.Color.Transparent
        Me.Button109.BackgroundImage = CType(resources.GetObject("Button109.BackgroundImage"), System.Drawing.Image)
        Me.Button109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button109.FlatAppearance.BorderSize = 0
        Me.Button109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button109.Location = New System.Drawing.Point(65, 39)
        Me.Button109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(18, 17)
        Me.Button109.TabIndex = 5
        Me.Button109.UseVisualStyleBackColor = False
        Me.Button110.BackColor = System.Drawing.Color.Transparent
        Me.Button110.BackgroundImage = CType(resources.GetObject("Button110.BackgroundImage"), System.Drawing.Image)
        Me.Button110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button110.FlatAppearance.BorderSize = 0
        Me.Button110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button110.Location = New System.Drawing.Point(48, 39)
        Me.Button110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(18, 17)
        Me.Button110.TabIndex = 4
        Me.Button110.UseVisualStyleBackColor = False
        Me.Button111.BackColor = System.Drawing.Color.Transparent
        Me.Button111.BackgroundImage = CType(resources.GetObject("Button111.BackgroundImage"), System.Drawing.Image)
        Me.Button111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button111.FlatAppearance.BorderSize = 0
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button111.Location = New System.Drawing.Point(24, 39)
        Me.Button111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(18, 17)
        Me.Button111.TabIndex = 3
        Me.Button111.UseVisualStyleBackColor = False
        Me.Button112.BackColor = System.Drawing.Color.Transparent
        Me.Button112.BackgroundImage = CType(resources.GetObject("Button112.BackgroundImage"), System.Drawing.Image)
        Me.Button112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button112.FlatAppearance.BorderSize = 0
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button112.Location = New System.Drawing.Point(7, 39)
        Me.Button112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(18, 17)
        Me.Button112.TabIndex = 2
        Me.Button112.UseVisualStyleBackColor = False
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(86, 16)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(41, 12)
        Me.Label271.TabIndex = 1
        Me.Label271.Text = "(毫秒)"
        Me.TextBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox62.ForeColor = System.Drawing.Color.White
        Me.TextBox62.Location = New System.Drawing.Point(6, 12)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(76, 21)
        Me.TextBox62.TabIndex = 0
        Me.TextBox62.Text = "0.00"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label270.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label270.ForeColor = System.Drawing.Color.White
        Me.Label270.Location = New System.Drawing.Point(19, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(50, 20)
        Me.Label270.TabIndex = 29
        Me.Label270.Text = "延时"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label270.Visible = False
        Me.GroupBox25.Controls.Add(Me.Button97)
        Me.GroupBox25.Controls.Add(Me.Button98)
        Me.GroupBox25.Controls.Add(Me.Button99)
        Me.GroupBox25.Controls.Add(Me.Button100)
        Me.GroupBox25.Controls.Add(Me.Label220)
        Me.GroupBox25.Controls.Add(Me.TextBox50)
        Me.GroupBox25.Controls.Add(Me.Label219)
        Me.GroupBox25.Location = New System.Drawing.Point(623, 175)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox25.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox25.TabIndex = 63
        Me.GroupBox25.TabStop = False
        Me.Button97.BackColor = System.Drawing.Color.Transparent
        Me.Button97.BackgroundImage = CType(resources.GetObject("Button97.BackgroundImage"), System.Drawing.Image)
        Me.Button97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.FlatAppearance.BorderSize = 0
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.Location = New System.Drawing.Point(65, 39)
        Me.Button97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(18, 17)
        Me.Button97.TabIndex = 5
        Me.Button97.UseVisualStyleBackColor = False
        Me.Button98.BackColor = System.Drawing.Color.Transparent
        Me.Button98.BackgroundImage = CType(resources.GetObject("Button98.BackgroundImage"), System.Drawing.Image)

    End Sub

End Class
