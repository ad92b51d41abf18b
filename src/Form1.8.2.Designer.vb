Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label32.Location = New System.Drawing.Point(9, 213)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "-6dB"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(15, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 12)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "0dB"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(9, 106)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "+6dB"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(3, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 12)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "+12dB"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(3, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 12)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "+18dB"
        'TabPageInputAPictureBox
        Me.TabPageInputAPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TabPageInputAPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageInputAPictureBox.Location = New System.Drawing.Point(40, 8)
        Me.TabPageInputAPictureBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputAPictureBox.Name = "TabPageInputAPictureBox"
        Me.TabPageInputAPictureBox.Size = New System.Drawing.Size(793, 313)
        Me.TabPageInputAPictureBox.TabIndex = 13
        Me.TabPageInputAPictureBox.TabStop = False
        Me.TabPageInputAPictureBox.WaitOnLoad = True
        'TabPageInputB
        Me.TabPageInputB.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageInputB.Controls.Add(Me.GroupBox45)
        Me.TabPageInputB.Controls.Add(Me.TabPageInputBGroupBoxDelay)
        Me.TabPageInputB.Controls.Add(Me.GroupBox7)
        Me.TabPageInputB.Controls.Add(Me.Label96)
        Me.TabPageInputB.Controls.Add(Me.Panel24)
        Me.TabPageInputB.ForeColor = System.Drawing.Color.White
        Me.TabPageInputB.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInputB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputB.Name = "TabPageInputB"
        Me.TabPageInputB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputB.Size = New System.Drawing.Size(976, 544)
        Me.TabPageInputB.TabIndex = 8
        Me.TabPageInputB.Text = "InputChB EQ"
        'GroupBox45
        Me.GroupBox45.Controls.Add(Me.Panel100)
        Me.GroupBox45.Controls.Add(Me.InBBtBypass)
        Me.GroupBox45.Controls.Add(Me.Panel101)
        Me.GroupBox45.Controls.Add(Me.Panel19)
        Me.GroupBox45.Controls.Add(Me.Panel102)
        Me.GroupBox45.Controls.Add(Me.InBBtResetAllPeq)
        Me.GroupBox45.Location = New System.Drawing.Point(219, 357)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox45.Size = New System.Drawing.Size(462, 180)
        Me.GroupBox45.TabIndex = 47
        Me.GroupBox45.TabStop = False
        'Panel100
        Me.Panel100.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel100.Controls.Add(Me.Label97)
        Me.Panel100.Location = New System.Drawing.Point(257, 0)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(75, 20)
        Me.Panel100.TabIndex = 108
        'Label97
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(75, 20)
        Me.Label97.TabIndex = 27
        Me.Label97.Text = "增益(dB)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'InBBtBypass
        Me.InBBtBypass.BackgroundImage = CType(resources.GetObject("InBBtBypass.BackgroundImage"), System.Drawing.Image)
        Me.InBBtBypass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InBBtBypass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InBBtBypass.FlatAppearance.BorderSize = 0
        Me.InBBtBypass.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.InBBtBypass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InBBtBypass.ForeColor = System.Drawing.Color.Black
        Me.InBBtBypass.Location = New System.Drawing.Point(241, 152)
        Me.InBBtBypass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InBBtBypass.Name = "InBBtBypass"
        Me.InBBtBypass.Size = New System.Drawing.Size(113, 23)
        Me.InBBtBypass.TabIndex = 22
        Me.InBBtBypass.Text = "全部均衡平直"
        Me.InBBtBypass.UseVisualStyleBackColor = False
        'Panel101
        Me.Panel101.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel101.Controls.Add(Me.Label98)
        Me.Panel101.Location = New System.Drawing.Point(179, 0)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(75, 20)
        Me.Panel101.TabIndex = 107
        'Label98
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(75, 20)
        Me.Label98.TabIndex = 27
        Me.Label98.Text = "Q值"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel19
        Me.Panel19.AutoScroll = True
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.CheckBox12)
        Me.Panel19.Controls.Add(Me.CheckBox13)
        Me.Panel19.Controls.Add(Me.CheckBox14)
        Me.Panel19.Controls.Add(Me.CheckBox15)
        Me.Panel19.Controls.Add(Me.CheckBox16)
        Me.Panel19.Controls.Add(Me.CheckBox17)
        Me.Panel19.Controls.Add(Me.CheckBox18)
        Me.Panel19.Controls.Add(Me.CheckBox19)
        Me.Panel19.Controls.Add(Me.CheckBox20)
        Me.Panel19.Controls.Add(Me.CheckBox21)
        Me.Panel19.Controls.Add(Me.CheckBox22)
        Me.Panel19.Controls.Add(Me.CheckBox23)
        Me.Panel19.Controls.Add(Me.CheckBox24)
        Me.Panel19.Controls.Add(Me.CheckBox25)
        Me.Panel19.Controls.Add(Me.CheckBox26)
        Me.Panel19.Controls.Add(Me.CheckBox27)
        Me.Panel19.Controls.Add(Me.CheckBox28)
        Me.Panel19.Controls.Add(Me.CheckBox29)
        Me.Panel19.Controls.Add(Me.CheckBox30)
        Me.Panel19.Controls.Add(Me.CheckBox31)
        Me.Panel19.Controls.Add(Me.Label101)
        Me.Panel19.Controls.Add(Me.Label102)
        Me.Panel19.Controls.Add(Me.Label103)
        Me.Panel19.Controls.Add(Me.Label104)
        Me.Panel19.Controls.Add(Me.Label105)
        Me.Panel19.Controls.Add(Me.Label106)
        Me.Panel19.Controls.Add(Me.Label107)
        Me.Panel19.Controls.Add(Me.Label108)
        Me.Panel19.Controls.Add(Me.Label109)
        Me.Panel19.Controls.Add(Me.Label110)
        Me.Panel19.Controls.Add(Me.NumericUpDown1)
        Me.Panel19.Controls.Add(Me.NumericUpDown2)
        Me.Panel19.Controls.Add(Me.NumericUpDown3)
        Me.Panel19.Controls.Add(Me.NumericUpDown4)
        Me.Panel19.Controls.Add(Me.NumericUpDown5)
        Me.Panel19.Controls.Add(Me.NumericUpDown6)
        Me.Panel19.Controls.Add(Me.NumericUpDown7)
        Me.Panel19.Controls.Add(Me.NumericUpDown8)
        Me.Panel19.Controls.Add(Me.NumericUpDown9)
        Me.Panel19.Controls.Add(Me.NumericUpDown10)
        Me.Panel19.Controls.Add(Me.NumericUpDown11)
        Me.Panel19.Controls.Add(Me.NumericUpDown12)
        Me.Panel19.Controls.Add(Me.NumericUpDown13)
        Me.Panel19.Controls.Add(Me.NumericUpDown14)
        Me.Panel19.Controls.Add(Me.NumericUpDown15)
        Me.Panel19.Controls.Add(Me.NumericUpDown16)
        Me.Panel19.Controls.Add(Me.NumericUpDown17)
        Me.Panel19.Controls.Add(Me.NumericUpDown18)
        Me.Panel19.Controls.Add(Me.NumericUpDown19)
        Me.Panel19.Controls.Add(Me.NumericUpDown20)
        Me.Panel19.Controls.Add(Me.NumericUpDown21)
        Me.Panel19.Controls.Add(Me.NumericUpDown22)
        Me.Panel19.Controls.Add(Me.NumericUpDown23)
        Me.Panel19.Controls.Add(Me.NumericUpDown24)
        Me.Panel19.Controls.Add(Me.NumericUpDown25)
        Me.Panel19.Controls.Add(Me.NumericUpDown26)
        Me.Panel19.Controls.Add(Me.NumericUpDown27)
        Me.Panel19.Controls.Add(Me.NumericUpDown28)
        Me.Panel19.Controls.Add(Me.NumericUpDown29)
        Me.Panel19.Controls.Add(Me.NumericUpDown30)
        Me.Panel19.Location = New System.Drawing.Point(39, 29)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(387, 110)
        Me.Panel19.TabIndex = 20
        'CheckBox12
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(305, 197)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox12.TabIndex = 108
        Me.CheckBox12.Text = "平直"
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox12.Visible = False
        'CheckBox13
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(305, 177)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox13.TabIndex = 107
        Me.CheckBox13.Text = "平直"
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Visible = False
        'CheckBox14
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(305, 156)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox14.TabIndex = 106
        Me.CheckBox14.Text = "平直"
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox14.Visible = False
        'CheckBox15
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(305, 134)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox15.TabIndex = 105
        Me.CheckBox15.Text = "平直"
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox15.Visible = False
        'CheckBox16
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(305, 114)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox16.TabIndex = 104
        Me.CheckBox16.Text = "平直"
        Me.CheckBox16.UseVisualStyleBackColor = True
        'CheckBox17
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(305, 92)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox17.TabIndex = 103
        Me.CheckBox17.Text = "平直"
        Me.CheckBox17.UseVisualStyleBackColor = True
        'CheckBox18
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(305, 71)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox18.TabIndex = 102
        Me.CheckBox18.Text = "平直"
        Me.CheckBox18.UseVisualStyleBackColor = True
        'CheckBox19
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(305, 50)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox19.TabIndex = 101
        Me.CheckBox19.Text = "平直"
        Me.CheckBox19.UseVisualStyleBackColor = True
        'CheckBox20
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(305, 28)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox20.TabIndex = 100
        Me.CheckBox20.Text = "平直"
        Me.CheckBox20.UseVisualStyleBackColor = True
        'CheckBox21
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(305, 8)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox21.TabIndex = 99
        Me.CheckBox21.Text = "平直"
        Me.CheckBox21.UseVisualStyleBackColor = True
        'CheckBox22
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 98
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox22.Visible = False
        'CheckBox23
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 97
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Visible = False
        'CheckBox24
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(37, 156)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 96
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Visible = False
        'CheckBox25
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(37, 134)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 95
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox25.Visible = False
        'CheckBox26
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(37, 114)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 94
        Me.CheckBox26.UseVisualStyleBackColor = False
        'CheckBox27
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Location = New System.Drawing.Point(37, 92)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 93
        Me.CheckBox27.UseVisualStyleBackColor = False
        'CheckBox28
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.Location = New System.Drawing.Point(37, 71)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 92
        Me.CheckBox28.UseVisualStyleBackColor = False
        'CheckBox29
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Location = New System.Drawing.Point(37, 50)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 91
        Me.CheckBox29.UseVisualStyleBackColor = False
        'CheckBox30
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(37, 28)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 90
        Me.CheckBox30.UseVisualStyleBackColor = False
        'CheckBox31
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Location = New System.Drawing.Point(37, 8)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 89
        Me.CheckBox31.UseVisualStyleBackColor = False
        'Label101
        Me.Label101.BackColor = System.Drawing.Color.Yellow
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(9, 194)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(25, 16)
        Me.Label101.TabIndex = 78
        Me.Label101.Text = "10"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label101.Visible = False
        'Label102
        Me.Label102.BackColor = System.Drawing.Color.Yellow
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(9, 175)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label102.Size = New System.Drawing.Size(25, 16)
        Me.Label102.TabIndex = 77
        Me.Label102.Text = "9"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label102.Visible = False
        'Label103
        Me.Label103.BackColor = System.Drawing.Color.Yellow
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(9, 154)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label103.Size = New System.Drawing.Size(25, 16)
        Me.Label103.TabIndex = 76
        Me.Label103.Text = "8"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label103.Visible = False
        'Label104
        Me.Label104.BackColor = System.Drawing.Color.Yellow
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(9, 133)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label104.Size = New System.Drawing.Size(25, 16)
        Me.Label104.TabIndex = 75
        Me.Label104.Text = "7"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label104.Visible = False
        'Label105
        Me.Label105.BackColor = System.Drawing.Color.Olive
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(9, 112)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label105.Size = New System.Drawing.Size(25, 16)
        Me.Label105.TabIndex = 74
        Me.Label105.Text = "6"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label106
        Me.Label106.BackColor = System.Drawing.Color.Olive
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(9, 90)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label106.Size = New System.Drawing.Size(25, 16)
        Me.Label106.TabIndex = 73
        Me.Label106.Text = "5"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label107
        Me.Label107.BackColor = System.Drawing.Color.Olive
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(9, 69)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.Label107.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label107.Size = New System.Drawing.Size(25, 16)
        Me.Label107.TabIndex = 72
        Me.Label107.Text = "4"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label108
        Me.Label108.BackColor = System.Drawing.Color.Olive
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(9, 48)
        Me.Label108.Margin = New System.Windows.Forms.Padding(0)
        Me.Label108.Name = "Label108"
        Me.Label108.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label108.Size = New System.Drawing.Size(25, 16)
        Me.Label108.TabIndex = 71
        Me.Label108.Text = "3"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label109
        Me.Label109.BackColor = System.Drawing.Color.Olive
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(9, 26)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label109.Size = New System.Drawing.Size(25, 16)
        Me.Label109.TabIndex = 70
        Me.Label109.Text = "2"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label110
        Me.Label110.BackColor = System.Drawing.Color.Olive
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(9, 6)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label110.Size = New System.Drawing.Size(25, 16)
        Me.Label110.TabIndex = 69
        Me.Label110.Text = "1"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDown1
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(217, 193)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown1.TabIndex = 66
        Me.NumericUpDown1.Tag = ""
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Visible = False
        'NumericUpDown2
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(139, 193)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown2.TabIndex = 65
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown2.Visible = False
        'NumericUpDown3
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Location = New System.Drawing.Point(58, 193)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown3.TabIndex = 64
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.NumericUpDown3.Visible = False
        'NumericUpDown4
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Location = New System.Drawing.Point(217, 172)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown4.TabIndex = 61
        Me.NumericUpDown4.Tag = ""
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Visible = False
        'NumericUpDown5
        Me.NumericUpDown5.DecimalPlaces = 1
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(139, 172)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown5.TabIndex = 60
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown5.Visible = False
        'NumericUpDown6
        Me.NumericUpDown6.DecimalPlaces = 1
        Me.NumericUpDown6.Location = New System.Drawing.Point(58, 172)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown6.TabIndex = 59
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        Me.NumericUpDown6.Visible = False
        'NumericUpDown7
        Me.NumericUpDown7.DecimalPlaces = 1
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7.Location = New System.Drawing.Point(217, 151)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown7.TabIndex = 56
        Me.NumericUpDown7.Tag = ""
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Visible = False
        'NumericUpDown8
        Me.NumericUpDown8.DecimalPlaces = 1
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8.Location = New System.Drawing.Point(139, 151)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown8.TabIndex = 55
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown8.Visible = False
        'NumericUpDown9
        Me.NumericUpDown9.DecimalPlaces = 1
        Me.NumericUpDown9.Location = New System.Drawing.Point(58, 151)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown9.TabIndex = 54
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {3240, 0, 0, 0})
        Me.NumericUpDown9.Visible = False
        'NumericUpDown10
        Me.NumericUpDown10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown10.Location = New System.Drawing.Point(139, 109)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown10.TabIndex = 45
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown10.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown11
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown11.Location = New System.Drawing.Point(217, 130)
        Me.NumericUpDown11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown11.TabIndex = 51
        Me.NumericUpDown11.Tag = ""
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Visible = False
        'NumericUpDown12
        Me.NumericUpDown12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown12.Location = New System.Drawing.Point(58, 109)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown12.TabIndex = 44
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {908, 0, 0, 0})
        'NumericUpDown13
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(139, 130)
        Me.NumericUpDown13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown13.TabIndex = 50
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown13.Visible = False
        'NumericUpDown14
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Location = New System.Drawing.Point(58, 130)
        Me.NumericUpDown14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown14.TabIndex = 49
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {1710, 0, 0, 0})
        Me.NumericUpDown14.Visible = False
        'NumericUpDown15
        Me.NumericUpDown15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(217, 88)
        Me.NumericUpDown15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown15.TabIndex = 41
        Me.NumericUpDown15.Tag = ""
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown16
        Me.NumericUpDown16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(139, 88)
        Me.NumericUpDown16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown16.TabIndex = 40
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown16.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown17
        Me.NumericUpDown17.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown17.Location = New System.Drawing.Point(58, 88)
        Me.NumericUpDown17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown17.TabIndex = 39
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {481, 0, 0, 0})
        'NumericUpDown18
        Me.NumericUpDown18.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(217, 67)
        Me.NumericUpDown18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown18.TabIndex = 36
        Me.NumericUpDown18.Tag = ""
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown19
        Me.NumericUpDown19.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(139, 67)
        Me.NumericUpDown19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown19.TabIndex = 35
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown19.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown20
        Me.NumericUpDown20.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown20.Location = New System.Drawing.Point(58, 67)
        Me.NumericUpDown20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown20.TabIndex = 34
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown20.Value = New Decimal(New Integer() {255, 0, 0, 0})
        'NumericUpDown21
        Me.NumericUpDown21.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(217, 46)
        Me.NumericUpDown21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown21.TabIndex = 31
        Me.NumericUpDown21.Tag = ""
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown22
        Me.NumericUpDown22.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(139, 46)
        Me.NumericUpDown22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown22.TabIndex = 30
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown23
        Me.NumericUpDown23.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown23.Location = New System.Drawing.Point(58, 46)
        Me.NumericUpDown23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown23.TabIndex = 29
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown23.Value = New Decimal(New Integer() {135, 0, 0, 0})
        'NumericUpDown24
        Me.NumericUpDown24.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown24.DecimalPlaces = 1
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(139, 4)
        Me.NumericUpDown24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown24.TabIndex = 19
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown24.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown25
        Me.NumericUpDown25.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown25.DecimalPlaces = 1
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown25.Location = New System.Drawing.Point(217, 25)
        Me.NumericUpDown25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown25.TabIndex = 26
        Me.NumericUpDown25.Tag = ""
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown26
        Me.NumericUpDown26.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown26.DecimalPlaces = 1
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown26.Location = New System.Drawing.Point(58, 4)
        Me.NumericUpDown26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown26.TabIndex = 16
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown26.Value = New Decimal(New Integer() {379, 0, 0, 65536})
        'NumericUpDown27
        Me.NumericUpDown27.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown27.DecimalPlaces = 1
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown27.Location = New System.Drawing.Point(139, 25)
        Me.NumericUpDown27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown27.TabIndex = 25
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown27.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'NumericUpDown28
        Me.NumericUpDown28.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown28.DecimalPlaces = 1
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown28.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown28.TabIndex = 24
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown28.Value = New Decimal(New Integer() {715, 0, 0, 65536})
        'NumericUpDown29
        Me.NumericUpDown29.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown29.DecimalPlaces = 1
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown29.TabIndex = 20
        Me.NumericUpDown29.Tag = ""
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDown30
        Me.NumericUpDown30.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown30.DecimalPlaces = 1
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown30.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown30.TabIndex = 46
        Me.NumericUpDown30.Tag = ""
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel102
        Me.Panel102.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel102.Controls.Add(Me.Label99)
        Me.Panel102.Location = New System.Drawing.Point(98, 0)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(78, 20)
        Me.Panel102.TabIndex = 106
        'Label99
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(78, 20)
        Me.Label99.TabIndex = 27
        Me.Label99.Text = "中心频率(Hz)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'InBBtResetAllPeq
        Me.InBBtResetAllPeq.BackgroundImage = CType(resources.GetObject("InBBtResetAllPeq.BackgroundImage"), System.Drawing.Image)
        Me.InBBtResetAllPeq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InBBtResetAllPeq.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InBBtResetAllPeq.FlatAppearance.BorderSize = 0
        Me.InBBtResetAllPeq.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.InBBtResetAllPeq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InBBtResetAllPeq.ForeColor = System.Drawing.Color.Black
        Me.InBBtResetAllPeq.Location = New System.Drawing.Point(106, 152)
        Me.InBBtResetAllPeq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InBBtResetAllPeq.Name = "InBBtResetAllPeq"
        Me.InBBtResetAllPeq.Size = New System.Drawing.Size(113, 23)
        Me.InBBtResetAllPeq.TabIndex = 21
        Me.InBBtResetAllPeq.Text = "复位所有均衡"
        Me.InBBtResetAllPeq.UseVisualStyleBackColor = False
        'TabPageInputBGroupBoxDelay
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Label92)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Button72)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Button73)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Button74)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Button75)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.Label93)
        Me.TabPageInputBGroupBoxDelay.Controls.Add(Me.TextBox16)
        Me.TabPageInputBGroupBoxDelay.Location = New System.Drawing.Point(6, 463)
        Me.TabPageInputBGroupBoxDelay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputBGroupBoxDelay.Name = "TabPageInputBGroupBoxDelay"
        Me.TabPageInputBGroupBoxDelay.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputBGroupBoxDelay.Size = New System.Drawing.Size(107, 74)
        Me.TabPageInputBGroupBoxDelay.TabIndex = 46
        Me.TabPageInputBGroupBoxDelay.TabStop = False
        Me.TabPageInputBGroupBoxDelay.Visible = False
        'Label92
        Me.Label92.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(19, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 16)
        Me.Label92.TabIndex = 28
        Me.Label92.Text = "延时"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button72
        Me.Button72.BackColor = System.Drawing.Color.Transparent
        Me.Button72.BackgroundImage = CType(resources.GetObject("Button72.BackgroundImage"), System.Drawing.Image)
        Me.Button72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.BorderSize = 0
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Location = New System.Drawing.Point(65, 49)
        Me.Button72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(18, 17)
        Me.Button72.TabIndex = 5
        Me.Button72.UseVisualStyleBackColor = False
        'Button73
        Me.Button73.BackColor = System.Drawing.Color.Transparent
        Me.Button73.BackgroundImage = CType(resources.GetObject("Button73.BackgroundImage"), System.Drawing.Image)
        Me.Button73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Location = New System.Drawing.Point(48, 49)
        Me.Button73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(18, 17)
        Me.Button73.TabIndex = 4
        Me.Button73.UseVisualStyleBackColor = False
        'Button74
        Me.Button74.BackColor = System.Drawing.Color.Transparent
        Me.Button74.BackgroundImage = CType(resources.GetObject("Button74.BackgroundImage"), System.Drawing.Image)
        Me.Button74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.BorderSize = 0
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Location = New System.Drawing.Point(24, 49)
        Me.Button74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(18, 17)
        Me.Button74.TabIndex = 3
        Me.Button74.UseVisualStyleBackColor = False
        'Button75
        Me.Button75.BackColor = System.Drawing.Color.Transparent
        Me.Button75.BackgroundImage = CType(resources.GetObject("Button75.BackgroundImage"), System.Drawing.Image)
        Me.Button75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Location = New System.Drawing.Point(7, 49)
        Me.Button75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(18, 17)
        Me.Button75.TabIndex = 2
        Me.Button75.UseVisualStyleBackColor = False
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(86, 26)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(17, 12)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "ms"
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(6, 22)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(76, 21)
        Me.TextBox16.TabIndex = 0
        Me.TextBox16.Text = "0.000"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox7
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.Button76)
        Me.GroupBox7.Controls.Add(Me.PictureBox13)
        Me.GroupBox7.Controls.Add(Me.TextBox17)
        Me.GroupBox7.Controls.Add(Me.Button77)
        Me.GroupBox7.Controls.Add(Me.Label94)
        Me.GroupBox7.Controls.Add(Me.Label95)
        Me.GroupBox7.Location = New System.Drawing.Point(872, 71)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(84, 466)
        Me.GroupBox7.TabIndex = 45
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        'Button76
        Me.Button76.BackColor = System.Drawing.Color.Transparent
        Me.Button76.BackgroundImage = CType(resources.GetObject("Button76.BackgroundImage"), System.Drawing.Image)
        Me.Button76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Location = New System.Drawing.Point(40, 227)
        Me.Button76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(17, 25)
        Me.Button76.TabIndex = 31
        Me.Button76.UseVisualStyleBackColor = False
        'PictureBox13
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox13.Location = New System.Drawing.Point(14, 204)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(58, 240)
        Me.PictureBox13.TabIndex = 4
        Me.PictureBox13.TabStop = False
        'TextBox17
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox17.Location = New System.Drawing.Point(17, 115)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox17.MaxLength = 5
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(40, 21)
        Me.TextBox17.TabIndex = 29
        Me.TextBox17.Text = "+0.0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Button77
        Me.Button77.BackColor = System.Drawing.Color.Maroon
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(14, 30)
        Me.Button77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(58, 30)
        Me.Button77.TabIndex = 28
        Me.Button77.Text = "MUTE"
        Me.Button77.UseVisualStyleBackColor = False
        'Label94
        Me.Label94.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(15, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 20)
        Me.Label94.TabIndex = 27
        Me.Label94.Text = "增益"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
