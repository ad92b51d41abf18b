Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel98.Controls.Add(Me.Label66)
        Me.Panel98.Location = New System.Drawing.Point(179, 0)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(75, 20)
        Me.Panel98.TabIndex = 104
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(75, 20)
        Me.Label66.TabIndex = 27
        Me.Label66.Text = "Q值"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel97
        '
        Me.Panel97.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel97.Controls.Add(Me.Label65)
        Me.Panel97.Location = New System.Drawing.Point(98, 0)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(78, 20)
        Me.Panel97.TabIndex = 103
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(78, 20)
        Me.Label65.TabIndex = 27
        Me.Label65.Text = "中心频率(Hz)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtBypass
        '
        Me.BtBypass.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtBypass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtBypass.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtBypass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtBypass.ForeColor = System.Drawing.Color.White
        Me.BtBypass.Location = New System.Drawing.Point(241, 152)
        Me.BtBypass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtBypass.Name = "BtBypass"
        Me.BtBypass.Size = New System.Drawing.Size(113, 23)
        Me.BtBypass.TabIndex = 22
        Me.BtBypass.Text = "全部均衡平直"
        Me.BtBypass.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PingZhiCheck10)
        Me.Panel3.Controls.Add(Me.PingZhiCheck9)
        Me.Panel3.Controls.Add(Me.PingZhiCheck8)
        Me.Panel3.Controls.Add(Me.PingZhiCheck7)
        Me.Panel3.Controls.Add(Me.PingZhiCheck6)
        Me.Panel3.Controls.Add(Me.PingZhiCheck5)
        Me.Panel3.Controls.Add(Me.PingZhiCheck4)
        Me.Panel3.Controls.Add(Me.PingZhiCheck3)
        Me.Panel3.Controls.Add(Me.PingZhiCheck2)
        Me.Panel3.Controls.Add(Me.PingZhiCheck1)
        Me.Panel3.Controls.Add(Me.CheckBox10)
        Me.Panel3.Controls.Add(Me.CheckBox9)
        Me.Panel3.Controls.Add(Me.CheckBox8)
        Me.Panel3.Controls.Add(Me.CheckBox7)
        Me.Panel3.Controls.Add(Me.CheckBox6)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.dataGainv9)
        Me.Panel3.Controls.Add(Me.dataQv9)
        Me.Panel3.Controls.Add(Me.dataFcv9)
        Me.Panel3.Controls.Add(Me.dataGainv8)
        Me.Panel3.Controls.Add(Me.dataQv8)
        Me.Panel3.Controls.Add(Me.dataFcv8)
        Me.Panel3.Controls.Add(Me.dataGainv7)
        Me.Panel3.Controls.Add(Me.dataQv7)
        Me.Panel3.Controls.Add(Me.dataFcv7)
        Me.Panel3.Controls.Add(Me.dataQv5)
        Me.Panel3.Controls.Add(Me.dataGainv6)
        Me.Panel3.Controls.Add(Me.dataFcv5)
        Me.Panel3.Controls.Add(Me.dataQv6)
        Me.Panel3.Controls.Add(Me.dataFcv6)
        Me.Panel3.Controls.Add(Me.dataGainv4)
        Me.Panel3.Controls.Add(Me.dataQv4)
        Me.Panel3.Controls.Add(Me.dataFcv4)
        Me.Panel3.Controls.Add(Me.dataGainv3)
        Me.Panel3.Controls.Add(Me.dataQv3)
        Me.Panel3.Controls.Add(Me.dataFcv3)
        Me.Panel3.Controls.Add(Me.dataGainv2)
        Me.Panel3.Controls.Add(Me.dataQv2)
        Me.Panel3.Controls.Add(Me.dataFcv2)
        Me.Panel3.Controls.Add(Me.dataQv)
        Me.Panel3.Controls.Add(Me.dataGainv1)
        Me.Panel3.Controls.Add(Me.dataFcv)
        Me.Panel3.Controls.Add(Me.dataQv1)
        Me.Panel3.Controls.Add(Me.dataFcv1)
        Me.Panel3.Controls.Add(Me.dataGainv)
        Me.Panel3.Controls.Add(Me.dataGainv5)
        Me.Panel3.Location = New System.Drawing.Point(39, 29)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(387, 110)
        Me.Panel3.TabIndex = 20
        '
        'PingZhiCheck10
        '
        Me.PingZhiCheck10.AutoSize = True
        Me.PingZhiCheck10.Location = New System.Drawing.Point(305, 197)
        Me.PingZhiCheck10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck10.Name = "PingZhiCheck10"
        Me.PingZhiCheck10.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck10.TabIndex = 108
        Me.PingZhiCheck10.Text = "平直"
        Me.PingZhiCheck10.UseVisualStyleBackColor = True
        Me.PingZhiCheck10.Visible = False
        '
        'PingZhiCheck9
        '
        Me.PingZhiCheck9.AutoSize = True
        Me.PingZhiCheck9.Location = New System.Drawing.Point(305, 177)
        Me.PingZhiCheck9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck9.Name = "PingZhiCheck9"
        Me.PingZhiCheck9.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck9.TabIndex = 107
        Me.PingZhiCheck9.Text = "平直"
        Me.PingZhiCheck9.UseVisualStyleBackColor = True
        Me.PingZhiCheck9.Visible = False
        '
        'PingZhiCheck8
        '
        Me.PingZhiCheck8.AutoSize = True
        Me.PingZhiCheck8.Location = New System.Drawing.Point(305, 156)
        Me.PingZhiCheck8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck8.Name = "PingZhiCheck8"
        Me.PingZhiCheck8.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck8.TabIndex = 106
        Me.PingZhiCheck8.Text = "平直"
        Me.PingZhiCheck8.UseVisualStyleBackColor = True
        '
        'PingZhiCheck7
        '
        Me.PingZhiCheck7.AutoSize = True
        Me.PingZhiCheck7.Location = New System.Drawing.Point(305, 134)
        Me.PingZhiCheck7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck7.Name = "PingZhiCheck7"
        Me.PingZhiCheck7.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck7.TabIndex = 105
        Me.PingZhiCheck7.Text = "平直"
        Me.PingZhiCheck7.UseVisualStyleBackColor = True
        '
        'PingZhiCheck6
        '
        Me.PingZhiCheck6.AutoSize = True
        Me.PingZhiCheck6.Location = New System.Drawing.Point(305, 114)
        Me.PingZhiCheck6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck6.Name = "PingZhiCheck6"
        Me.PingZhiCheck6.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck6.TabIndex = 104
        Me.PingZhiCheck6.Text = "平直"
        Me.PingZhiCheck6.UseVisualStyleBackColor = True
        '
        'PingZhiCheck5
        '
        Me.PingZhiCheck5.AutoSize = True
        Me.PingZhiCheck5.Location = New System.Drawing.Point(305, 92)
        Me.PingZhiCheck5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck5.Name = "PingZhiCheck5"
        Me.PingZhiCheck5.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck5.TabIndex = 103
        Me.PingZhiCheck5.Text = "平直"
        Me.PingZhiCheck5.UseVisualStyleBackColor = True
        '
        'PingZhiCheck4
        '
        Me.PingZhiCheck4.AutoSize = True
        Me.PingZhiCheck4.Location = New System.Drawing.Point(305, 71)
        Me.PingZhiCheck4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck4.Name = "PingZhiCheck4"
        Me.PingZhiCheck4.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck4.TabIndex = 102
        Me.PingZhiCheck4.Text = "平直"
        Me.PingZhiCheck4.UseVisualStyleBackColor = True
        '
        'PingZhiCheck3
        '
        Me.PingZhiCheck3.AutoSize = True
        Me.PingZhiCheck3.Location = New System.Drawing.Point(305, 50)
        Me.PingZhiCheck3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck3.Name = "PingZhiCheck3"
        Me.PingZhiCheck3.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck3.TabIndex = 101
        Me.PingZhiCheck3.Text = "平直"
        Me.PingZhiCheck3.UseVisualStyleBackColor = True
        '
        'PingZhiCheck2
        '
        Me.PingZhiCheck2.AutoSize = True
        Me.PingZhiCheck2.Location = New System.Drawing.Point(305, 28)
        Me.PingZhiCheck2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck2.Name = "PingZhiCheck2"
        Me.PingZhiCheck2.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck2.TabIndex = 100
        Me.PingZhiCheck2.Text = "平直"
        Me.PingZhiCheck2.UseVisualStyleBackColor = True
        '
        'PingZhiCheck1
        '
        Me.PingZhiCheck1.AutoSize = True
        Me.PingZhiCheck1.Location = New System.Drawing.Point(305, 8)
        Me.PingZhiCheck1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PingZhiCheck1.Name = "PingZhiCheck1"
        Me.PingZhiCheck1.Size = New System.Drawing.Size(48, 16)
        Me.PingZhiCheck1.TabIndex = 99
        Me.PingZhiCheck1.Text = "平直"
        Me.PingZhiCheck1.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 98
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 97
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(37, 156)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 96
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(37, 134)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 95
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(37, 114)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 94
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(37, 92)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 93
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(37, 71)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 92
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(37, 50)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 91
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(37, 28)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 90
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(37, 8)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 89
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Yellow
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(9, 194)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(25, 16)
        Me.Label64.TabIndex = 78
        Me.Label64.Text = "10"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label64.Visible = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Yellow
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(9, 175)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label63.Size = New System.Drawing.Size(25, 16)
        Me.Label63.TabIndex = 77
        Me.Label63.Text = "9"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.Visible = False
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Olive
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(9, 154)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label62.Size = New System.Drawing.Size(25, 16)
        Me.Label62.TabIndex = 76
        Me.Label62.Text = "8"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Olive
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(9, 133)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label61.Size = New System.Drawing.Size(25, 16)
        Me.Label61.TabIndex = 75
        Me.Label61.Text = "7"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Olive
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(9, 112)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "Label60"
        Me.Label60.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label60.Size = New System.Drawing.Size(25, 16)
        Me.Label60.TabIndex = 74
        Me.Label60.Text = "6"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Olive
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(9, 90)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.Label59.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label59.Size = New System.Drawing.Size(25, 16)
        Me.Label59.TabIndex = 73
        Me.Label59.Text = "5"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Olive
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(9, 69)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label58.Size = New System.Drawing.Size(25, 16)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "4"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Olive
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(9, 48)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label57.Size = New System.Drawing.Size(25, 16)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Olive
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(9, 26)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label56.Size = New System.Drawing.Size(25, 16)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "2"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Olive
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(9, 6)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label55.Size = New System.Drawing.Size(25, 16)
        Me.Label55.TabIndex = 69
        Me.Label55.Text = "1"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dataGainv9
        '
        Me.dataGainv9.DecimalPlaces = 1
        Me.dataGainv9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv9.Location = New System.Drawing.Point(217, 193)
        Me.dataGainv9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv9.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv9.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv9.Name = "dataGainv9"
        Me.dataGainv9.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv9.TabIndex = 66
        Me.dataGainv9.Tag = ""
        Me.dataGainv9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataGainv9.Visible = False
        '
        'dataQv9
        '
        Me.dataQv9.DecimalPlaces = 1
        Me.dataQv9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv9.Location = New System.Drawing.Point(139, 193)
        Me.dataQv9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv9.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv9.Name = "dataQv9"
        Me.dataQv9.Size = New System.Drawing.Size(75, 21)
        Me.dataQv9.TabIndex = 65
        Me.dataQv9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv9.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.dataQv9.Visible = False
        '
        'dataFcv9
        '
        Me.dataFcv9.DecimalPlaces = 1
        Me.dataFcv9.Location = New System.Drawing.Point(58, 193)
        Me.dataFcv9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv9.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv9.Name = "dataFcv9"
        Me.dataFcv9.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv9.TabIndex = 64
        Me.dataFcv9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv9.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.dataFcv9.Visible = False
        '
        'dataGainv8
        '
        Me.dataGainv8.DecimalPlaces = 1
        Me.dataGainv8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv8.Location = New System.Drawing.Point(217, 172)
        Me.dataGainv8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv8.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv8.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv8.Name = "dataGainv8"
        Me.dataGainv8.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv8.TabIndex = 61
        Me.dataGainv8.Tag = ""
        Me.dataGainv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataGainv8.Visible = False
        '
        'dataQv8
        '
        Me.dataQv8.DecimalPlaces = 1
        Me.dataQv8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv8.Location = New System.Drawing.Point(139, 172)
        Me.dataQv8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv8.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv8.Name = "dataQv8"
        Me.dataQv8.Size = New System.Drawing.Size(75, 21)
        Me.dataQv8.TabIndex = 60
        Me.dataQv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.dataQv8.Visible = False
        '
        'dataFcv8
        '
        Me.dataFcv8.DecimalPlaces = 1
        Me.dataFcv8.Location = New System.Drawing.Point(58, 172)
        Me.dataFcv8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv8.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv8.Name = "dataFcv8"
        Me.dataFcv8.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv8.TabIndex = 59
        Me.dataFcv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv8.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        Me.dataFcv8.Visible = False
        '
        'dataGainv7
        '
        Me.dataGainv7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv7.DecimalPlaces = 1
        Me.dataGainv7.ForeColor = System.Drawing.Color.White
        Me.dataGainv7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv7.Location = New System.Drawing.Point(217, 151)
        Me.dataGainv7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv7.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv7.Name = "dataGainv7"
        Me.dataGainv7.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv7.TabIndex = 56
        Me.dataGainv7.Tag = ""
        Me.dataGainv7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataQv7
        '
        Me.dataQv7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv7.DecimalPlaces = 1
        Me.dataQv7.ForeColor = System.Drawing.Color.White
        Me.dataQv7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv7.Location = New System.Drawing.Point(139, 151)
        Me.dataQv7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv7.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv7.Name = "dataQv7"
        Me.dataQv7.Size = New System.Drawing.Size(75, 21)
        Me.dataQv7.TabIndex = 55
        Me.dataQv7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv7.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv7
        '
        Me.dataFcv7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv7.DecimalPlaces = 1
        Me.dataFcv7.ForeColor = System.Drawing.Color.White
        Me.dataFcv7.Location = New System.Drawing.Point(58, 151)
        Me.dataFcv7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv7.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv7.Name = "dataFcv7"
        Me.dataFcv7.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv7.TabIndex = 54
        Me.dataFcv7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv7.Value = New Decimal(New Integer() {3240, 0, 0, 0})
        '
        'dataQv5
        '
        Me.dataQv5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv5.DecimalPlaces = 1
        Me.dataQv5.ForeColor = System.Drawing.Color.White
        Me.dataQv5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv5.Location = New System.Drawing.Point(139, 109)
        Me.dataQv5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv5.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv5.Name = "dataQv5"
        Me.dataQv5.Size = New System.Drawing.Size(75, 21)
        Me.dataQv5.TabIndex = 45
        Me.dataQv5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataGainv6
        '
        Me.dataGainv6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv6.DecimalPlaces = 1
        Me.dataGainv6.ForeColor = System.Drawing.Color.White
        Me.dataGainv6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv6.Location = New System.Drawing.Point(217, 130)
        Me.dataGainv6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv6.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv6.Name = "dataGainv6"
        Me.dataGainv6.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv6.TabIndex = 51
        Me.dataGainv6.Tag = ""
        Me.dataGainv6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataFcv5
        '
        Me.dataFcv5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv5.DecimalPlaces = 1
        Me.dataFcv5.ForeColor = System.Drawing.Color.White
        Me.dataFcv5.Location = New System.Drawing.Point(58, 109)
        Me.dataFcv5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv5.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv5.Name = "dataFcv5"
        Me.dataFcv5.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv5.TabIndex = 44
        Me.dataFcv5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv5.Value = New Decimal(New Integer() {908, 0, 0, 0})
        '
        'dataQv6
        '
        Me.dataQv6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv6.DecimalPlaces = 1
        Me.dataQv6.ForeColor = System.Drawing.Color.White
        Me.dataQv6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv6.Location = New System.Drawing.Point(139, 130)
        Me.dataQv6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv6.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv6.Name = "dataQv6"
        Me.dataQv6.Size = New System.Drawing.Size(75, 21)
        Me.dataQv6.TabIndex = 50
        Me.dataQv6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv6.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv6
        '
        Me.dataFcv6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv6.DecimalPlaces = 1
        Me.dataFcv6.ForeColor = System.Drawing.Color.White
        Me.dataFcv6.Location = New System.Drawing.Point(58, 130)
        Me.dataFcv6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv6.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv6.Name = "dataFcv6"
        Me.dataFcv6.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv6.TabIndex = 49
        Me.dataFcv6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv6.Value = New Decimal(New Integer() {1710, 0, 0, 0})
        '
        'dataGainv4
        '
        Me.dataGainv4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv4.DecimalPlaces = 1
        Me.dataGainv4.ForeColor = System.Drawing.Color.White
        Me.dataGainv4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv4.Location = New System.Drawing.Point(217, 88)
        Me.dataGainv4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv4.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv4.Name = "dataGainv4"
        Me.dataGainv4.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv4.TabIndex = 41
        Me.dataGainv4.Tag = ""
        Me.dataGainv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataQv4
        '
        Me.dataQv4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv4.DecimalPlaces = 1
        Me.dataQv4.ForeColor = System.Drawing.Color.White
        Me.dataQv4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv4.Location = New System.Drawing.Point(139, 88)
        Me.dataQv4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv4.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv4.Name = "dataQv4"
        Me.dataQv4.Size = New System.Drawing.Size(75, 21)
        Me.dataQv4.TabIndex = 40
        Me.dataQv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv4
        '
        Me.dataFcv4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv4.DecimalPlaces = 1
        Me.dataFcv4.ForeColor = System.Drawing.Color.White
        Me.dataFcv4.Location = New System.Drawing.Point(58, 88)
        Me.dataFcv4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv4.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv4.Name = "dataFcv4"
        Me.dataFcv4.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv4.TabIndex = 39
        Me.dataFcv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv4.Value = New Decimal(New Integer() {481, 0, 0, 0})
        '
        'dataGainv3
        '
        Me.dataGainv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv3.DecimalPlaces = 1
        Me.dataGainv3.ForeColor = System.Drawing.Color.White
        Me.dataGainv3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv3.Location = New System.Drawing.Point(217, 67)
        Me.dataGainv3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv3.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv3.Name = "dataGainv3"
        Me.dataGainv3.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv3.TabIndex = 36
        Me.dataGainv3.Tag = ""
        Me.dataGainv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataQv3
        '
        Me.dataQv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv3.DecimalPlaces = 1
        Me.dataQv3.ForeColor = System.Drawing.Color.White
        Me.dataQv3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv3.Location = New System.Drawing.Point(139, 67)
        Me.dataQv3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv3.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv3.Name = "dataQv3"
        Me.dataQv3.Size = New System.Drawing.Size(75, 21)
        Me.dataQv3.TabIndex = 35
        Me.dataQv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv3
        '
        Me.dataFcv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv3.DecimalPlaces = 1
        Me.dataFcv3.ForeColor = System.Drawing.Color.White
        Me.dataFcv3.Location = New System.Drawing.Point(58, 67)
        Me.dataFcv3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv3.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv3.Name = "dataFcv3"
        Me.dataFcv3.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv3.TabIndex = 34
        Me.dataFcv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'dataGainv2
        '
        Me.dataGainv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv2.DecimalPlaces = 1
        Me.dataGainv2.ForeColor = System.Drawing.Color.White
        Me.dataGainv2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv2.Location = New System.Drawing.Point(217, 46)
        Me.dataGainv2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv2.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv2.Name = "dataGainv2"
        Me.dataGainv2.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv2.TabIndex = 31
        Me.dataGainv2.Tag = ""
        Me.dataGainv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataQv2
        '
        Me.dataQv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv2.DecimalPlaces = 1
        Me.dataQv2.ForeColor = System.Drawing.Color.White
        Me.dataQv2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv2.Location = New System.Drawing.Point(139, 46)
        Me.dataQv2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv2.Name = "dataQv2"
        Me.dataQv2.Size = New System.Drawing.Size(75, 21)
        Me.dataQv2.TabIndex = 30
        Me.dataQv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv2
        '
        Me.dataFcv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv2.DecimalPlaces = 1
        Me.dataFcv2.ForeColor = System.Drawing.Color.White
        Me.dataFcv2.Location = New System.Drawing.Point(58, 46)
        Me.dataFcv2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv2.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv2.Name = "dataFcv2"
        Me.dataFcv2.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv2.TabIndex = 29
        Me.dataFcv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv2.Value = New Decimal(New Integer() {135, 0, 0, 0})
        '
        'dataQv
        '
        Me.dataQv.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv.DecimalPlaces = 1
        Me.dataQv.ForeColor = System.Drawing.Color.White
        Me.dataQv.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv.Location = New System.Drawing.Point(139, 4)
        Me.dataQv.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv.Name = "dataQv"
        Me.dataQv.Size = New System.Drawing.Size(75, 21)
        Me.dataQv.TabIndex = 19
        Me.dataQv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataGainv1
        '
        Me.dataGainv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv1.DecimalPlaces = 1
        Me.dataGainv1.ForeColor = System.Drawing.Color.White
        Me.dataGainv1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv1.Location = New System.Drawing.Point(217, 25)
        Me.dataGainv1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv1.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv1.Name = "dataGainv1"
        Me.dataGainv1.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv1.TabIndex = 26
        Me.dataGainv1.Tag = ""
        Me.dataGainv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataFcv
        '
        Me.dataFcv.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv.DecimalPlaces = 1
        Me.dataFcv.ForeColor = System.Drawing.Color.White
        Me.dataFcv.Location = New System.Drawing.Point(58, 4)
        Me.dataFcv.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv.Name = "dataFcv"
        Me.dataFcv.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv.TabIndex = 16
        Me.dataFcv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv.Value = New Decimal(New Integer() {379, 0, 0, 65536})
        '
        'dataQv1
        '
        Me.dataQv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataQv1.DecimalPlaces = 1
        Me.dataQv1.ForeColor = System.Drawing.Color.White
        Me.dataQv1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataQv1.Location = New System.Drawing.Point(139, 25)
        Me.dataQv1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataQv1.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.dataQv1.Name = "dataQv1"
        Me.dataQv1.Size = New System.Drawing.Size(75, 21)
        Me.dataQv1.TabIndex = 25
        Me.dataQv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataQv1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'dataFcv1
        '
        Me.dataFcv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataFcv1.DecimalPlaces = 1
        Me.dataFcv1.ForeColor = System.Drawing.Color.White
        Me.dataFcv1.Location = New System.Drawing.Point(58, 25)
        Me.dataFcv1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataFcv1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.dataFcv1.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.dataFcv1.Name = "dataFcv1"
        Me.dataFcv1.Size = New System.Drawing.Size(78, 21)
        Me.dataFcv1.TabIndex = 24
        Me.dataFcv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataFcv1.Value = New Decimal(New Integer() {715, 0, 0, 65536})
        '
        'dataGainv
        '
        Me.dataGainv.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv.DecimalPlaces = 1
        Me.dataGainv.ForeColor = System.Drawing.Color.White
        Me.dataGainv.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv.Location = New System.Drawing.Point(217, 4)
        Me.dataGainv.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv.Name = "dataGainv"
        Me.dataGainv.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv.TabIndex = 20
        Me.dataGainv.Tag = ""
        Me.dataGainv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dataGainv5
        '
        Me.dataGainv5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.dataGainv5.DecimalPlaces = 1
        Me.dataGainv5.ForeColor = System.Drawing.Color.White
        Me.dataGainv5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dataGainv5.Location = New System.Drawing.Point(217, 109)
        Me.dataGainv5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dataGainv5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.dataGainv5.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.dataGainv5.Name = "dataGainv5"
        Me.dataGainv5.Size = New System.Drawing.Size(75, 21)
        Me.dataGainv5.TabIndex = 46
        Me.dataGainv5.Tag = ""
        Me.dataGainv5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtResetAllPeq
        '
        Me.BtResetAllPeq.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtResetAllPeq.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtResetAllPeq.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtResetAllPeq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtResetAllPeq.ForeColor = System.Drawing.Color.White
        Me.BtResetAllPeq.Location = New System.Drawing.Point(106, 152)
        Me.BtResetAllPeq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtResetAllPeq.Name = "BtResetAllPeq"
        Me.BtResetAllPeq.Size = New System.Drawing.Size(113, 23)
        Me.BtResetAllPeq.TabIndex = 21
        Me.BtResetAllPeq.Text = "复位所有均衡"
        Me.BtResetAllPeq.UseVisualStyleBackColor = False
        '
        'TabPageInputAGroupBoxDelay
        '
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Label91)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Button68)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Button69)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Button70)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Button71)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.Label90)
        Me.TabPageInputAGroupBoxDelay.Controls.Add(Me.TextBox15)
        Me.TabPageInputAGroupBoxDelay.Location = New System.Drawing.Point(6, 463)
        Me.TabPageInputAGroupBoxDelay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputAGroupBoxDelay.Name = "TabPageInputAGroupBoxDelay"
        Me.TabPageInputAGroupBoxDelay.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputAGroupBoxDelay.Size = New System.Drawing.Size(107, 74)
        Me.TabPageInputAGroupBoxDelay.TabIndex = 38
        Me.TabPageInputAGroupBoxDelay.TabStop = False
        Me.TabPageInputAGroupBoxDelay.Visible = False
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(19, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(50, 16)
        Me.Label91.TabIndex = 28
        Me.Label91.Text = "延时"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Transparent
        Me.Button68.BackgroundImage = CType(resources.GetObject("Button68.BackgroundImage"), System.Drawing.Image)
        Me.Button68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Location = New System.Drawing.Point(65, 49)
        Me.Button68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(18, 17)
        Me.Button68.TabIndex = 5
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Transparent
        Me.Button69.BackgroundImage = CType(resources.GetObject("Button69.BackgroundImage"), System.Drawing.Image)
        Me.Button69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Location = New System.Drawing.Point(48, 49)
        Me.Button69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(18, 17)
        Me.Button69.TabIndex = 4
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Transparent
        Me.Button70.BackgroundImage = CType(resources.GetObject("Button70.BackgroundImage"), System.Drawing.Image)
        Me.Button70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.FlatAppearance.BorderSize = 0
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Location = New System.Drawing.Point(24, 49)
        Me.Button70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(18, 17)
        Me.Button70.TabIndex = 3
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Transparent
        Me.Button71.BackgroundImage = CType(resources.GetObject("Button71.BackgroundImage"), System.Drawing.Image)
        Me.Button71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Location = New System.Drawing.Point(7, 49)
        Me.Button71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(18, 17)
        Me.Button71.TabIndex = 2
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(86, 26)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(17, 12)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "ms"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(6, 22)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(76, 21)
        Me.TextBox15.TabIndex = 0
        Me.TextBox15.Text = "0.000"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.PbGain)
        Me.GroupBox8.Controls.Add(Me.PictureBoxGain)
        Me.GroupBox8.Controls.Add(Me.TextGain)
        Me.GroupBox8.Controls.Add(Me.BtInputAMute)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Location = New System.Drawing.Point(872, 71)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(84, 466)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Visible = False
        '
        'PbGain
        '
        Me.PbGain.BackColor = System.Drawing.Color.Transparent
        Me.PbGain.BackgroundImage = CType(resources.GetObject("PbGain.BackgroundImage"), System.Drawing.Image)
        Me.PbGain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PbGain.FlatAppearance.BorderSize = 0
        Me.PbGain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PbGain.Location = New System.Drawing.Point(40, 227)
        Me.PbGain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PbGain.Name = "PbGain"
        Me.PbGain.Size = New System.Drawing.Size(17, 25)
        Me.PbGain.TabIndex = 31
        Me.PbGain.UseVisualStyleBackColor = False
        '
        'PictureBoxGain
        '
        Me.PictureBoxGain.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBoxGain.Location = New System.Drawing.Point(14, 204)
        Me.PictureBoxGain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBoxGain.Name = "PictureBoxGain"
        Me.PictureBoxGain.Size = New System.Drawing.Size(58, 240)
        Me.PictureBoxGain.TabIndex = 4
        Me.PictureBoxGain.TabStop = False
        '
        'TextGain
        '
        Me.TextGain.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextGain.Location = New System.Drawing.Point(17, 115)
        Me.TextGain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextGain.MaxLength = 5
        Me.TextGain.Name = "TextGain"
        Me.TextGain.Size = New System.Drawing.Size(40, 21)
        Me.TextGain.TabIndex = 29
        Me.TextGain.Text = "+0.0"
        Me.TextGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtInputAMute
        '
        Me.BtInputAMute.BackColor = System.Drawing.Color.Maroon
        Me.BtInputAMute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputAMute.ForeColor = System.Drawing.Color.White
        Me.BtInputAMute.Location = New System.Drawing.Point(14, 30)
        Me.BtInputAMute.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtInputAMute.Name = "BtInputAMute"
        Me.BtInputAMute.Size = New System.Drawing.Size(58, 30)
        Me.BtInputAMute.TabIndex = 28
        Me.BtInputAMute.Text = "MUTE"
        Me.BtInputAMute.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(15, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 20)
        Me.Label46.TabIndex = 27
        Me.Label46.Text = "增益"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label47.Location = New System.Drawing.Point(56, 115)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 21)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "dB"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(869, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(87, 23)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "CHA"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.TabPageInputAPictureBox)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(847, 348)
        Me.Panel2.TabIndex = 17
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Silver
        Me.Label44.Location = New System.Drawing.Point(774, 326)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 12)
        Me.Label44.TabIndex = 31
        Me.Label44.Text = "20kHz"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Silver
        Me.Label43.Location = New System.Drawing.Point(707, 326)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 12)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "10kHz"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Silver
        Me.Label42.Location = New System.Drawing.Point(640, 326)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 29
        Me.Label42.Text = "5kHz"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Silver
        Me.Label41.Location = New System.Drawing.Point(555, 326)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 12)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "2kHz"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Silver
        Me.Label40.Location = New System.Drawing.Point(482, 326)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "1kHz"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Silver
        Me.Label39.Location = New System.Drawing.Point(412, 326)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 12)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "500Hz"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Silver
        Me.Label38.Location = New System.Drawing.Point(322, 326)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 12)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "200Hz"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Silver
        Me.Label37.Location = New System.Drawing.Point(251, 326)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 12)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "100Hz"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Silver
        Me.Label36.Location = New System.Drawing.Point(185, 326)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "50Hz"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Silver
        Me.Label35.Location = New System.Drawing.Point(98, 326)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "20Hz"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(3, 314)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 12)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "-18dB"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(3, 266)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 12)
        Me.Label33.TabIndex = 20
        Me.Label33.Text = "-12dB"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
