Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"Bypass", "高通", "低通", "带通", "带阻", "全通", "Others"})
        Me.ComboBox45.Location = New System.Drawing.Point(5, 31)
        Me.ComboBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox45.TabIndex = 64
        '
        'NumericUpDown325
        '
        Me.NumericUpDown325.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown325.DecimalPlaces = 1
        Me.NumericUpDown325.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown325.Location = New System.Drawing.Point(115, 74)
        Me.NumericUpDown325.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown325.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown325.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown325.Name = "NumericUpDown325"
        Me.NumericUpDown325.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown325.TabIndex = 61
        Me.NumericUpDown325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown325.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label689
        '
        Me.Label689.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label689.ForeColor = System.Drawing.Color.White
        Me.Label689.Location = New System.Drawing.Point(24, 54)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(55, 20)
        Me.Label689.TabIndex = 68
        Me.Label689.Text = "HPF(Hz)"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label690
        '
        Me.Label690.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label690.ForeColor = System.Drawing.Color.White
        Me.Label690.Location = New System.Drawing.Point(21, 11)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(60, 20)
        Me.Label690.TabIndex = 28
        Me.Label690.Text = "FIR Type"
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.NumericUpDown320)
        Me.GroupBox38.Controls.Add(Me.Label677)
        Me.GroupBox38.Controls.Add(Me.Button358)
        Me.GroupBox38.Controls.Add(Me.Label678)
        Me.GroupBox38.Controls.Add(Me.ComboBox40)
        Me.GroupBox38.Controls.Add(Me.Button359)
        Me.GroupBox38.Controls.Add(Me.Label679)
        Me.GroupBox38.Controls.Add(Me.Button360)
        Me.GroupBox38.Controls.Add(Me.ComboBox41)
        Me.GroupBox38.Controls.Add(Me.Label680)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown321)
        Me.GroupBox38.Controls.Add(Me.Label681)
        Me.GroupBox38.Controls.Add(Me.ComboBox42)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown322)
        Me.GroupBox38.Controls.Add(Me.Label682)
        Me.GroupBox38.Controls.Add(Me.Label683)
        Me.GroupBox38.ForeColor = System.Drawing.Color.White
        Me.GroupBox38.Location = New System.Drawing.Point(515, 5)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox38.Size = New System.Drawing.Size(250, 152)
        Me.GroupBox38.TabIndex = 73
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "CH3"
        '
        'NumericUpDown320
        '
        Me.NumericUpDown320.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown320.DecimalPlaces = 1
        Me.NumericUpDown320.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown320.Location = New System.Drawing.Point(115, 118)
        Me.NumericUpDown320.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown320.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown320.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown320.Name = "NumericUpDown320"
        Me.NumericUpDown320.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown320.TabIndex = 83
        Me.NumericUpDown320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown320.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label677
        '
        Me.Label677.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label677.ForeColor = System.Drawing.Color.White
        Me.Label677.Location = New System.Drawing.Point(118, 98)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(55, 20)
        Me.Label677.TabIndex = 82
        Me.Label677.Text = "ALT.(dB)"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button358
        '
        Me.Button358.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button358.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button358.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button358.ForeColor = System.Drawing.Color.White
        Me.Button358.Location = New System.Drawing.Point(190, 116)
        Me.Button358.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(55, 23)
        Me.Button358.TabIndex = 81
        Me.Button358.Text = "Store"
        Me.Button358.UseVisualStyleBackColor = False
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.ForeColor = System.Drawing.Color.White
        Me.Label678.Location = New System.Drawing.Point(129, 35)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(29, 12)
        Me.Label678.TabIndex = 75
        Me.Label678.Text = "2048"
        '
        'ComboBox40
        '
        Me.ComboBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox40.ForeColor = System.Drawing.Color.White
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"Rectangular", "Tukey", "Triangular", "Hanning", "Hamming", "Blackman", "Kaiser", "BlackMan-Harris", "BlackMan Nuttall", "Nuttall"})
        Me.ComboBox40.Location = New System.Drawing.Point(5, 118)
        Me.ComboBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox40.TabIndex = 71
        '
        'Button359
        '
        Me.Button359.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button359.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button359.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button359.ForeColor = System.Drawing.Color.White
        Me.Button359.Location = New System.Drawing.Point(190, 73)
        Me.Button359.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(55, 23)
        Me.Button359.TabIndex = 22
        Me.Button359.Text = "Export"
        Me.Button359.UseVisualStyleBackColor = False
        '
        'Label679
        '
        Me.Label679.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label679.ForeColor = System.Drawing.Color.White
        Me.Label679.Location = New System.Drawing.Point(17, 97)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(80, 20)
        Me.Label679.TabIndex = 70
        Me.Label679.Text = "Window Type"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button360
        '
        Me.Button360.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button360.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button360.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button360.ForeColor = System.Drawing.Color.White
        Me.Button360.Location = New System.Drawing.Point(190, 29)
        Me.Button360.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(55, 23)
        Me.Button360.TabIndex = 21
        Me.Button360.Text = "Import"
        Me.Button360.UseVisualStyleBackColor = False
        '
        'ComboBox41
        '
        Me.ComboBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox41.ForeColor = System.Drawing.Color.White
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"128", "256", "384", "512", "640", "768", "896", "1024", "1152", "1280", "1408", "1536", "1664", "1792", "1920", "2048", "2304", "2560"})
        Me.ComboBox41.Location = New System.Drawing.Point(115, 31)
        Me.ComboBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(70, 20)
        Me.ComboBox41.TabIndex = 65
        '
        'Label680
        '
        Me.Label680.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label680.ForeColor = System.Drawing.Color.White
        Me.Label680.Location = New System.Drawing.Point(111, 54)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(55, 20)
        Me.Label680.TabIndex = 69
        Me.Label680.Text = "LPF(Hz)"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown321
        '
        Me.NumericUpDown321.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown321.DecimalPlaces = 1
        Me.NumericUpDown321.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown321.Location = New System.Drawing.Point(5, 74)
        Me.NumericUpDown321.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown321.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown321.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown321.Name = "NumericUpDown321"
        Me.NumericUpDown321.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown321.TabIndex = 58
        Me.NumericUpDown321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown321.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label681
        '
        Me.Label681.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label681.ForeColor = System.Drawing.Color.White
        Me.Label681.Location = New System.Drawing.Point(111, 11)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(60, 20)
        Me.Label681.TabIndex = 59
        Me.Label681.Text = "Num.Taps"
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox42
        '
        Me.ComboBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox42.ForeColor = System.Drawing.Color.White
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"Bypass", "高通", "低通", "带通", "带阻", "全通", "Others"})
        Me.ComboBox42.Location = New System.Drawing.Point(5, 31)
        Me.ComboBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox42.TabIndex = 64
        '
        'NumericUpDown322
        '
        Me.NumericUpDown322.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown322.DecimalPlaces = 1
        Me.NumericUpDown322.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown322.Location = New System.Drawing.Point(115, 74)
        Me.NumericUpDown322.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown322.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown322.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown322.Name = "NumericUpDown322"
        Me.NumericUpDown322.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown322.TabIndex = 61
        Me.NumericUpDown322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown322.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label682
        '
        Me.Label682.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label682.ForeColor = System.Drawing.Color.White
        Me.Label682.Location = New System.Drawing.Point(24, 54)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(55, 20)
        Me.Label682.TabIndex = 68
        Me.Label682.Text = "HPF(Hz)"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label683
        '
        Me.Label683.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label683.ForeColor = System.Drawing.Color.White
        Me.Label683.Location = New System.Drawing.Point(21, 11)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(60, 20)
        Me.Label683.TabIndex = 28
        Me.Label683.Text = "FIR Type"
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.NumericUpDown314)
        Me.GroupBox19.Controls.Add(Me.Label615)
        Me.GroupBox19.Controls.Add(Me.Button292)
        Me.GroupBox19.Controls.Add(Me.Label616)
        Me.GroupBox19.Controls.Add(Me.ComboBox19)
        Me.GroupBox19.Controls.Add(Me.Button355)
        Me.GroupBox19.Controls.Add(Me.Label617)
        Me.GroupBox19.Controls.Add(Me.Button356)
        Me.GroupBox19.Controls.Add(Me.ComboBox38)
        Me.GroupBox19.Controls.Add(Me.Label649)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown318)
        Me.GroupBox19.Controls.Add(Me.Label650)
        Me.GroupBox19.Controls.Add(Me.ComboBox39)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown319)
        Me.GroupBox19.Controls.Add(Me.Label654)
        Me.GroupBox19.Controls.Add(Me.Label655)
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(260, 5)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox19.Size = New System.Drawing.Size(250, 152)
        Me.GroupBox19.TabIndex = 72
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "CH2"
        '
        'NumericUpDown314
        '
        Me.NumericUpDown314.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown314.DecimalPlaces = 1
        Me.NumericUpDown314.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown314.Location = New System.Drawing.Point(115, 118)
        Me.NumericUpDown314.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown314.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown314.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown314.Name = "NumericUpDown314"
        Me.NumericUpDown314.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown314.TabIndex = 83
        Me.NumericUpDown314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown314.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label615
        '
        Me.Label615.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label615.ForeColor = System.Drawing.Color.White
        Me.Label615.Location = New System.Drawing.Point(118, 98)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(55, 20)
        Me.Label615.TabIndex = 82
        Me.Label615.Text = "ALT.(dB)"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button292
        '
        Me.Button292.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button292.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button292.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button292.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button292.ForeColor = System.Drawing.Color.White
        Me.Button292.Location = New System.Drawing.Point(190, 116)
        Me.Button292.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button292.Name = "Button292"
        Me.Button292.Size = New System.Drawing.Size(55, 23)
        Me.Button292.TabIndex = 81
        Me.Button292.Text = "Store"
        Me.Button292.UseVisualStyleBackColor = False
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.ForeColor = System.Drawing.Color.White
        Me.Label616.Location = New System.Drawing.Point(129, 35)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(29, 12)
        Me.Label616.TabIndex = 75
        Me.Label616.Text = "2048"
        '
        'ComboBox19
        '
        Me.ComboBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox19.ForeColor = System.Drawing.Color.White
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Rectangular", "Tukey", "Triangular", "Hanning", "Hamming", "Blackman", "Kaiser", "BlackMan-Harris", "BlackMan Nuttall", "Nuttall"})
        Me.ComboBox19.Location = New System.Drawing.Point(5, 118)
        Me.ComboBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox19.TabIndex = 71
        '
        'Button355
        '
        Me.Button355.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button355.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button355.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button355.ForeColor = System.Drawing.Color.White
        Me.Button355.Location = New System.Drawing.Point(190, 73)
        Me.Button355.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button355.Name = "Button355"
        Me.Button355.Size = New System.Drawing.Size(55, 23)
        Me.Button355.TabIndex = 22
        Me.Button355.Text = "Export"
        Me.Button355.UseVisualStyleBackColor = False
        '
        'Label617
        '
        Me.Label617.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label617.ForeColor = System.Drawing.Color.White
        Me.Label617.Location = New System.Drawing.Point(17, 97)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(80, 20)
        Me.Label617.TabIndex = 70
        Me.Label617.Text = "Window Type"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button356
        '
        Me.Button356.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button356.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button356.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button356.ForeColor = System.Drawing.Color.White
        Me.Button356.Location = New System.Drawing.Point(190, 29)
        Me.Button356.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button356.Name = "Button356"
        Me.Button356.Size = New System.Drawing.Size(55, 23)
        Me.Button356.TabIndex = 21
        Me.Button356.Text = "Import"
        Me.Button356.UseVisualStyleBackColor = False
        '
        'ComboBox38
        '
        Me.ComboBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox38.ForeColor = System.Drawing.Color.White
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"128", "256", "384", "512", "640", "768", "896", "1024", "1152", "1280", "1408", "1536", "1664", "1792", "1920", "2048", "2304", "2560"})
        Me.ComboBox38.Location = New System.Drawing.Point(115, 31)
        Me.ComboBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(70, 20)
        Me.ComboBox38.TabIndex = 65
        '
        'Label649
        '
        Me.Label649.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label649.ForeColor = System.Drawing.Color.White
        Me.Label649.Location = New System.Drawing.Point(111, 54)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(55, 20)
        Me.Label649.TabIndex = 69
        Me.Label649.Text = "LPF(Hz)"
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown318
        '
        Me.NumericUpDown318.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown318.DecimalPlaces = 1
        Me.NumericUpDown318.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown318.Location = New System.Drawing.Point(5, 74)
        Me.NumericUpDown318.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown318.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown318.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown318.Name = "NumericUpDown318"
        Me.NumericUpDown318.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown318.TabIndex = 58
        Me.NumericUpDown318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown318.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label650
        '
        Me.Label650.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label650.ForeColor = System.Drawing.Color.White
        Me.Label650.Location = New System.Drawing.Point(111, 11)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(60, 20)
        Me.Label650.TabIndex = 59
        Me.Label650.Text = "Num.Taps"
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox39
        '
        Me.ComboBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox39.ForeColor = System.Drawing.Color.White
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"Bypass", "高通", "低通", "带通", "带阻", "全通", "Others"})
        Me.ComboBox39.Location = New System.Drawing.Point(5, 31)
        Me.ComboBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox39.TabIndex = 64
        '
        'NumericUpDown319
        '
        Me.NumericUpDown319.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown319.DecimalPlaces = 1
        Me.NumericUpDown319.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown319.Location = New System.Drawing.Point(115, 74)
        Me.NumericUpDown319.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown319.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown319.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown319.Name = "NumericUpDown319"
        Me.NumericUpDown319.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown319.TabIndex = 61
        Me.NumericUpDown319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown319.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label654
        '
        Me.Label654.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label654.ForeColor = System.Drawing.Color.White
        Me.Label654.Location = New System.Drawing.Point(24, 54)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(55, 20)
        Me.Label654.TabIndex = 68
        Me.Label654.Text = "HPF(Hz)"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label655
        '
        Me.Label655.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label655.ForeColor = System.Drawing.Color.White
        Me.Label655.Location = New System.Drawing.Point(21, 11)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(60, 20)
        Me.Label655.TabIndex = 28
        Me.Label655.Text = "FIR Type"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.NumericUpDown315)
        Me.GroupBox37.Controls.Add(Me.Label651)
        Me.GroupBox37.Controls.Add(Me.Button353)
        Me.GroupBox37.Controls.Add(Me.Label652)
        Me.GroupBox37.Controls.Add(Me.ComboBox35)
        Me.GroupBox37.Controls.Add(Me.Button354)
        Me.GroupBox37.Controls.Add(Me.Label653)
        Me.GroupBox37.Controls.Add(Me.Button357)
        Me.GroupBox37.Controls.Add(Me.ComboBox36)
        Me.GroupBox37.Controls.Add(Me.Label673)
        Me.GroupBox37.Controls.Add(Me.NumericUpDown316)
        Me.GroupBox37.Controls.Add(Me.Label674)
        Me.GroupBox37.Controls.Add(Me.ComboBox37)
        Me.GroupBox37.Controls.Add(Me.NumericUpDown317)
        Me.GroupBox37.Controls.Add(Me.Label675)
        Me.GroupBox37.Controls.Add(Me.Label676)
        Me.GroupBox37.ForeColor = System.Drawing.Color.White
        Me.GroupBox37.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox37.Size = New System.Drawing.Size(250, 152)
        Me.GroupBox37.TabIndex = 71
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "CH1"
        '
        'NumericUpDown315
        '
        Me.NumericUpDown315.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown315.DecimalPlaces = 1
        Me.NumericUpDown315.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown315.Location = New System.Drawing.Point(115, 118)
        Me.NumericUpDown315.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown315.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown315.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown315.Name = "NumericUpDown315"
        Me.NumericUpDown315.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown315.TabIndex = 83
        Me.NumericUpDown315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown315.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label651
        '
        Me.Label651.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label651.ForeColor = System.Drawing.Color.White
        Me.Label651.Location = New System.Drawing.Point(118, 98)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(55, 20)
        Me.Label651.TabIndex = 82
        Me.Label651.Text = "ALT.(dB)"
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button353
        '
        Me.Button353.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button353.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button353.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button353.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button353.ForeColor = System.Drawing.Color.White
        Me.Button353.Location = New System.Drawing.Point(190, 116)
        Me.Button353.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button353.Name = "Button353"
        Me.Button353.Size = New System.Drawing.Size(55, 23)
        Me.Button353.TabIndex = 81
        Me.Button353.Text = "Store"
        Me.Button353.UseVisualStyleBackColor = False
        '
        'Label652
        '
        Me.Label652.AutoSize = True
        Me.Label652.ForeColor = System.Drawing.Color.White
        Me.Label652.Location = New System.Drawing.Point(129, 35)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(29, 12)
        Me.Label652.TabIndex = 75
        Me.Label652.Text = "2048"
        '
        'ComboBox35
        '
        Me.ComboBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox35.ForeColor = System.Drawing.Color.White
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"Rectangular", "Tukey", "Triangular", "Hanning", "Hamming", "Blackman", "Kaiser", "BlackMan-Harris", "BlackMan Nuttall", "Nuttall"})
        Me.ComboBox35.Location = New System.Drawing.Point(5, 118)
        Me.ComboBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox35.TabIndex = 71
        '
        'Button354
        '
        Me.Button354.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button354.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button354.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button354.ForeColor = System.Drawing.Color.White
        Me.Button354.Location = New System.Drawing.Point(190, 73)
        Me.Button354.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button354.Name = "Button354"
        Me.Button354.Size = New System.Drawing.Size(55, 23)
        Me.Button354.TabIndex = 22
        Me.Button354.Text = "Export"
        Me.Button354.UseVisualStyleBackColor = False
        '
        'Label653
        '
        Me.Label653.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label653.ForeColor = System.Drawing.Color.White
        Me.Label653.Location = New System.Drawing.Point(17, 97)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(80, 20)
        Me.Label653.TabIndex = 70
        Me.Label653.Text = "Window Type"
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button357
        '
        Me.Button357.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button357.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button357.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button357.ForeColor = System.Drawing.Color.White
        Me.Button357.Location = New System.Drawing.Point(190, 29)
        Me.Button357.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(55, 23)
        Me.Button357.TabIndex = 21
        Me.Button357.Text = "Import"
        Me.Button357.UseVisualStyleBackColor = False
        '
        'ComboBox36
        '
        Me.ComboBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox36.ForeColor = System.Drawing.Color.White
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"128", "256", "384", "512", "640", "768", "896", "1024", "1152", "1280", "1408", "1536", "1664", "1792", "1920", "2048", "2304", "2560"})
        Me.ComboBox36.Location = New System.Drawing.Point(115, 31)
        Me.ComboBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(70, 20)
        Me.ComboBox36.TabIndex = 65
        '
        'Label673
        '
        Me.Label673.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label673.ForeColor = System.Drawing.Color.White
        Me.Label673.Location = New System.Drawing.Point(111, 54)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(55, 20)
        Me.Label673.TabIndex = 69
        Me.Label673.Text = "LPF(Hz)"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown316
        '
        Me.NumericUpDown316.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown316.DecimalPlaces = 1
        Me.NumericUpDown316.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown316.Location = New System.Drawing.Point(5, 74)
        Me.NumericUpDown316.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown316.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown316.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown316.Name = "NumericUpDown316"
        Me.NumericUpDown316.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown316.TabIndex = 58
        Me.NumericUpDown316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown316.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label674
        '
        Me.Label674.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label674.ForeColor = System.Drawing.Color.White
        Me.Label674.Location = New System.Drawing.Point(111, 11)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(60, 20)
        Me.Label674.TabIndex = 59
        Me.Label674.Text = "Num.Taps"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox37
        '
        Me.ComboBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox37.ForeColor = System.Drawing.Color.White
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"Bypass", "高通", "低通", "带通", "带阻", "全通", "Others"})
        Me.ComboBox37.Location = New System.Drawing.Point(5, 31)
        Me.ComboBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox37.TabIndex = 64
        '
        'NumericUpDown317
        '
        Me.NumericUpDown317.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown317.DecimalPlaces = 1
        Me.NumericUpDown317.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown317.Location = New System.Drawing.Point(115, 74)
        Me.NumericUpDown317.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown317.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown317.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown317.Name = "NumericUpDown317"
        Me.NumericUpDown317.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown317.TabIndex = 61
        Me.NumericUpDown317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown317.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label675
        '
        Me.Label675.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label675.ForeColor = System.Drawing.Color.White
        Me.Label675.Location = New System.Drawing.Point(24, 54)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(55, 20)
        Me.Label675.TabIndex = 68
        Me.Label675.Text = "HPF(Hz)"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label676
        '
        Me.Label676.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label676.ForeColor = System.Drawing.Color.White
        Me.Label676.Location = New System.Drawing.Point(21, 11)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(60, 20)
        Me.Label676.TabIndex = 28
        Me.Label676.Text = "FIR Type"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel82
        '
        Me.Panel82.AutoScroll = True
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Controls.Add(Me.GroupBox36)
        Me.Panel82.Controls.Add(Me.GroupBox35)
        Me.Panel82.Controls.Add(Me.GroupBox34)
        Me.Panel82.Controls.Add(Me.GroupBox33)
        Me.Panel82.Controls.Add(Me.GroupBox32)
        Me.Panel82.Controls.Add(Me.GroupBox31)
        Me.Panel82.Controls.Add(Me.GroupBox30)
        Me.Panel82.Controls.Add(Me.GroupBox29)
        Me.Panel82.Controls.Add(Me.GroupBox27)
        Me.Panel82.Controls.Add(Me.GroupBox26)
        Me.Panel82.Controls.Add(Me.GroupBox25)
        Me.Panel82.Controls.Add(Me.GroupBox24)
        Me.Panel82.Controls.Add(Me.GroupBox23)
        Me.Panel82.Controls.Add(Me.GroupBox21)
        Me.Panel82.Controls.Add(Me.GroupBox20)
        Me.Panel82.Controls.Add(Me.GroupBox22)
        Me.Panel82.Location = New System.Drawing.Point(38, 13)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(159, 348)
        Me.Panel82.TabIndex = 79
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label647)
        Me.GroupBox36.Controls.Add(Me.Label648)
        Me.GroupBox36.Controls.Add(Me.Button349)
        Me.GroupBox36.Controls.Add(Me.Button350)
        Me.GroupBox36.Controls.Add(Me.Button351)
        Me.GroupBox36.Controls.Add(Me.Button352)
        Me.GroupBox36.ForeColor = System.Drawing.Color.White
        Me.GroupBox36.Location = New System.Drawing.Point(5, 1640)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox36.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox36.TabIndex = 82
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "CH16"
        '
        'Label647
        '
        Me.Label647.AutoSize = True
        Me.Label647.ForeColor = System.Drawing.Color.White
        Me.Label647.Location = New System.Drawing.Point(82, 82)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(29, 12)
        Me.Label647.TabIndex = 75
        Me.Label647.Text = "2048"
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.ForeColor = System.Drawing.Color.White
        Me.Label648.Location = New System.Drawing.Point(21, 82)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(35, 12)
        Me.Label648.TabIndex = 74
        Me.Label648.Text = "Taps:"
        '
        'Button349
        '
        Me.Button349.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button349.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button349.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button349.ForeColor = System.Drawing.Color.White
        Me.Button349.Location = New System.Drawing.Point(71, 20)
        Me.Button349.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button349.Name = "Button349"
        Me.Button349.Size = New System.Drawing.Size(55, 23)
        Me.Button349.TabIndex = 72
        Me.Button349.Text = "Bypass"
        Me.Button349.UseVisualStyleBackColor = False
        '
        'Button350
        '
        Me.Button350.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button350.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button350.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button350.ForeColor = System.Drawing.Color.White
        Me.Button350.Location = New System.Drawing.Point(71, 50)
        Me.Button350.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(55, 23)
        Me.Button350.TabIndex = 73
        Me.Button350.Text = "Store"
        Me.Button350.UseVisualStyleBackColor = False
        '
        'Button351
        '
        Me.Button351.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button351.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button351.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button351.ForeColor = System.Drawing.Color.White
        Me.Button351.Location = New System.Drawing.Point(5, 50)
        Me.Button351.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(55, 23)
        Me.Button351.TabIndex = 22
        Me.Button351.Text = "Export"
        Me.Button351.UseVisualStyleBackColor = False
        '
        'Button352
        '
        Me.Button352.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button352.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button352.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button352.ForeColor = System.Drawing.Color.White
        Me.Button352.Location = New System.Drawing.Point(5, 20)
        Me.Button352.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button352.Name = "Button352"
        Me.Button352.Size = New System.Drawing.Size(55, 23)
        Me.Button352.TabIndex = 21
        Me.Button352.Text = "Import"
        Me.Button352.UseVisualStyleBackColor = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label645)
        Me.GroupBox35.Controls.Add(Me.Label646)
        Me.GroupBox35.Controls.Add(Me.Button345)
        Me.GroupBox35.Controls.Add(Me.Button346)
        Me.GroupBox35.Controls.Add(Me.Button347)
        Me.GroupBox35.Controls.Add(Me.Button348)
        Me.GroupBox35.ForeColor = System.Drawing.Color.White
        Me.GroupBox35.Location = New System.Drawing.Point(5, 1531)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox35.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox35.TabIndex = 81
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "CH15"
        '
        'Label645
        '
        Me.Label645.AutoSize = True
        Me.Label645.ForeColor = System.Drawing.Color.White
        Me.Label645.Location = New System.Drawing.Point(82, 82)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(29, 12)
        Me.Label645.TabIndex = 75
        Me.Label645.Text = "2048"
        '
        'Label646
        '
        Me.Label646.AutoSize = True
        Me.Label646.ForeColor = System.Drawing.Color.White
        Me.Label646.Location = New System.Drawing.Point(21, 82)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(35, 12)
        Me.Label646.TabIndex = 74
        Me.Label646.Text = "Taps:"
        '
        'Button345
        '
        Me.Button345.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button345.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button345.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button345.ForeColor = System.Drawing.Color.White
        Me.Button345.Location = New System.Drawing.Point(71, 20)
        Me.Button345.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(55, 23)
        Me.Button345.TabIndex = 72
        Me.Button345.Text = "Bypass"
        Me.Button345.UseVisualStyleBackColor = False
        '
        'Button346
        '
        Me.Button346.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button346.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button346.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button346.ForeColor = System.Drawing.Color.White
        Me.Button346.Location = New System.Drawing.Point(71, 50)
        Me.Button346.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(55, 23)
        Me.Button346.TabIndex = 73
        Me.Button346.Text = "Store"
        Me.Button346.UseVisualStyleBackColor = False
        '
        'Button347
        '
        Me.Button347.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button347.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button347.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button347.ForeColor = System.Drawing.Color.White
        Me.Button347.Location = New System.Drawing.Point(5, 50)
        Me.Button347.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(55, 23)
        Me.Button347.TabIndex = 22
        Me.Button347.Text = "Export"
        Me.Button347.UseVisualStyleBackColor = False
        '
        'Button348
        '
        Me.Button348.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button348.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button348.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button348.ForeColor = System.Drawing.Color.White
        Me.Button348.Location = New System.Drawing.Point(5, 20)
        Me.Button348.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(55, 23)
        Me.Button348.TabIndex = 21
        Me.Button348.Text = "Import"
        Me.Button348.UseVisualStyleBackColor = False
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label643)
        Me.GroupBox34.Controls.Add(Me.Label644)
        Me.GroupBox34.Controls.Add(Me.Button341)
        Me.GroupBox34.Controls.Add(Me.Button342)
        Me.GroupBox34.Controls.Add(Me.Button343)
        Me.GroupBox34.Controls.Add(Me.Button344)
        Me.GroupBox34.ForeColor = System.Drawing.Color.White
        Me.GroupBox34.Location = New System.Drawing.Point(5, 1422)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox34.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox34.TabIndex = 80
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "CH14"
        '
        'Label643
        '
        Me.Label643.AutoSize = True
        Me.Label643.ForeColor = System.Drawing.Color.White
        Me.Label643.Location = New System.Drawing.Point(82, 82)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(29, 12)
        Me.Label643.TabIndex = 75
        Me.Label643.Text = "2048"
        '
        'Label644
        '
        Me.Label644.AutoSize = True
        Me.Label644.ForeColor = System.Drawing.Color.White
        Me.Label644.Location = New System.Drawing.Point(21, 82)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(35, 12)
        Me.Label644.TabIndex = 74
        Me.Label644.Text = "Taps:"
        '
        'Button341
        '
        Me.Button341.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button341.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button341.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button341.ForeColor = System.Drawing.Color.White
        Me.Button341.Location = New System.Drawing.Point(71, 20)
        Me.Button341.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(55, 23)
        Me.Button341.TabIndex = 72
        Me.Button341.Text = "Bypass"
        Me.Button341.UseVisualStyleBackColor = False
        '
        'Button342
        '
        Me.Button342.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button342.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button342.ForeColor = System.Drawing.Color.White
        Me.Button342.Location = New System.Drawing.Point(71, 50)
        Me.Button342.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(55, 23)
        Me.Button342.TabIndex = 73
        Me.Button342.Text = "Store"
        Me.Button342.UseVisualStyleBackColor = False
        '
        'Button343
        '
        Me.Button343.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button343.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button343.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button343.ForeColor = System.Drawing.Color.White
        Me.Button343.Location = New System.Drawing.Point(5, 50)
        Me.Button343.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(55, 23)
        Me.Button343.TabIndex = 22
        Me.Button343.Text = "Export"
        Me.Button343.UseVisualStyleBackColor = False
        '
        'Button344
        '
        Me.Button344.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button344.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button344.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button344.ForeColor = System.Drawing.Color.White
        Me.Button344.Location = New System.Drawing.Point(5, 20)
        Me.Button344.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(55, 23)
        Me.Button344.TabIndex = 21
        Me.Button344.Text = "Import"
        Me.Button344.UseVisualStyleBackColor = False
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label641)
        Me.GroupBox33.Controls.Add(Me.Label642)
        Me.GroupBox33.Controls.Add(Me.Button337)
        Me.GroupBox33.Controls.Add(Me.Button338)
        Me.GroupBox33.Controls.Add(Me.Button339)
        Me.GroupBox33.Controls.Add(Me.Button340)
        Me.GroupBox33.ForeColor = System.Drawing.Color.White
        Me.GroupBox33.Location = New System.Drawing.Point(5, 1313)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox33.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox33.TabIndex = 79
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "CH13"
        '
        'Label641
        '
        Me.Label641.AutoSize = True
        Me.Label641.ForeColor = System.Drawing.Color.White
        Me.Label641.Location = New System.Drawing.Point(82, 82)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(29, 12)
        Me.Label641.TabIndex = 75
        Me.Label641.Text = "2048"
        '
        'Label642
        '
        Me.Label642.AutoSize = True
        Me.Label642.ForeColor = System.Drawing.Color.White
        Me.Label642.Location = New System.Drawing.Point(21, 82)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(35, 12)
        Me.Label642.TabIndex = 74
        Me.Label642.Text = "Taps:"
        '
        'Button337
        '
        Me.Button337.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button337.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button337.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button337.ForeColor = System.Drawing.Color.White
        Me.Button337.Location = New System.Drawing.Point(71, 20)
        Me.Button337.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button337.Name = "Button337"
        Me.Button337.Size = New System.Drawing.Size(55, 23)
        Me.Button337.TabIndex = 72
        Me.Button337.Text = "Bypass"
        Me.Button337.UseVisualStyleBackColor = False
        '
        'Button338
        '
        Me.Button338.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button338.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button338.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button338.ForeColor = System.Drawing.Color.White
        Me.Button338.Location = New System.Drawing.Point(71, 50)
        Me.Button338.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button338.Name = "Button338"
        Me.Button338.Size = New System.Drawing.Size(55, 23)
        Me.Button338.TabIndex = 73
        Me.Button338.Text = "Store"
        Me.Button338.UseVisualStyleBackColor = False
        '
        'Button339
        '
        Me.Button339.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button339.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button339.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button339.ForeColor = System.Drawing.Color.White
        Me.Button339.Location = New System.Drawing.Point(5, 50)
        Me.Button339.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button339.Name = "Button339"
        Me.Button339.Size = New System.Drawing.Size(55, 23)
        Me.Button339.TabIndex = 22
        Me.Button339.Text = "Export"
        Me.Button339.UseVisualStyleBackColor = False
        '
        'Button340
        '
        Me.Button340.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button340.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button340.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button340.ForeColor = System.Drawing.Color.White
        Me.Button340.Location = New System.Drawing.Point(5, 20)
        Me.Button340.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(55, 23)
        Me.Button340.TabIndex = 21
        Me.Button340.Text = "Import"
        Me.Button340.UseVisualStyleBackColor = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label639)
        Me.GroupBox32.Controls.Add(Me.Label640)
        Me.GroupBox32.Controls.Add(Me.Button333)
        Me.GroupBox32.Controls.Add(Me.Button334)
        Me.GroupBox32.Controls.Add(Me.Button335)
        Me.GroupBox32.Controls.Add(Me.Button336)
        Me.GroupBox32.ForeColor = System.Drawing.Color.White
        Me.GroupBox32.Location = New System.Drawing.Point(5, 1204)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox32.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox32.TabIndex = 78
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "CH12"
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.ForeColor = System.Drawing.Color.White
        Me.Label639.Location = New System.Drawing.Point(82, 82)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(29, 12)
        Me.Label639.TabIndex = 75
        Me.Label639.Text = "2048"
        '
        'Label640
        '
        Me.Label640.AutoSize = True
        Me.Label640.ForeColor = System.Drawing.Color.White
        Me.Label640.Location = New System.Drawing.Point(21, 82)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(35, 12)
        Me.Label640.TabIndex = 74
        Me.Label640.Text = "Taps:"
        '
        'Button333
        '
        Me.Button333.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button333.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button333.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button333.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button333.ForeColor = System.Drawing.Color.White
        Me.Button333.Location = New System.Drawing.Point(71, 20)
        Me.Button333.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(55, 23)
        Me.Button333.TabIndex = 72
        Me.Button333.Text = "Bypass"
        Me.Button333.UseVisualStyleBackColor = False
        '
        'Button334
        '
        Me.Button334.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button334.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button334.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button334.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button334.ForeColor = System.Drawing.Color.White
        Me.Button334.Location = New System.Drawing.Point(71, 50)
        Me.Button334.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(55, 23)
        Me.Button334.TabIndex = 73
        Me.Button334.Text = "Store"
        Me.Button334.UseVisualStyleBackColor = False
        '
        'Button335
        '
        Me.Button335.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button335.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button335.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button335.ForeColor = System.Drawing.Color.White
        Me.Button335.Location = New System.Drawing.Point(5, 50)
        Me.Button335.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(55, 23)
        Me.Button335.TabIndex = 22
        Me.Button335.Text = "Export"
        Me.Button335.UseVisualStyleBackColor = False
        '
        'Button336
        '
        Me.Button336.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button336.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button336.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button336.ForeColor = System.Drawing.Color.White
        Me.Button336.Location = New System.Drawing.Point(5, 20)
        Me.Button336.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button336.Name = "Button336"
        Me.Button336.Size = New System.Drawing.Size(55, 23)
        Me.Button336.TabIndex = 21
        Me.Button336.Text = "Import"
        Me.Button336.UseVisualStyleBackColor = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label637)
        Me.GroupBox31.Controls.Add(Me.Label638)
        Me.GroupBox31.Controls.Add(Me.Button329)
        Me.GroupBox31.Controls.Add(Me.Button330)
        Me.GroupBox31.Controls.Add(Me.Button331)
        Me.GroupBox31.Controls.Add(Me.Button332)
        Me.GroupBox31.ForeColor = System.Drawing.Color.White
        Me.GroupBox31.Location = New System.Drawing.Point(5, 1095)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox31.Size = New System.Drawing.Size(132, 104)
        Me.GroupBox31.TabIndex = 77
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "CH11"
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.ForeColor = System.Drawing.Color.White
        Me.Label637.Location = New System.Drawing.Point(82, 82)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(29, 12)
        Me.Label637.TabIndex = 75
        Me.Label637.Text = "2048"
        '
        'Label638
        '
        Me.Label638.AutoSize = True
        Me.Label638.ForeColor = System.Drawing.Color.White
        Me.Label638.Location = New System.Drawing.Point(21, 82)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(35, 12)
        Me.Label638.TabIndex = 74
        Me.Label638.Text = "Taps:"
        '
        'Button329
        '
        Me.Button329.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button329.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button329.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button329.ForeColor = System.Drawing.Color.White
        Me.Button329.Location = New System.Drawing.Point(71, 20)
        Me.Button329.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button329.Name = "Button329"
    End Sub

End Class
