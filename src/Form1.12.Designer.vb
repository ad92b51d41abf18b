Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'NumericUpDown308
        '
        Me.NumericUpDown308.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown308.DecimalPlaces = 1
        Me.NumericUpDown308.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown308.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown308.Location = New System.Drawing.Point(217, 445)
        Me.NumericUpDown308.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown308.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown308.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown308.Name = "NumericUpDown308"
        Me.NumericUpDown308.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown308.TabIndex = 178
        Me.NumericUpDown308.Tag = ""
        Me.NumericUpDown308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox18.ForeColor = System.Drawing.Color.White
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox18.Location = New System.Drawing.Point(294, 319)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox18.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox18.TabIndex = 160
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox17.ForeColor = System.Drawing.Color.White
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox17.Location = New System.Drawing.Point(294, 298)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox17.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox17.TabIndex = 159
        '
        'ComboBox16
        '
        Me.ComboBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox16.ForeColor = System.Drawing.Color.White
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox16.Location = New System.Drawing.Point(294, 277)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox16.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox16.TabIndex = 158
        '
        'ComboBox15
        '
        Me.ComboBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox15.ForeColor = System.Drawing.Color.White
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox15.Location = New System.Drawing.Point(294, 256)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox15.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox15.TabIndex = 157
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox14.ForeColor = System.Drawing.Color.White
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox14.Location = New System.Drawing.Point(294, 235)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox14.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox14.TabIndex = 156
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox13.ForeColor = System.Drawing.Color.White
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox13.Location = New System.Drawing.Point(294, 214)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox13.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox13.TabIndex = 155
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox12.ForeColor = System.Drawing.Color.White
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox12.Location = New System.Drawing.Point(294, 193)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox12.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox12.TabIndex = 154
        '
        'ComboBox11
        '
        Me.ComboBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox11.ForeColor = System.Drawing.Color.White
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox11.Location = New System.Drawing.Point(294, 172)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox11.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox11.TabIndex = 153
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox10.ForeColor = System.Drawing.Color.White
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox10.Location = New System.Drawing.Point(294, 151)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox10.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox10.TabIndex = 152
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox9.ForeColor = System.Drawing.Color.White
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox9.Location = New System.Drawing.Point(294, 130)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox9.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox9.TabIndex = 151
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox8.ForeColor = System.Drawing.Color.White
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox8.Location = New System.Drawing.Point(294, 109)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox8.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox8.TabIndex = 150
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox7.ForeColor = System.Drawing.Color.White
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox7.Location = New System.Drawing.Point(294, 88)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox7.TabIndex = 149
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.ForeColor = System.Drawing.Color.White
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox4.Location = New System.Drawing.Point(294, 67)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox4.TabIndex = 148
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.ForeColor = System.Drawing.Color.White
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox3.Location = New System.Drawing.Point(294, 46)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox3.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox3.TabIndex = 147
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.ForeColor = System.Drawing.Color.White
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox2.Location = New System.Drawing.Point(294, 25)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox2.TabIndex = 146
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox1.Location = New System.Drawing.Point(294, 4)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox1.TabIndex = 145
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.ForeColor = System.Drawing.Color.White
        Me.CheckBox12.Location = New System.Drawing.Point(411, 323)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox12.TabIndex = 144
        Me.CheckBox12.Text = "平直"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(37, 323)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 143
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Olive
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(9, 320)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 16)
        Me.Label14.TabIndex = 142
        Me.Label14.Text = "16"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(217, 319)
        Me.NumericUpDown16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown16.TabIndex = 141
        Me.NumericUpDown16.Tag = ""
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(139, 319)
        Me.NumericUpDown17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown17.TabIndex = 140
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown18.Location = New System.Drawing.Point(58, 319)
        Me.NumericUpDown18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown18.TabIndex = 139
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown18.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.ForeColor = System.Drawing.Color.White
        Me.CheckBox9.Location = New System.Drawing.Point(411, 302)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox9.TabIndex = 138
        Me.CheckBox9.Text = "平直"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(37, 302)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 137
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Olive
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(9, 299)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 16)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "15"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(217, 298)
        Me.NumericUpDown13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown13.TabIndex = 135
        Me.NumericUpDown13.Tag = ""
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(139, 298)
        Me.NumericUpDown14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown14.TabIndex = 134
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown15.Location = New System.Drawing.Point(58, 298)
        Me.NumericUpDown15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown15.TabIndex = 133
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        Me.CheckBox7.Location = New System.Drawing.Point(411, 281)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox7.TabIndex = 132
        Me.CheckBox7.Text = "平直"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(37, 281)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 131
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Olive
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(9, 278)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 16)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "14"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown10.Location = New System.Drawing.Point(217, 277)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown10.TabIndex = 129
        Me.NumericUpDown10.Tag = ""
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown11.Location = New System.Drawing.Point(139, 277)
        Me.NumericUpDown11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown11.TabIndex = 128
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown12.Location = New System.Drawing.Point(58, 277)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown12.TabIndex = 127
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.Color.White
        Me.CheckBox5.Location = New System.Drawing.Point(411, 260)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox5.TabIndex = 126
        Me.CheckBox5.Text = "平直"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(37, 260)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 125
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Olive
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(9, 257)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 16)
        Me.Label11.TabIndex = 124
        Me.Label11.Text = "13"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown7.DecimalPlaces = 1
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7.Location = New System.Drawing.Point(217, 256)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown7.TabIndex = 123
        Me.NumericUpDown7.Tag = ""
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown8.DecimalPlaces = 1
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8.Location = New System.Drawing.Point(139, 256)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown8.TabIndex = 122
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown9.DecimalPlaces = 1
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown9.Location = New System.Drawing.Point(58, 256)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown9.TabIndex = 121
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        Me.CheckBox3.Location = New System.Drawing.Point(411, 239)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox3.TabIndex = 120
        Me.CheckBox3.Text = "平直"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(37, 239)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 119
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Olive
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(9, 236)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 16)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "12"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Location = New System.Drawing.Point(217, 235)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown4.TabIndex = 117
        Me.NumericUpDown4.Tag = ""
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown5.DecimalPlaces = 1
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(139, 235)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown5.TabIndex = 116
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown6.DecimalPlaces = 1
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown6.Location = New System.Drawing.Point(58, 235)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown6.TabIndex = 115
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(411, 218)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 114
        Me.CheckBox1.Text = "平直"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(37, 218)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 113
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Olive
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(9, 215)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 16)
        Me.Label9.TabIndex = 112
        Me.Label9.Text = "11"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(217, 214)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown1.TabIndex = 111
        Me.NumericUpDown1.Tag = ""
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(139, 214)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown2.TabIndex = 110
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown3.Location = New System.Drawing.Point(58, 214)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown3.TabIndex = 109
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.ForeColor = System.Drawing.Color.White
        Me.CheckBox11.Location = New System.Drawing.Point(411, 197)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox11.TabIndex = 108
        Me.CheckBox11.Text = "平直"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.ForeColor = System.Drawing.Color.White
        Me.CheckBox72.Location = New System.Drawing.Point(411, 177)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox72.TabIndex = 107
        Me.CheckBox72.Text = "平直"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.ForeColor = System.Drawing.Color.White
        Me.CheckBox73.Location = New System.Drawing.Point(411, 156)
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
        Me.CheckBox74.ForeColor = System.Drawing.Color.White
        Me.CheckBox74.Location = New System.Drawing.Point(411, 134)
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
        Me.CheckBox75.ForeColor = System.Drawing.Color.White
        Me.CheckBox75.Location = New System.Drawing.Point(411, 114)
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
        Me.CheckBox76.ForeColor = System.Drawing.Color.White
        Me.CheckBox76.Location = New System.Drawing.Point(411, 92)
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
        Me.CheckBox77.ForeColor = System.Drawing.Color.White
        Me.CheckBox77.Location = New System.Drawing.Point(411, 71)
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
        Me.CheckBox78.ForeColor = System.Drawing.Color.White
        Me.CheckBox78.Location = New System.Drawing.Point(411, 50)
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
        Me.CheckBox79.ForeColor = System.Drawing.Color.White
        Me.CheckBox79.Location = New System.Drawing.Point(411, 28)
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
        Me.CheckBox80.ForeColor = System.Drawing.Color.White
        Me.CheckBox80.Location = New System.Drawing.Point(411, 8)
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
        Me.CheckBox81.Checked = True
        Me.CheckBox81.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox81.Location = New System.Drawing.Point(37, 197)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 98
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Checked = True
        Me.CheckBox82.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox82.Location = New System.Drawing.Point(37, 177)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 97
        Me.CheckBox82.UseVisualStyleBackColor = True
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
        Me.Label245.BackColor = System.Drawing.Color.Olive
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label245.ForeColor = System.Drawing.Color.White
        Me.Label245.Location = New System.Drawing.Point(9, 194)
        Me.Label245.Margin = New System.Windows.Forms.Padding(0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(25, 16)
        Me.Label245.TabIndex = 78
        Me.Label245.Text = "10"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.Olive
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.ForeColor = System.Drawing.Color.White
        Me.Label246.Location = New System.Drawing.Point(9, 175)
        Me.Label246.Margin = New System.Windows.Forms.Padding(0)
        Me.Label246.Name = "Label246"
        Me.Label246.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label246.Size = New System.Drawing.Size(25, 16)
        Me.Label246.TabIndex = 77
        Me.Label246.Text = "9"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.Olive
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.ForeColor = System.Drawing.Color.White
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
        Me.Label248.ForeColor = System.Drawing.Color.White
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
        Me.Label249.ForeColor = System.Drawing.Color.White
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
        Me.Label250.ForeColor = System.Drawing.Color.White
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
        Me.Label251.ForeColor = System.Drawing.Color.White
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
        Me.Label252.ForeColor = System.Drawing.Color.White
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
        Me.Label253.ForeColor = System.Drawing.Color.White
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
        Me.Label254.ForeColor = System.Drawing.Color.White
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
        Me.NumericUpDown104.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown104.DecimalPlaces = 1
        Me.NumericUpDown104.ForeColor = System.Drawing.Color.White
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
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown105.DecimalPlaces = 1
        Me.NumericUpDown105.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown105.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown105.Location = New System.Drawing.Point(139, 193)
        Me.NumericUpDown105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown105.TabIndex = 65
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown105.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown106.DecimalPlaces = 1
        Me.NumericUpDown106.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown106.Location = New System.Drawing.Point(58, 193)
        Me.NumericUpDown106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown106.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown106.TabIndex = 64
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown106.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown107.DecimalPlaces = 1
        Me.NumericUpDown107.ForeColor = System.Drawing.Color.White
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
        '
        'NumericUpDown108
        '
        Me.NumericUpDown108.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown108.DecimalPlaces = 1
        Me.NumericUpDown108.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown108.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown108.Location = New System.Drawing.Point(139, 172)
        Me.NumericUpDown108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown108.TabIndex = 60
        Me.NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown108.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown109
        '
        Me.NumericUpDown109.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown109.DecimalPlaces = 1
        Me.NumericUpDown109.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown109.Location = New System.Drawing.Point(58, 172)
        Me.NumericUpDown109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown109.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown109.TabIndex = 59
        Me.NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown109.Value = New Decimal(New Integer() {6110, 0, 0, 0})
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

    End Sub
End Class
