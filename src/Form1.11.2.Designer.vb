Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown105.TabIndex = 65
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown105.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown105.Visible = False
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.DecimalPlaces = 1
        Me.NumericUpDown106.Location = New System.Drawing.Point(58, 193)
        Me.NumericUpDown106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown106.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown106.TabIndex = 64
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown106.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.NumericUpDown106.Visible = False
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.DecimalPlaces = 1
        Me.NumericUpDown107.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown107.Location = New System.Drawing.Point(217, 172)
        Me.NumericUpDown107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown107.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown107.TabIndex = 61
        Me.NumericUpDown107.Tag = ""
        Me.NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown107.Visible = False
        '
        'NumericUpDown108
        '
        Me.NumericUpDown108.DecimalPlaces = 1
        Me.NumericUpDown108.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown108.Location = New System.Drawing.Point(139, 172)
        Me.NumericUpDown108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown108.TabIndex = 60
        Me.NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown108.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown108.Visible = False
        '
        'NumericUpDown109
        '
        Me.NumericUpDown109.DecimalPlaces = 1
        Me.NumericUpDown109.Location = New System.Drawing.Point(58, 172)
        Me.NumericUpDown109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown109.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown109.TabIndex = 59
        Me.NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown109.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        Me.NumericUpDown109.Visible = False
        '
        'NumericUpDown110
        '
        Me.NumericUpDown110.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown110.DecimalPlaces = 1
        Me.NumericUpDown110.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown110.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown110.Location = New System.Drawing.Point(217, 151)
        Me.NumericUpDown110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown110.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown110.TabIndex = 56
        Me.NumericUpDown110.Tag = ""
        Me.NumericUpDown110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown111.DecimalPlaces = 1
        Me.NumericUpDown111.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown111.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown111.Location = New System.Drawing.Point(139, 151)
        Me.NumericUpDown111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown111.TabIndex = 55
        Me.NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown111.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown112.DecimalPlaces = 1
        Me.NumericUpDown112.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown112.Location = New System.Drawing.Point(58, 151)
        Me.NumericUpDown112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown112.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown112.TabIndex = 54
        Me.NumericUpDown112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown112.Value = New Decimal(New Integer() {13768, 0, 0, 0})
        '
        'NumericUpDown113
        '
        Me.NumericUpDown113.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown113.DecimalPlaces = 1
        Me.NumericUpDown113.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown113.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown113.Location = New System.Drawing.Point(139, 109)
        Me.NumericUpDown113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown113.TabIndex = 45
        Me.NumericUpDown113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown113.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown114
        '
        Me.NumericUpDown114.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown114.DecimalPlaces = 1
        Me.NumericUpDown114.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown114.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown114.Location = New System.Drawing.Point(217, 130)
        Me.NumericUpDown114.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.NumericUpDown127.Value = New Decimal(New Integer() {30, 0, 0, 65536})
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
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button105.ForeColor = System.Drawing.Color.White
        Me.Button105.Location = New System.Drawing.Point(106, 152)
        Me.Button105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(113, 23)
        Me.Button105.TabIndex = 21
        Me.Button105.Text = "复位所有均衡"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Panel116)
        Me.GroupBox29.Controls.Add(Me.Panel115)
        Me.GroupBox29.Controls.Add(Me.ComboBox6)
        Me.GroupBox29.Controls.Add(Me.ComboBox5)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown134)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown135)
        Me.GroupBox29.Location = New System.Drawing.Point(119, 357)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox29.Size = New System.Drawing.Size(161, 180)
        Me.GroupBox29.TabIndex = 65
        Me.GroupBox29.TabStop = False
        '
        'Panel116
        '
        Me.Panel116.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel116.Controls.Add(Me.Label267)
        Me.Panel116.Location = New System.Drawing.Point(16, 91)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(129, 20)
        Me.Panel116.TabIndex = 111
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(0, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(129, 20)
        Me.Label267.TabIndex = 27
        Me.Label267.Text = "低通(高切)"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel115
        '
        Me.Panel115.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.allyuanjiao
        Me.Panel115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel115.Controls.Add(Me.Label268)
        Me.Panel115.Location = New System.Drawing.Point(16, 0)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(129, 20)
        Me.Panel115.TabIndex = 110
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Location = New System.Drawing.Point(0, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(129, 20)
        Me.Label268.TabIndex = 27
        Me.Label268.Text = "高通(低切)"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox6.ForeColor = System.Drawing.Color.White
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox6.Location = New System.Drawing.Point(39, 152)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox6.TabIndex = 65
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox5.ForeColor = System.Drawing.Color.White
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox5.Location = New System.Drawing.Point(39, 61)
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
        Me.NumericUpDown134.Location = New System.Drawing.Point(39, 120)
        Me.NumericUpDown134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown134.TabIndex = 61
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown134.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown135.DecimalPlaces = 1
        Me.NumericUpDown135.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown135.Location = New System.Drawing.Point(39, 29)
        Me.NumericUpDown135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown135.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown135.TabIndex = 58
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown135.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox32.Controls.Add(Me.Button113)
        Me.GroupBox32.Controls.Add(Me.PictureBox17)
        Me.GroupBox32.Controls.Add(Me.Button114)
        Me.GroupBox32.Controls.Add(Me.TextBox63)
        Me.GroupBox32.Controls.Add(Me.Label272)
        Me.GroupBox32.Controls.Add(Me.Label273)
        Me.GroupBox32.Location = New System.Drawing.Point(872, 71)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox32.Size = New System.Drawing.Size(84, 466)
        Me.GroupBox32.TabIndex = 62
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Visible = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Transparent
        Me.Button113.BackgroundImage = CType(resources.GetObject("Button113.BackgroundImage"), System.Drawing.Image)
        Me.Button113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button113.FlatAppearance.BorderSize = 0
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button113.Location = New System.Drawing.Point(40, 227)
        Me.Button113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(17, 25)
        Me.Button113.TabIndex = 37
        Me.Button113.UseVisualStyleBackColor = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox17.Location = New System.Drawing.Point(14, 158)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox17.TabIndex = 36
        Me.PictureBox17.TabStop = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Olive
        Me.Button114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button114.ForeColor = System.Drawing.Color.White
        Me.Button114.Location = New System.Drawing.Point(14, 69)
        Me.Button114.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(58, 30)
        Me.Button114.TabIndex = 35
        Me.Button114.Text = "Ø 180°"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'TextBox63
        '
        Me.TextBox63.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox63.Location = New System.Drawing.Point(17, 115)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox63.MaxLength = 5
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(40, 21)
        Me.TextBox63.TabIndex = 29
        Me.TextBox63.Text = "+0.0"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label272.ForeColor = System.Drawing.Color.White
        Me.Label272.Location = New System.Drawing.Point(15, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(56, 20)
        Me.Label272.TabIndex = 27
        Me.Label272.Text = "增益"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label273.Location = New System.Drawing.Point(56, 115)
        Me.Label273.Margin = New System.Windows.Forms.Padding(0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(17, 21)
        Me.Label273.TabIndex = 32
        Me.Label273.Text = "dB"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HFLabel
        '
        Me.HFLabel.BackColor = System.Drawing.Color.Black
        Me.HFLabel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HFLabel.ForeColor = System.Drawing.Color.Red
        Me.HFLabel.Location = New System.Drawing.Point(872, 16)
        Me.HFLabel.Name = "HFLabel"
        Me.HFLabel.Size = New System.Drawing.Size(96, 23)
        Me.HFLabel.TabIndex = 61
        Me.HFLabel.Text = "F1"
        Me.HFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel42.Location = New System.Drawing.Point(6, 6)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(847, 348)
        Me.Panel42.TabIndex = 60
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
        'HFEditBt
        '
        Me.HFEditBt.BackColor = System.Drawing.SystemColors.Highlight
        Me.HFEditBt.BackgroundImage = Global.ZalnoTro.My.Resources.Resources.EditName_All0
        Me.HFEditBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HFEditBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HFEditBt.FlatAppearance.BorderSize = 0
        Me.HFEditBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.HFEditBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HFEditBt.ForeColor = System.Drawing.Color.Black
        Me.HFEditBt.Location = New System.Drawing.Point(872, 44)
        Me.HFEditBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HFEditBt.Name = "HFEditBt"
        Me.HFEditBt.Size = New System.Drawing.Size(96, 23)
        Me.HFEditBt.TabIndex = 68
        Me.HFEditBt.Text = "编辑通道名称"
        Me.HFEditBt.UseVisualStyleBackColor = False
        '
        'TabPageOut2
        '
        Me.TabPageOut2.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageOut2.Controls.Add(Me.Button22)
        Me.TabPageOut2.Controls.Add(Me.Button103)
        Me.TabPageOut2.Controls.Add(Me.GroupBox59)
        Me.TabPageOut2.Controls.Add(Me.MFEditText)
        Me.TabPageOut2.Controls.Add(Me.GroupBox21)
        Me.TabPageOut2.Controls.Add(Me.GroupBox22)
        Me.TabPageOut2.Controls.Add(Me.GroupBox23)
        Me.TabPageOut2.Controls.Add(Me.GroupBox26)
        Me.TabPageOut2.Controls.Add(Me.MFLabel)
        Me.TabPageOut2.Controls.Add(Me.Panel38)
        Me.TabPageOut2.Controls.Add(Me.MFEditBt)
        Me.TabPageOut2.ForeColor = System.Drawing.Color.White
        Me.TabPageOut2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOut2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOut2.Name = "TabPageOut2"
        Me.TabPageOut2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOut2.Size = New System.Drawing.Size(976, 544)
        Me.TabPageOut2.TabIndex = 12
        Me.TabPageOut2.Text = "F2 EQ"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(774, 444)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 30)
        Me.Button22.TabIndex = 110
        Me.Button22.Text = "Ø 180°"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button103.ForeColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(774, 482)
        Me.Button103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(58, 30)
        Me.Button103.TabIndex = 28
        Me.Button103.Text = "MUTE"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Label117)
        Me.GroupBox59.Controls.Add(Me.Label118)
        Me.GroupBox59.Controls.Add(Me.Label119)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown184)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown185)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown186)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown187)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown188)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown189)
        Me.GroupBox59.ForeColor = System.Drawing.Color.White
        Me.GroupBox59.Location = New System.Drawing.Point(745, 357)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(200, 85)
        Me.GroupBox59.TabIndex = 109
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "All Pass  Hz          Q"
        Me.GroupBox59.Visible = False
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Olive
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(8, 58)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label117.Size = New System.Drawing.Size(25, 16)
        Me.Label117.TabIndex = 80
        Me.Label117.Text = "3"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Olive
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(8, 36)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label118.Size = New System.Drawing.Size(25, 16)
        Me.Label118.TabIndex = 79
        Me.Label118.Text = "2"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Olive
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(8, 16)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label119.Size = New System.Drawing.Size(25, 16)
        Me.Label119.TabIndex = 78
        Me.Label119.Text = "1"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown184
        '
        Me.NumericUpDown184.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown184.DecimalPlaces = 1
        Me.NumericUpDown184.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown184.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown184.Location = New System.Drawing.Point(118, 56)
        Me.NumericUpDown184.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown184.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown184.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown184.TabIndex = 77
        Me.NumericUpDown184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown184.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown185
        '
        Me.NumericUpDown185.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown185.DecimalPlaces = 1
        Me.NumericUpDown185.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown185.Location = New System.Drawing.Point(37, 56)
        Me.NumericUpDown185.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown185.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown185.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.NumericUpDown185.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown185.TabIndex = 76
        Me.NumericUpDown185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown185.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'NumericUpDown186
        '
        Me.NumericUpDown186.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown186.DecimalPlaces = 1
        Me.NumericUpDown186.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown186.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown186.Location = New System.Drawing.Point(118, 14)
        Me.NumericUpDown186.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown186.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown186.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown186.TabIndex = 73
        Me.NumericUpDown186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown186.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown187
        '
        Me.NumericUpDown187.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown187.DecimalPlaces = 1
        Me.NumericUpDown187.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown187.Location = New System.Drawing.Point(37, 14)
        Me.NumericUpDown187.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown187.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown187.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown187.Name = "NumericUpDown187"
        Me.NumericUpDown187.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown187.TabIndex = 72
        Me.NumericUpDown187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown187.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        '
        'NumericUpDown188
        '
        Me.NumericUpDown188.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown188.DecimalPlaces = 1
        Me.NumericUpDown188.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown188.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown188.Location = New System.Drawing.Point(118, 35)
        Me.NumericUpDown188.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown188.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown188.Name = "NumericUpDown188"
        Me.NumericUpDown188.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown188.TabIndex = 75
        Me.NumericUpDown188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown188.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown189
        '
        Me.NumericUpDown189.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown189.DecimalPlaces = 1
        Me.NumericUpDown189.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown189.Location = New System.Drawing.Point(37, 35)
        Me.NumericUpDown189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown189.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown189.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown189.TabIndex = 74
        Me.NumericUpDown189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown189.Value = New Decimal(New Integer() {114, 0, 0, 0})
        '
        'MFEditText
        '
        Me.MFEditText.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.MFEditText.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MFEditText.ForeColor = System.Drawing.Color.Red
        Me.MFEditText.Location = New System.Drawing.Point(872, 16)
        Me.MFEditText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MFEditText.Name = "MFEditText"
        Me.MFEditText.Size = New System.Drawing.Size(96, 26)
        Me.MFEditText.TabIndex = 106
        Me.MFEditText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MFEditText.Visible = False
        Me.MFEditText.WordWrap = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox21.Controls.Add(Me.Label189)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox21.Controls.Add(Me.Label190)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox21.Controls.Add(Me.Label191)
        Me.GroupBox21.Controls.Add(Me.Label192)
        Me.GroupBox21.Location = New System.Drawing.Point(744, 357)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox21.Size = New System.Drawing.Size(109, 180)
        Me.GroupBox21.TabIndex = 67
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Visible = False
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.DecimalPlaces = 1
        Me.NumericUpDown66.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown66.Location = New System.Drawing.Point(18, 146)
        Me.NumericUpDown66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown66.TabIndex = 67
        Me.NumericUpDown66.Tag = ""
        Me.NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown66.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(22, 128)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(71, 12)
        Me.Label189.TabIndex = 66
        Me.Label189.Text = "释放时间(s)"
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.DecimalPlaces = 1
        Me.NumericUpDown67.Location = New System.Drawing.Point(18, 98)
        Me.NumericUpDown67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown67.TabIndex = 65
        Me.NumericUpDown67.Tag = ""
        Me.NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown67.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(22, 80)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(77, 12)
        Me.Label190.TabIndex = 64
        Me.Label190.Text = "启动时间(ms)"
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.Location = New System.Drawing.Point(18, 50)
        Me.NumericUpDown68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {18, 0, 0, -2147483648})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown68.TabIndex = 63
        Me.NumericUpDown68.Tag = ""
        Me.NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown68.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(22, 33)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(71, 12)
        Me.Label191.TabIndex = 62
        Me.Label191.Text = "门限值(dBu)"
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label192.ForeColor = System.Drawing.Color.White
        Me.Label192.Location = New System.Drawing.Point(16, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(77, 20)
        Me.Label192.TabIndex = 28
        Me.Label192.Text = "限幅器"
    End Sub

End Class
