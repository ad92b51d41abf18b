Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown114.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.NumericUpDown114.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown114.TabIndex = 51
        Me.NumericUpDown114.Tag = ""
        Me.NumericUpDown114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown115
        '
        Me.NumericUpDown115.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown115.DecimalPlaces = 1
        Me.NumericUpDown115.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown115.Location = New System.Drawing.Point(58, 109)
        Me.NumericUpDown115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown115.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown115.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown115.TabIndex = 44
        Me.NumericUpDown115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown115.Value = New Decimal(New Integer() {3630, 0, 0, 0})
        '
        'NumericUpDown116
        '
        Me.NumericUpDown116.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown116.DecimalPlaces = 1
        Me.NumericUpDown116.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown116.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown116.Location = New System.Drawing.Point(139, 130)
        Me.NumericUpDown116.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.NumericUpDown116.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown116.TabIndex = 50
        Me.NumericUpDown116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown116.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown117
        '
        Me.NumericUpDown117.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown117.DecimalPlaces = 1
        Me.NumericUpDown117.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown117.Location = New System.Drawing.Point(58, 130)
        Me.NumericUpDown117.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown117.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.NumericUpDown117.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown117.TabIndex = 49
        Me.NumericUpDown117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown117.Value = New Decimal(New Integer() {8640, 0, 0, 0})
        '
        'NumericUpDown118
        '
        Me.NumericUpDown118.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown118.DecimalPlaces = 1
        Me.NumericUpDown118.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown118.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown118.Location = New System.Drawing.Point(217, 88)
        Me.NumericUpDown118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown118.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown118.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown118.TabIndex = 41
        Me.NumericUpDown118.Tag = ""
        Me.NumericUpDown118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown119
        '
        Me.NumericUpDown119.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown119.DecimalPlaces = 1
        Me.NumericUpDown119.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown119.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown119.Location = New System.Drawing.Point(139, 88)
        Me.NumericUpDown119.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown119.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown119.TabIndex = 40
        Me.NumericUpDown119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown119.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown120
        '
        Me.NumericUpDown120.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown120.DecimalPlaces = 1
        Me.NumericUpDown120.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown120.Location = New System.Drawing.Point(58, 88)
        Me.NumericUpDown120.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown120.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        Me.NumericUpDown120.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown120.TabIndex = 39
        Me.NumericUpDown120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown120.Value = New Decimal(New Integer() {1530, 0, 0, 0})
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown121.DecimalPlaces = 1
        Me.NumericUpDown121.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown121.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown121.Location = New System.Drawing.Point(217, 67)
        Me.NumericUpDown121.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown121.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown121.TabIndex = 36
        Me.NumericUpDown121.Tag = ""
        Me.NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown122.DecimalPlaces = 1
        Me.NumericUpDown122.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown122.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown122.Location = New System.Drawing.Point(139, 67)
        Me.NumericUpDown122.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown122.TabIndex = 35
        Me.NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown122.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown123.DecimalPlaces = 1
        Me.NumericUpDown123.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown123.Location = New System.Drawing.Point(58, 67)
        Me.NumericUpDown123.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown123.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown123.TabIndex = 34
        Me.NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown123.Value = New Decimal(New Integer() {642, 0, 0, 0})
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown124.DecimalPlaces = 1
        Me.NumericUpDown124.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown124.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown124.Location = New System.Drawing.Point(217, 46)
        Me.NumericUpDown124.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown124.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown124.TabIndex = 31
        Me.NumericUpDown124.Tag = ""
        Me.NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown125.DecimalPlaces = 1
        Me.NumericUpDown125.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown125.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown125.Location = New System.Drawing.Point(139, 46)
        Me.NumericUpDown125.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown125.TabIndex = 30
        Me.NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown125.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown126.DecimalPlaces = 1
        Me.NumericUpDown126.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown126.Location = New System.Drawing.Point(58, 46)
        Me.NumericUpDown126.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown126.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown126.TabIndex = 29
        Me.NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown126.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown127.DecimalPlaces = 1
        Me.NumericUpDown127.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown127.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown127.Location = New System.Drawing.Point(139, 4)
        Me.NumericUpDown127.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown127.TabIndex = 19
        Me.NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown127.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown128.DecimalPlaces = 1
        Me.NumericUpDown128.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown128.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown128.Location = New System.Drawing.Point(217, 25)
        Me.NumericUpDown128.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown128.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown128.TabIndex = 26
        Me.NumericUpDown128.Tag = ""
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown129.DecimalPlaces = 1
        Me.NumericUpDown129.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown129.Location = New System.Drawing.Point(58, 4)
        Me.NumericUpDown129.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown129.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown129.TabIndex = 16
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown129.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown130.DecimalPlaces = 1
        Me.NumericUpDown130.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown130.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown130.Location = New System.Drawing.Point(139, 25)
        Me.NumericUpDown130.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown130.TabIndex = 25
        Me.NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown130.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown131.DecimalPlaces = 1
        Me.NumericUpDown131.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown131.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown131.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown131.TabIndex = 24
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown131.Value = New Decimal(New Integer() {114, 0, 0, 0})
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown132.DecimalPlaces = 1
        Me.NumericUpDown132.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown132.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown132.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown132.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown132.TabIndex = 20
        Me.NumericUpDown132.Tag = ""
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown133.DecimalPlaces = 1
        Me.NumericUpDown133.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown133.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown133.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown133.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown133.TabIndex = 46
        Me.NumericUpDown133.Tag = ""
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(307, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(102, 20)
        Me.Label86.TabIndex = 52
        Me.Label86.Text = "类型"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label265.ForeColor = System.Drawing.Color.White
        Me.Label265.Location = New System.Drawing.Point(151, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(75, 20)
        Me.Label265.TabIndex = 50
        Me.Label265.Text = "Q值"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Location = New System.Drawing.Point(229, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(75, 20)
        Me.Label266.TabIndex = 51
        Me.Label266.Text = "增益(dB)"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label264.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Location = New System.Drawing.Point(70, 0)
        Me.Label264.Margin = New System.Windows.Forms.Padding(0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(78, 20)
        Me.Label264.TabIndex = 49
        Me.Label264.Text = "中心频率(Hz)"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxHLP
        '
        Me.GroupBoxHLP.Controls.Add(Me.ComboBox6)
        Me.GroupBoxHLP.Controls.Add(Me.ComboBox5)
        Me.GroupBoxHLP.Controls.Add(Me.NumericUpDown134)
        Me.GroupBoxHLP.Controls.Add(Me.Label267)
        Me.GroupBoxHLP.Controls.Add(Me.NumericUpDown135)
        Me.GroupBoxHLP.Controls.Add(Me.Label268)
        Me.GroupBoxHLP.Location = New System.Drawing.Point(79, 367)
        Me.GroupBoxHLP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHLP.Name = "GroupBoxHLP"
        Me.GroupBoxHLP.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHLP.Size = New System.Drawing.Size(151, 180)
        Me.GroupBoxHLP.TabIndex = 67
        Me.GroupBoxHLP.TabStop = False
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox6.ForeColor = System.Drawing.Color.White
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox6.Location = New System.Drawing.Point(23, 152)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox6.TabIndex = 65
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox5.ForeColor = System.Drawing.Color.White
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox5.Location = New System.Drawing.Point(23, 61)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox5.TabIndex = 64
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown134.DecimalPlaces = 1
        Me.NumericUpDown134.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown134.Location = New System.Drawing.Point(23, 120)
        Me.NumericUpDown134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown134.TabIndex = 61
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown134.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(10, 91)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(129, 20)
        Me.Label267.TabIndex = 59
        Me.Label267.Text = "低通(高切)"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown135.DecimalPlaces = 1
        Me.NumericUpDown135.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown135.Location = New System.Drawing.Point(23, 29)
        Me.NumericUpDown135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown135.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown135.TabIndex = 58
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown135.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Location = New System.Drawing.Point(10, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(129, 20)
        Me.Label268.TabIndex = 28
        Me.Label268.Text = "高通(低切)"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Label275)
        Me.Panel42.Controls.Add(Me.Label276)
        Me.Panel42.Controls.Add(Me.Label277)
        Me.Panel42.Controls.Add(Me.Label278)
        Me.Panel42.Controls.Add(Me.Label279)
        Me.Panel42.Controls.Add(Me.Label280)
        Me.Panel42.Controls.Add(Me.Label281)
        Me.Panel42.Controls.Add(Me.Label282)
        Me.Panel42.Controls.Add(Me.Label283)
        Me.Panel42.Controls.Add(Me.Label284)
        Me.Panel42.Controls.Add(Me.Label285)
        Me.Panel42.Controls.Add(Me.Label286)
        Me.Panel42.Controls.Add(Me.Label287)
        Me.Panel42.Controls.Add(Me.Label288)
        Me.Panel42.Controls.Add(Me.Label289)
        Me.Panel42.Controls.Add(Me.Label290)
        Me.Panel42.Controls.Add(Me.Label291)
        Me.Panel42.Controls.Add(Me.PictureBox18)
        Me.Panel42.Location = New System.Drawing.Point(78, 13)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(847, 348)
        Me.Panel42.TabIndex = 61
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Silver
        Me.Label275.Location = New System.Drawing.Point(774, 326)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(35, 12)
        Me.Label275.TabIndex = 31
        Me.Label275.Text = "20kHz"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Silver
        Me.Label276.Location = New System.Drawing.Point(707, 326)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(35, 12)
        Me.Label276.TabIndex = 30
        Me.Label276.Text = "10kHz"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Silver
        Me.Label277.Location = New System.Drawing.Point(640, 326)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(29, 12)
        Me.Label277.TabIndex = 29
        Me.Label277.Text = "5kHz"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Silver
        Me.Label278.Location = New System.Drawing.Point(555, 326)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(29, 12)
        Me.Label278.TabIndex = 28
        Me.Label278.Text = "2kHz"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.Silver
        Me.Label279.Location = New System.Drawing.Point(482, 326)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(29, 12)
        Me.Label279.TabIndex = 27
        Me.Label279.Text = "1kHz"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Silver
        Me.Label280.Location = New System.Drawing.Point(412, 326)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(35, 12)
        Me.Label280.TabIndex = 26
        Me.Label280.Text = "500Hz"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Silver
        Me.Label281.Location = New System.Drawing.Point(322, 326)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(35, 12)
        Me.Label281.TabIndex = 25
        Me.Label281.Text = "200Hz"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Silver
        Me.Label282.Location = New System.Drawing.Point(251, 326)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(35, 12)
        Me.Label282.TabIndex = 24
        Me.Label282.Text = "100Hz"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Silver
        Me.Label283.Location = New System.Drawing.Point(185, 326)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(29, 12)
        Me.Label283.TabIndex = 23
        Me.Label283.Text = "50Hz"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Silver
        Me.Label284.Location = New System.Drawing.Point(98, 326)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(29, 12)
        Me.Label284.TabIndex = 22
        Me.Label284.Text = "20Hz"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label285.Location = New System.Drawing.Point(3, 314)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(35, 12)
        Me.Label285.TabIndex = 21
        Me.Label285.Text = "-18dB"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label286.Location = New System.Drawing.Point(3, 266)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(35, 12)
        Me.Label286.TabIndex = 20
        Me.Label286.Text = "-12dB"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label287.Location = New System.Drawing.Point(9, 213)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(29, 12)
        Me.Label287.TabIndex = 19
        Me.Label287.Text = "-6dB"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label288.Location = New System.Drawing.Point(15, 160)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(23, 12)
        Me.Label288.TabIndex = 18
        Me.Label288.Text = "0dB"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label289.Location = New System.Drawing.Point(9, 106)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(29, 12)
        Me.Label289.TabIndex = 17
        Me.Label289.Text = "+6dB"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label290.Location = New System.Drawing.Point(3, 55)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(35, 12)
        Me.Label290.TabIndex = 16
        Me.Label290.Text = "+12dB"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(3, 4)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(35, 12)
        Me.Label291.TabIndex = 15
        Me.Label291.Text = "+18dB"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox18.Location = New System.Drawing.Point(40, 8)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(793, 313)
        Me.PictureBox18.TabIndex = 13
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.WaitOnLoad = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel33.Controls.Add(Me.EqTiShi)
        Me.Panel33.Controls.Add(Me.LabelStatus)
        Me.Panel33.ForeColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(2, 641)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1004, 20)
        Me.Panel33.TabIndex = 35
        Me.Panel33.Visible = False
        '
        'EqTiShi
        '
        Me.EqTiShi.AutoSize = True
        Me.EqTiShi.Location = New System.Drawing.Point(739, 3)
        Me.EqTiShi.Name = "EqTiShi"
        Me.EqTiShi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EqTiShi.Size = New System.Drawing.Size(215, 12)
        Me.EqTiShi.TabIndex = 1
        Me.EqTiShi.Text = "按住左键调频率和增益，按住右键调Q值"
        Me.EqTiShi.Visible = False
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Font = New System.Drawing.Font("黑体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelStatus.ForeColor = System.Drawing.Color.Red
        Me.LabelStatus.Location = New System.Drawing.Point(6, 3)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(134, 12)
        Me.LabelStatus.TabIndex = 0
        Me.LabelStatus.Text = "已经最大: -15 to 15"
        '
        'GroupBoxTest
        '
        Me.GroupBoxTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxTest.Controls.Add(Me.BtClearAll)
        Me.GroupBoxTest.Controls.Add(Me.Button81)
        Me.GroupBoxTest.Controls.Add(Me.Test1)
        Me.GroupBoxTest.Controls.Add(Me.Button82)
        Me.GroupBoxTest.Controls.Add(Me.Test0)
        Me.GroupBoxTest.Controls.Add(Me.BtClear)
        Me.GroupBoxTest.Controls.Add(Me.Test)
        Me.GroupBoxTest.Controls.Add(Me.AlwaysSendCheckBox)
        Me.GroupBoxTest.Controls.Add(Me.TestText)
        Me.GroupBoxTest.Controls.Add(Me.Button44)
        Me.GroupBoxTest.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxTest.Name = "GroupBoxTest"
        Me.GroupBoxTest.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxTest.TabIndex = 36
        Me.GroupBoxTest.TabStop = False
        '
        'BtClearAll
        '
        Me.BtClearAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClearAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClearAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClearAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClearAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClearAll.ForeColor = System.Drawing.Color.White
        Me.BtClearAll.Location = New System.Drawing.Point(451, 501)
        Me.BtClearAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClearAll.Name = "BtClearAll"
        Me.BtClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClearAll.Size = New System.Drawing.Size(205, 29)
        Me.BtClearAll.TabIndex = 43
        Me.BtClearAll.Text = "ClearAll"
        Me.BtClearAll.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button81.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(369, 27)
        Me.Button81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button81.Name = "Button81"
        Me.Button81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button81.Size = New System.Drawing.Size(115, 29)
        Me.Button81.TabIndex = 42
        Me.Button81.Text = "Clear发送的数据"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Test1
        '
        Me.Test1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test1.ForeColor = System.Drawing.Color.White
        Me.Test1.Location = New System.Drawing.Point(369, 75)
        Me.Test1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test1.Multiline = True
        Me.Test1.Name = "Test1"
        Me.Test1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test1.Size = New System.Drawing.Size(115, 422)
        Me.Test1.TabIndex = 41
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button82.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(504, 27)
        Me.Button82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button82.Name = "Button82"
        Me.Button82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button82.Size = New System.Drawing.Size(115, 29)
        Me.Button82.TabIndex = 40
        Me.Button82.Text = "Clear接收的数据"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Test0
        '
        Me.Test0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test0.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test0.ForeColor = System.Drawing.Color.White
        Me.Test0.Location = New System.Drawing.Point(504, 75)
        Me.Test0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test0.Multiline = True
        Me.Test0.Name = "Test0"
        Me.Test0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test0.Size = New System.Drawing.Size(115, 422)
        Me.Test0.TabIndex = 39
        '
        'BtClear
        '
        Me.BtClear.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClear.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear.ForeColor = System.Drawing.Color.White
        Me.BtClear.Location = New System.Drawing.Point(625, 27)
        Me.BtClear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClear.Name = "BtClear"
        Me.BtClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClear.Size = New System.Drawing.Size(115, 29)
        Me.BtClear.TabIndex = 38
        Me.BtClear.Text = "Clear接收的数据"
        Me.BtClear.UseVisualStyleBackColor = False
        '
        'Test
        '
        Me.Test.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test.ForeColor = System.Drawing.Color.White
        Me.Test.Location = New System.Drawing.Point(625, 75)
        Me.Test.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test.Multiline = True
        Me.Test.Name = "Test"
        Me.Test.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test.Size = New System.Drawing.Size(115, 422)
        Me.Test.TabIndex = 37
        '
        'AlwaysSendCheckBox
        '
        Me.AlwaysSendCheckBox.AutoSize = True
        Me.AlwaysSendCheckBox.Checked = True
        Me.AlwaysSendCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlwaysSendCheckBox.ForeColor = System.Drawing.Color.White
        Me.AlwaysSendCheckBox.Location = New System.Drawing.Point(125, 18)
        Me.AlwaysSendCheckBox.Name = "AlwaysSendCheckBox"
        Me.AlwaysSendCheckBox.Size = New System.Drawing.Size(144, 16)
        Me.AlwaysSendCheckBox.TabIndex = 36
        Me.AlwaysSendCheckBox.Text = "打开后一直发送0000？"
        Me.AlwaysSendCheckBox.UseVisualStyleBackColor = True
        '
        'TestText
        '
        Me.TestText.Location = New System.Drawing.Point(773, 79)
        Me.TestText.Margin = New System.Windows.Forms.Padding(2)
        Me.TestText.Multiline = True
        Me.TestText.Name = "TestText"
        Me.TestText.Size = New System.Drawing.Size(220, 75)
        Me.TestText.TabIndex = 1
        Me.TestText.Text = "0615 0 01 0"
        '
        'GroupBoxSystem
        '
        Me.GroupBoxSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxSystem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox50)
        Me.GroupBoxSystem.Controls.Add(Me.DeviceMcuIdSn)
        Me.GroupBoxSystem.Controls.Add(Me.sysHighResetBt)
        Me.GroupBoxSystem.Controls.Add(Me.PanelTestModeSn)
        Me.GroupBoxSystem.Controls.Add(Me.BtTestMode)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox47)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBoxDevice)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox45)
        Me.GroupBoxSystem.Controls.Add(Me.DigitalOutSelect)
        Me.GroupBoxSystem.Controls.Add(Me.Label658)
        Me.GroupBoxSystem.Controls.Add(Me.UsbWiFiSelect)
        Me.GroupBoxSystem.Controls.Add(Me.Label657)
        Me.GroupBoxSystem.Controls.Add(Me.DigitalSourceSelect)
        Me.GroupBoxSystem.Controls.Add(Me.Label656)
        Me.GroupBoxSystem.Controls.Add(Me.Button272)
        Me.GroupBoxSystem.Controls.Add(Me.Button273)
        Me.GroupBoxSystem.Controls.Add(Me.Button274)
        Me.GroupBoxSystem.Controls.Add(Me.Button275)
        Me.GroupBoxSystem.Controls.Add(Me.WiFiSNText)
        Me.GroupBoxSystem.Controls.Add(Me.WiFiNameText)
        Me.GroupBoxSystem.Controls.Add(Me.Label575)
        Me.GroupBoxSystem.Controls.Add(Me.Label576)
        Me.GroupBoxSystem.Controls.Add(Me.sysWiFiChangeBt)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox56)
        Me.GroupBoxSystem.Controls.Add(Me.PowerBt)
        Me.GroupBoxSystem.Controls.Add(Me.sysLockBt)
        Me.GroupBoxSystem.Controls.Add(Me.Button71)
        Me.GroupBoxSystem.Controls.Add(Me.Button72)
        Me.GroupBoxSystem.Controls.Add(Me.Button73)
        Me.GroupBoxSystem.Controls.Add(Me.Button74)
        Me.GroupBoxSystem.Controls.Add(Me.Label62)
        Me.GroupBoxSystem.Controls.Add(Me.sysResetBt)
        Me.GroupBoxSystem.Controls.Add(Me.Button70)
        Me.GroupBoxSystem.Controls.Add(Me.Button69)
        Me.GroupBoxSystem.Controls.Add(Me.Button68)
        Me.GroupBoxSystem.Controls.Add(Me.Button67)
        Me.GroupBoxSystem.Controls.Add(Me.Label60)
        Me.GroupBoxSystem.Controls.Add(Me.Panel1)
        Me.GroupBoxSystem.Controls.Add(Me.Panel2)
        Me.GroupBoxSystem.Controls.Add(Me.Panel4)
        Me.GroupBoxSystem.Controls.Add(Me.Panel6)
        Me.GroupBoxSystem.Controls.Add(Me.Label53)
        Me.GroupBoxSystem.Controls.Add(Me.Label55)
        Me.GroupBoxSystem.Controls.Add(Me.Label56)
        Me.GroupBoxSystem.Controls.Add(Me.Label57)
        Me.GroupBoxSystem.Controls.Add(Me.Label18)
        Me.GroupBoxSystem.Controls.Add(Me.Label17)
        Me.GroupBoxSystem.Controls.Add(Me.Button62)
        Me.GroupBoxSystem.Controls.Add(Me.Button63)
        Me.GroupBoxSystem.Controls.Add(Me.Button60)
        Me.GroupBoxSystem.Controls.Add(Me.Button61)
        Me.GroupBoxSystem.Controls.Add(Me.Button58)
        Me.GroupBoxSystem.Controls.Add(Me.Button59)
        Me.GroupBoxSystem.Controls.Add(Me.Button55)
        Me.GroupBoxSystem.Controls.Add(Me.Button56)
        Me.GroupBoxSystem.Controls.Add(Me.Button52)
        Me.GroupBoxSystem.Controls.Add(Me.Button53)
        Me.GroupBoxSystem.Controls.Add(Me.Button54)
        Me.GroupBoxSystem.Controls.Add(Me.Button49)
        Me.GroupBoxSystem.Controls.Add(Me.Button50)
        Me.GroupBoxSystem.Controls.Add(Me.Button51)
        Me.GroupBoxSystem.Controls.Add(Me.Button43)
        Me.GroupBoxSystem.Controls.Add(Me.Button46)
        Me.GroupBoxSystem.Controls.Add(Me.Button47)
        Me.GroupBoxSystem.Controls.Add(Me.Button40)
        Me.GroupBoxSystem.Controls.Add(Me.Button42)
        Me.GroupBoxSystem.Controls.Add(Me.Panel48)
        Me.GroupBoxSystem.Controls.Add(Me.Panel27)
        Me.GroupBoxSystem.Controls.Add(Me.Panel22)
        Me.GroupBoxSystem.Controls.Add(Me.Panel17)
        Me.GroupBoxSystem.Controls.Add(Me.Button45)
        Me.GroupBoxSystem.Controls.Add(Me.Label83)
        Me.GroupBoxSystem.Controls.Add(Me.Button48)
        Me.GroupBoxSystem.Controls.Add(Me.Button41)
        Me.GroupBoxSystem.Controls.Add(Me.Button37)
        Me.GroupBoxSystem.Controls.Add(Me.Label26)
        Me.GroupBoxSystem.Controls.Add(Me.Button38)
        Me.GroupBoxSystem.Controls.Add(Me.Button39)
        Me.GroupBoxSystem.Controls.Add(Me.Label81)
        Me.GroupBoxSystem.Controls.Add(Me.Label72)
        Me.GroupBoxSystem.Controls.Add(Me.SysRoute)
        Me.GroupBoxSystem.Controls.Add(Me.Button57)
        Me.GroupBoxSystem.Controls.Add(Me.SysInputChaGainBt)
        Me.GroupBoxSystem.Controls.Add(Me.SysInputChaPeqBt)
        Me.GroupBoxSystem.Controls.Add(Me.Panel37)
        Me.GroupBoxSystem.Controls.Add(Me.Panel20)
        Me.GroupBoxSystem.Controls.Add(Me.Panel34)
        Me.GroupBoxSystem.Controls.Add(Me.Panel25)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox2)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox3)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox61)
        Me.GroupBoxSystem.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxSystem.Name = "GroupBoxSystem"
        Me.GroupBoxSystem.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxSystem.TabIndex = 37
        Me.GroupBoxSystem.TabStop = False
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.sysSetPre9)
        Me.GroupBox50.ForeColor = System.Drawing.Color.White
        Me.GroupBox50.Location = New System.Drawing.Point(510, 408)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(167, 53)
        Me.GroupBox50.TabIndex = 328
        Me.GroupBox50.TabStop = False
        '
        'sysSetPre9
        '
        Me.sysSetPre9.BackgroundImage = CType(resources.GetObject("sysSetPre9.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre9.ContextMenuStrip = Me.ReNameContextMenuStripPre9
        Me.sysSetPre9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre9.FlatAppearance.BorderSize = 0
        Me.sysSetPre9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre9.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre9.Location = New System.Drawing.Point(18, 19)
        Me.sysSetPre9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre9.Name = "sysSetPre9"
        Me.sysSetPre9.Size = New System.Drawing.Size(130, 23)
        Me.sysSetPre9.TabIndex = 137
        Me.sysSetPre9.Text = "上一次数据"
        Me.sysSetPre9.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre9
        '
        Me.ReNameContextMenuStripPre9.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre9.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre9})
        Me.ReNameContextMenuStripPre9.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre9.ShowImageMargin = False
        Me.ReNameContextMenuStripPre9.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre9
        '
        Me.ReNamePre9.ForeColor = System.Drawing.Color.White
        Me.ReNamePre9.Name = "ReNamePre9"
        Me.ReNamePre9.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre9.Text = "重命名"
        '
        'DeviceMcuIdSn
        '
        Me.DeviceMcuIdSn.AutoSize = True
        Me.DeviceMcuIdSn.ForeColor = System.Drawing.Color.White
        Me.DeviceMcuIdSn.Location = New System.Drawing.Point(815, 327)
        Me.DeviceMcuIdSn.Name = "DeviceMcuIdSn"
        Me.DeviceMcuIdSn.Size = New System.Drawing.Size(167, 12)
        Me.DeviceMcuIdSn.TabIndex = 327
        Me.DeviceMcuIdSn.Text = "SN:430731393532554E05D5FF38"
        Me.DeviceMcuIdSn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeviceMcuIdSn.Visible = False
        '
        'sysHighResetBt
        '
        Me.sysHighResetBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysHighResetBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysHighResetBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysHighResetBt.FlatAppearance.BorderSize = 0
        Me.sysHighResetBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysHighResetBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysHighResetBt.ForeColor = System.Drawing.Color.Black
        Me.sysHighResetBt.Location = New System.Drawing.Point(851, 141)
        Me.sysHighResetBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysHighResetBt.Name = "sysHighResetBt"
        Me.sysHighResetBt.Size = New System.Drawing.Size(75, 37)
        Me.sysHighResetBt.TabIndex = 326
        Me.sysHighResetBt.Text = "Advanced" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RESET"
        Me.sysHighResetBt.UseVisualStyleBackColor = False
        Me.sysHighResetBt.Visible = False
        '
        'PanelTestModeSn
        '
        Me.PanelTestModeSn.Controls.Add(Me.Label702)
        Me.PanelTestModeSn.Controls.Add(Me.BtTestModeSnCancle)
        Me.PanelTestModeSn.Controls.Add(Me.BtTestModeSnOK)
        Me.PanelTestModeSn.Controls.Add(Me.TextBoxTestModeSn)
        Me.PanelTestModeSn.Location = New System.Drawing.Point(392, 120)
        Me.PanelTestModeSn.Name = "PanelTestModeSn"
        Me.PanelTestModeSn.Size = New System.Drawing.Size(220, 175)
        Me.PanelTestModeSn.TabIndex = 325
        Me.PanelTestModeSn.Visible = False
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.ForeColor = System.Drawing.Color.White
        Me.Label702.Location = New System.Drawing.Point(28, 45)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(143, 12)
        Me.Label702.TabIndex = 74
        Me.Label702.Text = "Please enter passwords:"
        '
        'BtTestModeSnCancle
        '
        Me.BtTestModeSnCancle.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtTestModeSnCancle.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestModeSnCancle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtTestModeSnCancle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestModeSnCancle.ForeColor = System.Drawing.Color.White
        Me.BtTestModeSnCancle.Location = New System.Drawing.Point(131, 134)
        Me.BtTestModeSnCancle.Name = "BtTestModeSnCancle"
        Me.BtTestModeSnCancle.Size = New System.Drawing.Size(58, 23)
        Me.BtTestModeSnCancle.TabIndex = 73
        Me.BtTestModeSnCancle.Text = "CANCLE"
        Me.BtTestModeSnCancle.UseVisualStyleBackColor = False
        '
        'BtTestModeSnOK
        '
        Me.BtTestModeSnOK.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtTestModeSnOK.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestModeSnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtTestModeSnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestModeSnOK.ForeColor = System.Drawing.Color.White
        Me.BtTestModeSnOK.Location = New System.Drawing.Point(30, 134)
        Me.BtTestModeSnOK.Name = "BtTestModeSnOK"
        Me.BtTestModeSnOK.Size = New System.Drawing.Size(58, 23)
        Me.BtTestModeSnOK.TabIndex = 69
        Me.BtTestModeSnOK.Text = "OK"
        Me.BtTestModeSnOK.UseVisualStyleBackColor = False
        '
        'TextBoxTestModeSn
        '
        Me.TextBoxTestModeSn.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextBoxTestModeSn.ForeColor = System.Drawing.Color.White
        Me.TextBoxTestModeSn.Location = New System.Drawing.Point(30, 80)
        Me.TextBoxTestModeSn.MaxLength = 16
        Me.TextBoxTestModeSn.Name = "TextBoxTestModeSn"
        Me.TextBoxTestModeSn.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxTestModeSn.TabIndex = 67
        Me.TextBoxTestModeSn.UseSystemPasswordChar = True
        '
        'BtTestMode
        '
        Me.BtTestMode.BackColor = System.Drawing.Color.Gray
        Me.BtTestMode.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.BtTestMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTestMode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestMode.ForeColor = System.Drawing.Color.White
        Me.BtTestMode.Location = New System.Drawing.Point(851, 30)
        Me.BtTestMode.Name = "BtTestMode"
        Me.BtTestMode.Size = New System.Drawing.Size(72, 71)
        Me.BtTestMode.TabIndex = 324
        Me.BtTestMode.Text = "Test Mode"
        Me.BtTestMode.UseVisualStyleBackColor = False
        '
        'ContextMenuStripForDevice
        '
        Me.ContextMenuStripForDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ContextMenuStripForDevice.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuStripForDevice.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AnalogToolStripMenuItem})
        Me.ContextMenuStripForDevice.Name = "ReNameContextMenuStripPre1"
        Me.ContextMenuStripForDevice.ShowImageMargin = False
        Me.ContextMenuStripForDevice.Size = New System.Drawing.Size(100, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripMenuItem1.Text = "重命名"
        '
        'AnalogToolStripMenuItem
        '
        Me.AnalogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalogToolStripMenuItem1, Me.DigitalLToolStripMenuItem1, Me.DigitalRToolStripMenuItem1})
        Me.AnalogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AnalogToolStripMenuItem.Name = "AnalogToolStripMenuItem"
        Me.AnalogToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.AnalogToolStripMenuItem.Text = "输入模式"
        '
        'AnalogToolStripMenuItem1
        '
        Me.AnalogToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.AnalogToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.AnalogToolStripMenuItem1.Name = "AnalogToolStripMenuItem1"
        Me.AnalogToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.AnalogToolStripMenuItem1.Text = "Analog"
        '
        'DigitalLToolStripMenuItem1
        '
        Me.DigitalLToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.DigitalLToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.DigitalLToolStripMenuItem1.Name = "DigitalLToolStripMenuItem1"
        Me.DigitalLToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.DigitalLToolStripMenuItem1.Text = "Digital L"
        '
        'DigitalRToolStripMenuItem1
        '
        Me.DigitalRToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.DigitalRToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.DigitalRToolStripMenuItem1.Name = "DigitalRToolStripMenuItem1"
        Me.DigitalRToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.DigitalRToolStripMenuItem1.Text = "Digital R"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.FixDeviceIdBt)
        Me.GroupBox47.Controls.Add(Me.CurrentDeviceId)
        Me.GroupBox47.ForeColor = System.Drawing.Color.White
        Me.GroupBox47.Location = New System.Drawing.Point(835, 203)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(115, 62)
        Me.GroupBox47.TabIndex = 288
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "修改当前设备的ID"
        '
        'FixDeviceIdBt
        '
        Me.FixDeviceIdBt.Enabled = False
        Me.FixDeviceIdBt.ForeColor = System.Drawing.Color.Black
        Me.FixDeviceIdBt.Location = New System.Drawing.Point(53, 25)
        Me.FixDeviceIdBt.Margin = New System.Windows.Forms.Padding(2)
        Me.FixDeviceIdBt.Name = "FixDeviceIdBt"
        Me.FixDeviceIdBt.Size = New System.Drawing.Size(55, 21)
        Me.FixDeviceIdBt.TabIndex = 287
        Me.FixDeviceIdBt.Text = "修改"
        Me.FixDeviceIdBt.UseVisualStyleBackColor = True
        '
        'CurrentDeviceId
        '
        Me.CurrentDeviceId.Location = New System.Drawing.Point(8, 25)
        Me.CurrentDeviceId.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.CurrentDeviceId.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CurrentDeviceId.Name = "CurrentDeviceId"
        Me.CurrentDeviceId.Size = New System.Drawing.Size(40, 21)
        Me.CurrentDeviceId.TabIndex = 286
        Me.CurrentDeviceId.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBoxDevice
        '
        Me.GroupBoxDevice.Controls.Add(Me.portnamebox)
        Me.GroupBoxDevice.Controls.Add(Me.SearchMaxNum)
        Me.GroupBoxDevice.Controls.Add(Me.Label696)
        Me.GroupBoxDevice.Controls.Add(Me.baudratebox)
        Me.GroupBoxDevice.Controls.Add(Me.PanelDevice)
        Me.GroupBoxDevice.Controls.Add(Me.ComboBoxDeviceId)
        Me.GroupBoxDevice.Controls.Add(Me.Connect)
    End Sub

End Class
