Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        ComboBox33.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox33.FlatStyle = FlatStyle.Flat
        ComboBox33.ForeColor = Color.White
        ComboBox33.FormattingEnabled = True
        ComboBox33.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        ComboBox33.Location = New Point(294, 361)
        ComboBox33.Margin = New Padding(3, 2, 3, 2)
        ComboBox33.Name = "ComboBox33"
        ComboBox33.Size = New Size(104, 20)
        ComboBox33.TabIndex = 258
        ' 
        ' ComboBox34
        ' 
        ComboBox34.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        ComboBox34.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox34.FlatStyle = FlatStyle.Flat
        ComboBox34.ForeColor = Color.White
        ComboBox34.FormattingEnabled = True
        ComboBox34.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        ComboBox34.Location = New Point(294, 340)
        ComboBox34.Margin = New Padding(3, 2, 3, 2)
        ComboBox34.Name = "ComboBox34"
        ComboBox34.Size = New Size(104, 20)
        ComboBox34.TabIndex = 257
        ' 
        ' CheckBox16
        ' 
        CheckBox16.AutoSize = True
        CheckBox16.ForeColor = Color.White
        CheckBox16.Location = New Point(411, 638)
        CheckBox16.Margin = New Padding(3, 2, 3, 2)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New Size(48, 16)
        CheckBox16.TabIndex = 250
        CheckBox16.Text = "平直"
        CheckBox16.UseVisualStyleBackColor = True
        ' 
        ' CheckBox17
        ' 
        CheckBox17.AutoSize = True
        CheckBox17.Checked = True
        CheckBox17.CheckState = CheckState.Checked
        CheckBox17.Location = New Point(37, 638)
        CheckBox17.Margin = New Padding(3, 2, 3, 2)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New Size(15, 14)
        CheckBox17.TabIndex = 249
        CheckBox17.UseVisualStyleBackColor = True
        ' 
        ' Label581
        ' 
        Label581.BackColor = Color.Olive
        Label581.BorderStyle = BorderStyle.FixedSingle
        Label581.ForeColor = Color.White
        Label581.Location = New Point(9, 635)
        Label581.Margin = New Padding(0)
        Label581.Name = "Label581"
        Label581.Size = New Size(25, 16)
        Label581.TabIndex = 248
        Label581.Text = "31"
        Label581.TextAlign = ContentAlignment.MiddleCenter
        Label581.Visible = False
        ' 
        ' NumericUpDown264
        ' 
        NumericUpDown264.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown264.DecimalPlaces = 1
        NumericUpDown264.ForeColor = Color.White
        NumericUpDown264.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown264.Location = New Point(217, 634)
        NumericUpDown264.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown264.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown264.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown264.Name = "NumericUpDown264"
        NumericUpDown264.Size = New Size(75, 21)
        NumericUpDown264.TabIndex = 247
        NumericUpDown264.Tag = ""
        NumericUpDown264.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown265
        ' 
        NumericUpDown265.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown265.DecimalPlaces = 1
        NumericUpDown265.ForeColor = Color.White
        NumericUpDown265.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown265.Location = New Point(139, 634)
        NumericUpDown265.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown265.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown265.Name = "NumericUpDown265"
        NumericUpDown265.Size = New Size(75, 21)
        NumericUpDown265.TabIndex = 246
        NumericUpDown265.TextAlign = HorizontalAlignment.Center
        NumericUpDown265.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown266
        ' 
        NumericUpDown266.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown266.DecimalPlaces = 1
        NumericUpDown266.ForeColor = Color.White
        NumericUpDown266.Location = New Point(58, 634)
        NumericUpDown266.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown266.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown266.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown266.Name = "NumericUpDown266"
        NumericUpDown266.Size = New Size(78, 21)
        NumericUpDown266.TabIndex = 245
        NumericUpDown266.TextAlign = HorizontalAlignment.Center
        NumericUpDown266.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' CheckBox18
        ' 
        CheckBox18.AutoSize = True
        CheckBox18.ForeColor = Color.White
        CheckBox18.Location = New Point(411, 617)
        CheckBox18.Margin = New Padding(3, 2, 3, 2)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New Size(48, 16)
        CheckBox18.TabIndex = 244
        CheckBox18.Text = "平直"
        CheckBox18.UseVisualStyleBackColor = True
        ' 
        ' CheckBox19
        ' 
        CheckBox19.AutoSize = True
        CheckBox19.Checked = True
        CheckBox19.CheckState = CheckState.Checked
        CheckBox19.Location = New Point(37, 617)
        CheckBox19.Margin = New Padding(3, 2, 3, 2)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New Size(15, 14)
        CheckBox19.TabIndex = 243
        CheckBox19.UseVisualStyleBackColor = True
        ' 
        ' Label582
        ' 
        Label582.BackColor = Color.Olive
        Label582.BorderStyle = BorderStyle.FixedSingle
        Label582.ForeColor = Color.White
        Label582.Location = New Point(9, 614)
        Label582.Margin = New Padding(0)
        Label582.Name = "Label582"
        Label582.Size = New Size(25, 16)
        Label582.TabIndex = 242
        Label582.Text = "30"
        Label582.TextAlign = ContentAlignment.MiddleCenter
        Label582.Visible = False
        ' 
        ' NumericUpDown267
        ' 
        NumericUpDown267.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown267.DecimalPlaces = 1
        NumericUpDown267.ForeColor = Color.White
        NumericUpDown267.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown267.Location = New Point(217, 613)
        NumericUpDown267.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown267.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown267.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown267.Name = "NumericUpDown267"
        NumericUpDown267.Size = New Size(75, 21)
        NumericUpDown267.TabIndex = 241
        NumericUpDown267.Tag = ""
        NumericUpDown267.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown268
        ' 
        NumericUpDown268.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown268.DecimalPlaces = 1
        NumericUpDown268.ForeColor = Color.White
        NumericUpDown268.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown268.Location = New Point(139, 613)
        NumericUpDown268.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown268.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown268.Name = "NumericUpDown268"
        NumericUpDown268.Size = New Size(75, 21)
        NumericUpDown268.TabIndex = 240
        NumericUpDown268.TextAlign = HorizontalAlignment.Center
        NumericUpDown268.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown269
        ' 
        NumericUpDown269.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown269.DecimalPlaces = 1
        NumericUpDown269.ForeColor = Color.White
        NumericUpDown269.Location = New Point(58, 613)
        NumericUpDown269.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown269.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown269.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown269.Name = "NumericUpDown269"
        NumericUpDown269.Size = New Size(78, 21)
        NumericUpDown269.TabIndex = 239
        NumericUpDown269.TextAlign = HorizontalAlignment.Center
        NumericUpDown269.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' CheckBox20
        ' 
        CheckBox20.AutoSize = True
        CheckBox20.ForeColor = Color.White
        CheckBox20.Location = New Point(411, 596)
        CheckBox20.Margin = New Padding(3, 2, 3, 2)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New Size(48, 16)
        CheckBox20.TabIndex = 238
        CheckBox20.Text = "平直"
        CheckBox20.UseVisualStyleBackColor = True
        ' 
        ' CheckBox21
        ' 
        CheckBox21.AutoSize = True
        CheckBox21.Checked = True
        CheckBox21.CheckState = CheckState.Checked
        CheckBox21.Location = New Point(37, 596)
        CheckBox21.Margin = New Padding(3, 2, 3, 2)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New Size(15, 14)
        CheckBox21.TabIndex = 237
        CheckBox21.UseVisualStyleBackColor = True
        ' 
        ' Label583
        ' 
        Label583.BackColor = Color.Olive
        Label583.BorderStyle = BorderStyle.FixedSingle
        Label583.ForeColor = Color.White
        Label583.Location = New Point(9, 593)
        Label583.Margin = New Padding(0)
        Label583.Name = "Label583"
        Label583.Size = New Size(25, 16)
        Label583.TabIndex = 236
        Label583.Text = "29"
        Label583.TextAlign = ContentAlignment.MiddleCenter
        Label583.Visible = False
        ' 
        ' NumericUpDown270
        ' 
        NumericUpDown270.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown270.DecimalPlaces = 1
        NumericUpDown270.ForeColor = Color.White
        NumericUpDown270.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown270.Location = New Point(217, 592)
        NumericUpDown270.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown270.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown270.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown270.Name = "NumericUpDown270"
        NumericUpDown270.Size = New Size(75, 21)
        NumericUpDown270.TabIndex = 235
        NumericUpDown270.Tag = ""
        NumericUpDown270.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown271
        ' 
        NumericUpDown271.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown271.DecimalPlaces = 1
        NumericUpDown271.ForeColor = Color.White
        NumericUpDown271.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown271.Location = New Point(139, 592)
        NumericUpDown271.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown271.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown271.Name = "NumericUpDown271"
        NumericUpDown271.Size = New Size(75, 21)
        NumericUpDown271.TabIndex = 234
        NumericUpDown271.TextAlign = HorizontalAlignment.Center
        NumericUpDown271.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown272
        ' 
        NumericUpDown272.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown272.DecimalPlaces = 1
        NumericUpDown272.ForeColor = Color.White
        NumericUpDown272.Location = New Point(58, 592)
        NumericUpDown272.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown272.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown272.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown272.Name = "NumericUpDown272"
        NumericUpDown272.Size = New Size(78, 21)
        NumericUpDown272.TabIndex = 233
        NumericUpDown272.TextAlign = HorizontalAlignment.Center
        NumericUpDown272.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' CheckBox22
        ' 
        CheckBox22.AutoSize = True
        CheckBox22.ForeColor = Color.White
        CheckBox22.Location = New Point(411, 575)
        CheckBox22.Margin = New Padding(3, 2, 3, 2)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New Size(48, 16)
        CheckBox22.TabIndex = 232
        CheckBox22.Text = "平直"
        CheckBox22.UseVisualStyleBackColor = True
        ' 
        ' CheckBox23
        ' 
        CheckBox23.AutoSize = True
        CheckBox23.Checked = True
        CheckBox23.CheckState = CheckState.Checked
        CheckBox23.Location = New Point(37, 575)
        CheckBox23.Margin = New Padding(3, 2, 3, 2)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New Size(15, 14)
        CheckBox23.TabIndex = 231
        CheckBox23.UseVisualStyleBackColor = True
        ' 
        ' Label584
        ' 
        Label584.BackColor = Color.Olive
        Label584.BorderStyle = BorderStyle.FixedSingle
        Label584.ForeColor = Color.White
        Label584.Location = New Point(9, 572)
        Label584.Margin = New Padding(0)
        Label584.Name = "Label584"
        Label584.Size = New Size(25, 16)
        Label584.TabIndex = 230
        Label584.Text = "28"
        Label584.TextAlign = ContentAlignment.MiddleCenter
        Label584.Visible = False
        ' 
        ' NumericUpDown273
        ' 
        NumericUpDown273.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown273.DecimalPlaces = 1
        NumericUpDown273.ForeColor = Color.White
        NumericUpDown273.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown273.Location = New Point(217, 571)
        NumericUpDown273.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown273.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown273.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown273.Name = "NumericUpDown273"
        NumericUpDown273.Size = New Size(75, 21)
        NumericUpDown273.TabIndex = 229
        NumericUpDown273.Tag = ""
        NumericUpDown273.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown274
        ' 
        NumericUpDown274.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown274.DecimalPlaces = 1
        NumericUpDown274.ForeColor = Color.White
        NumericUpDown274.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown274.Location = New Point(139, 571)
        NumericUpDown274.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown274.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown274.Name = "NumericUpDown274"
        NumericUpDown274.Size = New Size(75, 21)
        NumericUpDown274.TabIndex = 228
        NumericUpDown274.TextAlign = HorizontalAlignment.Center
        NumericUpDown274.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown275
        ' 
        NumericUpDown275.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown275.DecimalPlaces = 1
        NumericUpDown275.ForeColor = Color.White
        NumericUpDown275.Location = New Point(58, 571)
        NumericUpDown275.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown275.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown275.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown275.Name = "NumericUpDown275"
        NumericUpDown275.Size = New Size(78, 21)
        NumericUpDown275.TabIndex = 227
        NumericUpDown275.TextAlign = HorizontalAlignment.Center
        NumericUpDown275.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' CheckBox24
        ' 
        CheckBox24.AutoSize = True
        CheckBox24.ForeColor = Color.White
        CheckBox24.Location = New Point(411, 554)
        CheckBox24.Margin = New Padding(3, 2, 3, 2)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.Size = New Size(48, 16)
        CheckBox24.TabIndex = 226
        CheckBox24.Text = "平直"
        CheckBox24.UseVisualStyleBackColor = True
        ' 
        ' CheckBox25
        ' 
        CheckBox25.AutoSize = True
        CheckBox25.Checked = True
        CheckBox25.CheckState = CheckState.Checked
        CheckBox25.Location = New Point(37, 554)
        CheckBox25.Margin = New Padding(3, 2, 3, 2)
        CheckBox25.Name = "CheckBox25"
        CheckBox25.Size = New Size(15, 14)
        CheckBox25.TabIndex = 225
        CheckBox25.UseVisualStyleBackColor = True
        ' 
        ' Label585
        ' 
        Label585.BackColor = Color.Olive
        Label585.BorderStyle = BorderStyle.FixedSingle
        Label585.ForeColor = Color.White
        Label585.Location = New Point(9, 551)
        Label585.Margin = New Padding(0)
        Label585.Name = "Label585"
        Label585.Size = New Size(25, 16)
        Label585.TabIndex = 224
        Label585.Text = "27"
        Label585.TextAlign = ContentAlignment.MiddleCenter
        Label585.Visible = False
        ' 
        ' NumericUpDown276
        ' 
        NumericUpDown276.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown276.DecimalPlaces = 1
        NumericUpDown276.ForeColor = Color.White
        NumericUpDown276.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown276.Location = New Point(217, 550)
        NumericUpDown276.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown276.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown276.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown276.Name = "NumericUpDown276"
        NumericUpDown276.Size = New Size(75, 21)
        NumericUpDown276.TabIndex = 223
        NumericUpDown276.Tag = ""
        NumericUpDown276.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown277
        ' 
        NumericUpDown277.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown277.DecimalPlaces = 1
        NumericUpDown277.ForeColor = Color.White
        NumericUpDown277.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown277.Location = New Point(139, 550)
        NumericUpDown277.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown277.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown277.Name = "NumericUpDown277"
        NumericUpDown277.Size = New Size(75, 21)
        NumericUpDown277.TabIndex = 222
        NumericUpDown277.TextAlign = HorizontalAlignment.Center
        NumericUpDown277.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown278
        ' 
        NumericUpDown278.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown278.DecimalPlaces = 1
        NumericUpDown278.ForeColor = Color.White
        NumericUpDown278.Location = New Point(58, 550)
        NumericUpDown278.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown278.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown278.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown278.Name = "NumericUpDown278"
        NumericUpDown278.Size = New Size(78, 21)
        NumericUpDown278.TabIndex = 221
        NumericUpDown278.TextAlign = HorizontalAlignment.Center
        NumericUpDown278.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' CheckBox26
        ' 
        CheckBox26.AutoSize = True
        CheckBox26.ForeColor = Color.White
        CheckBox26.Location = New Point(411, 533)
        CheckBox26.Margin = New Padding(3, 2, 3, 2)
        CheckBox26.Name = "CheckBox26"
        CheckBox26.Size = New Size(48, 16)
        CheckBox26.TabIndex = 220
        CheckBox26.Text = "平直"
        CheckBox26.UseVisualStyleBackColor = True
        ' 
        ' CheckBox27
        ' 
        CheckBox27.AutoSize = True
        CheckBox27.ForeColor = Color.White
        CheckBox27.Location = New Point(411, 513)
        CheckBox27.Margin = New Padding(3, 2, 3, 2)
        CheckBox27.Name = "CheckBox27"
        CheckBox27.Size = New Size(48, 16)
        CheckBox27.TabIndex = 219
        CheckBox27.Text = "平直"
        CheckBox27.UseVisualStyleBackColor = True
        ' 
        ' CheckBox28
        ' 
        CheckBox28.AutoSize = True
        CheckBox28.ForeColor = Color.White
        CheckBox28.Location = New Point(411, 492)
        CheckBox28.Margin = New Padding(3, 2, 3, 2)
        CheckBox28.Name = "CheckBox28"
        CheckBox28.Size = New Size(48, 16)
        CheckBox28.TabIndex = 218
        CheckBox28.Text = "平直"
        CheckBox28.UseVisualStyleBackColor = True
        ' 
        ' CheckBox29
        ' 
        CheckBox29.AutoSize = True
        CheckBox29.ForeColor = Color.White
        CheckBox29.Location = New Point(411, 470)
        CheckBox29.Margin = New Padding(3, 2, 3, 2)
        CheckBox29.Name = "CheckBox29"
        CheckBox29.Size = New Size(48, 16)
        CheckBox29.TabIndex = 217
        CheckBox29.Text = "平直"
        CheckBox29.UseVisualStyleBackColor = True
        ' 
        ' CheckBox30
        ' 
        CheckBox30.AutoSize = True
        CheckBox30.ForeColor = Color.White
        CheckBox30.Location = New Point(411, 450)
        CheckBox30.Margin = New Padding(3, 2, 3, 2)
        CheckBox30.Name = "CheckBox30"
        CheckBox30.Size = New Size(48, 16)
        CheckBox30.TabIndex = 216
        CheckBox30.Text = "平直"
        CheckBox30.UseVisualStyleBackColor = True
        ' 
        ' CheckBox31
        ' 
        CheckBox31.AutoSize = True
        CheckBox31.ForeColor = Color.White
        CheckBox31.Location = New Point(411, 428)
        CheckBox31.Margin = New Padding(3, 2, 3, 2)
        CheckBox31.Name = "CheckBox31"
        CheckBox31.Size = New Size(48, 16)
        CheckBox31.TabIndex = 215
        CheckBox31.Text = "平直"
        CheckBox31.UseVisualStyleBackColor = True
        ' 
        ' CheckBox32
        ' 
        CheckBox32.AutoSize = True
        CheckBox32.ForeColor = Color.White
        CheckBox32.Location = New Point(411, 407)
        CheckBox32.Margin = New Padding(3, 2, 3, 2)
        CheckBox32.Name = "CheckBox32"
        CheckBox32.Size = New Size(48, 16)
        CheckBox32.TabIndex = 214
        CheckBox32.Text = "平直"
        CheckBox32.UseVisualStyleBackColor = True
        ' 
        ' CheckBox33
        ' 
        CheckBox33.AutoSize = True
        CheckBox33.ForeColor = Color.White
        CheckBox33.Location = New Point(411, 386)
        CheckBox33.Margin = New Padding(3, 2, 3, 2)
        CheckBox33.Name = "CheckBox33"
        CheckBox33.Size = New Size(48, 16)
        CheckBox33.TabIndex = 213
        CheckBox33.Text = "平直"
        CheckBox33.UseVisualStyleBackColor = True
        ' 
        ' CheckBox34
        ' 
        CheckBox34.AutoSize = True
        CheckBox34.ForeColor = Color.White
        CheckBox34.Location = New Point(411, 364)
        CheckBox34.Margin = New Padding(3, 2, 3, 2)
        CheckBox34.Name = "CheckBox34"
        CheckBox34.Size = New Size(48, 16)
        CheckBox34.TabIndex = 212
        CheckBox34.Text = "平直"
        CheckBox34.UseVisualStyleBackColor = True
        ' 
        ' CheckBox35
        ' 
        CheckBox35.AutoSize = True
        CheckBox35.ForeColor = Color.White
        CheckBox35.Location = New Point(411, 344)
        CheckBox35.Margin = New Padding(3, 2, 3, 2)
        CheckBox35.Name = "CheckBox35"
        CheckBox35.Size = New Size(48, 16)
        CheckBox35.TabIndex = 211
        CheckBox35.Text = "平直"
        CheckBox35.UseVisualStyleBackColor = True
        ' 
        ' CheckBox36
        ' 
        CheckBox36.AutoSize = True
        CheckBox36.Checked = True
        CheckBox36.CheckState = CheckState.Checked
        CheckBox36.Location = New Point(37, 533)
        CheckBox36.Margin = New Padding(3, 2, 3, 2)
        CheckBox36.Name = "CheckBox36"
        CheckBox36.Size = New Size(15, 14)
        CheckBox36.TabIndex = 210
        CheckBox36.UseVisualStyleBackColor = True
        ' 
        ' CheckBox37
        ' 
        CheckBox37.AutoSize = True
        CheckBox37.Checked = True
        CheckBox37.CheckState = CheckState.Checked
        CheckBox37.Location = New Point(37, 513)
        CheckBox37.Margin = New Padding(3, 2, 3, 2)
        CheckBox37.Name = "CheckBox37"
        CheckBox37.Size = New Size(15, 14)
        CheckBox37.TabIndex = 209
        CheckBox37.UseVisualStyleBackColor = True
        ' 
        ' CheckBox38
        ' 
        CheckBox38.AutoSize = True
        CheckBox38.Checked = True
        CheckBox38.CheckState = CheckState.Checked
        CheckBox38.Location = New Point(37, 492)
        CheckBox38.Margin = New Padding(3, 2, 3, 2)
        CheckBox38.Name = "CheckBox38"
        CheckBox38.Size = New Size(15, 14)
        CheckBox38.TabIndex = 208
        CheckBox38.UseVisualStyleBackColor = True
        ' 
        ' CheckBox39
        ' 
        CheckBox39.AutoSize = True
        CheckBox39.Checked = True
        CheckBox39.CheckState = CheckState.Checked
        CheckBox39.Location = New Point(37, 470)
        CheckBox39.Margin = New Padding(3, 2, 3, 2)
        CheckBox39.Name = "CheckBox39"
        CheckBox39.Size = New Size(15, 14)
        CheckBox39.TabIndex = 207
        CheckBox39.UseVisualStyleBackColor = True
        ' 
        ' CheckBox40
        ' 
        CheckBox40.AutoSize = True
        CheckBox40.Checked = True
        CheckBox40.CheckState = CheckState.Checked
        CheckBox40.Location = New Point(37, 450)
        CheckBox40.Margin = New Padding(3, 2, 3, 2)
        CheckBox40.Name = "CheckBox40"
        CheckBox40.Size = New Size(15, 14)
        CheckBox40.TabIndex = 206
        CheckBox40.UseVisualStyleBackColor = True
        ' 
        ' CheckBox41
        ' 
        CheckBox41.AutoSize = True
        CheckBox41.Checked = True
        CheckBox41.CheckState = CheckState.Checked
        CheckBox41.Location = New Point(37, 428)
        CheckBox41.Margin = New Padding(3, 2, 3, 2)
        CheckBox41.Name = "CheckBox41"
        CheckBox41.Size = New Size(15, 14)
        CheckBox41.TabIndex = 205
        CheckBox41.UseVisualStyleBackColor = True
        ' 
        ' CheckBox42
        ' 
        CheckBox42.AutoSize = True
        CheckBox42.Checked = True
        CheckBox42.CheckState = CheckState.Checked
        CheckBox42.Location = New Point(37, 407)
        CheckBox42.Margin = New Padding(3, 2, 3, 2)
        CheckBox42.Name = "CheckBox42"
        CheckBox42.Size = New Size(15, 14)
        CheckBox42.TabIndex = 204
        CheckBox42.UseVisualStyleBackColor = True
        ' 
        ' CheckBox43
        ' 
        CheckBox43.AutoSize = True
        CheckBox43.Checked = True
        CheckBox43.CheckState = CheckState.Checked
        CheckBox43.Location = New Point(37, 386)
        CheckBox43.Margin = New Padding(3, 2, 3, 2)
        CheckBox43.Name = "CheckBox43"
        CheckBox43.Size = New Size(15, 14)
        CheckBox43.TabIndex = 203
        CheckBox43.UseVisualStyleBackColor = True
        ' 
        ' CheckBox44
        ' 
        CheckBox44.AutoSize = True
        CheckBox44.Checked = True
        CheckBox44.CheckState = CheckState.Checked
        CheckBox44.Location = New Point(37, 364)
        CheckBox44.Margin = New Padding(3, 2, 3, 2)
        CheckBox44.Name = "CheckBox44"
        CheckBox44.Size = New Size(15, 14)
        CheckBox44.TabIndex = 202
        CheckBox44.UseVisualStyleBackColor = True
        ' 
        ' CheckBox45
        ' 
        CheckBox45.AutoSize = True
        CheckBox45.Checked = True
        CheckBox45.CheckState = CheckState.Checked
        CheckBox45.Location = New Point(37, 344)
        CheckBox45.Margin = New Padding(3, 2, 3, 2)
        CheckBox45.Name = "CheckBox45"
        CheckBox45.Size = New Size(15, 14)
        CheckBox45.TabIndex = 201
        CheckBox45.UseVisualStyleBackColor = True
        ' 
        ' Label586
        ' 
        Label586.BackColor = Color.Olive
        Label586.BorderStyle = BorderStyle.FixedSingle
        Label586.ForeColor = Color.White
        Label586.Location = New Point(9, 530)
        Label586.Margin = New Padding(0)
        Label586.Name = "Label586"
        Label586.Size = New Size(25, 16)
        Label586.TabIndex = 200
        Label586.Text = "26"
        Label586.TextAlign = ContentAlignment.MiddleCenter
        Label586.Visible = False
        ' 
        ' Label587
        ' 
        Label587.BackColor = Color.Olive
        Label587.BorderStyle = BorderStyle.FixedSingle
        Label587.ForeColor = Color.White
        Label587.Location = New Point(9, 511)
        Label587.Margin = New Padding(0)
        Label587.Name = "Label587"
        Label587.Padding = New Padding(1, 0, 0, 0)
        Label587.Size = New Size(25, 16)
        Label587.TabIndex = 199
        Label587.Text = "25"
        Label587.TextAlign = ContentAlignment.MiddleCenter
        Label587.Visible = False
        ' 
        ' Label588
        ' 
        Label588.BackColor = Color.Olive
        Label588.BorderStyle = BorderStyle.FixedSingle
        Label588.ForeColor = Color.White
        Label588.Location = New Point(9, 490)
        Label588.Margin = New Padding(0)
        Label588.Name = "Label588"
        Label588.Padding = New Padding(1, 0, 0, 0)
        Label588.Size = New Size(25, 16)
        Label588.TabIndex = 198
        Label588.Text = "24"
        Label588.TextAlign = ContentAlignment.MiddleCenter
        Label588.Visible = False
        ' 
        ' Label589
        ' 
        Label589.BackColor = Color.Olive
        Label589.BorderStyle = BorderStyle.FixedSingle
        Label589.ForeColor = Color.White
        Label589.Location = New Point(9, 469)
        Label589.Margin = New Padding(0)
        Label589.Name = "Label589"
        Label589.Padding = New Padding(1, 0, 0, 0)
        Label589.Size = New Size(25, 16)
        Label589.TabIndex = 197
        Label589.Text = "23"
        Label589.TextAlign = ContentAlignment.MiddleCenter
        Label589.Visible = False
        ' 
        ' Label590
        ' 
        Label590.BackColor = Color.Olive
        Label590.BorderStyle = BorderStyle.FixedSingle
        Label590.ForeColor = Color.White
        Label590.Location = New Point(9, 448)
        Label590.Margin = New Padding(0)
        Label590.Name = "Label590"
        Label590.Padding = New Padding(1, 0, 0, 0)
        Label590.Size = New Size(25, 16)
        Label590.TabIndex = 196
        Label590.Text = "22"
        Label590.TextAlign = ContentAlignment.MiddleCenter
        Label590.Visible = False
        ' 
        ' Label591
        ' 
        Label591.BackColor = Color.Olive
        Label591.BorderStyle = BorderStyle.FixedSingle
        Label591.ForeColor = Color.White
        Label591.Location = New Point(9, 426)
        Label591.Margin = New Padding(0)
        Label591.Name = "Label591"
        Label591.Padding = New Padding(1, 0, 0, 0)
        Label591.Size = New Size(25, 16)
        Label591.TabIndex = 195
        Label591.Text = "21"
        Label591.TextAlign = ContentAlignment.MiddleCenter
        Label591.Visible = False
        ' 
        ' Label592
        ' 
        Label592.BackColor = Color.Olive
        Label592.BorderStyle = BorderStyle.FixedSingle
        Label592.ForeColor = Color.White
        Label592.Location = New Point(9, 405)
        Label592.Margin = New Padding(0)
        Label592.Name = "Label592"
        Label592.Padding = New Padding(1, 0, 0, 0)
        Label592.Size = New Size(25, 16)
        Label592.TabIndex = 194
        Label592.Text = "20"
        Label592.TextAlign = ContentAlignment.MiddleCenter
        Label592.Visible = False
        ' 
        ' Label593
        ' 
        Label593.BackColor = Color.Olive
        Label593.BorderStyle = BorderStyle.FixedSingle
        Label593.ForeColor = Color.White
        Label593.Location = New Point(9, 384)
        Label593.Margin = New Padding(0)
        Label593.Name = "Label593"
        Label593.Padding = New Padding(1, 0, 0, 0)
        Label593.Size = New Size(25, 16)
        Label593.TabIndex = 193
        Label593.Text = "19"
        Label593.TextAlign = ContentAlignment.MiddleCenter
        Label593.Visible = False
        ' 
        ' Label594
        ' 
        Label594.BackColor = Color.Olive
        Label594.BorderStyle = BorderStyle.FixedSingle
        Label594.ForeColor = Color.White
        Label594.Location = New Point(9, 362)
        Label594.Margin = New Padding(0)
        Label594.Name = "Label594"
        Label594.Padding = New Padding(1, 0, 0, 0)
        Label594.Size = New Size(25, 16)
        Label594.TabIndex = 192
        Label594.Text = "18"
        Label594.TextAlign = ContentAlignment.MiddleCenter
        Label594.Visible = False
        ' 
        ' Label595
        ' 
        Label595.BackColor = Color.Olive
        Label595.BorderStyle = BorderStyle.FixedSingle
        Label595.ForeColor = Color.White
        Label595.Location = New Point(9, 342)
        Label595.Margin = New Padding(0)
        Label595.Name = "Label595"
        Label595.Padding = New Padding(1, 0, 0, 0)
        Label595.Size = New Size(25, 16)
        Label595.TabIndex = 191
        Label595.Text = "17"
        Label595.TextAlign = ContentAlignment.MiddleCenter
        Label595.Visible = False
        ' 
        ' NumericUpDown279
        ' 
        NumericUpDown279.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown279.DecimalPlaces = 1
        NumericUpDown279.ForeColor = Color.White
        NumericUpDown279.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown279.Location = New Point(217, 529)
        NumericUpDown279.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown279.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown279.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown279.Name = "NumericUpDown279"
        NumericUpDown279.Size = New Size(75, 21)
        NumericUpDown279.TabIndex = 190
        NumericUpDown279.Tag = ""
        NumericUpDown279.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown280
        ' 
        NumericUpDown280.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown280.DecimalPlaces = 1
        NumericUpDown280.ForeColor = Color.White
        NumericUpDown280.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown280.Location = New Point(139, 529)
        NumericUpDown280.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown280.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown280.Name = "NumericUpDown280"
        NumericUpDown280.Size = New Size(75, 21)
        NumericUpDown280.TabIndex = 189
        NumericUpDown280.TextAlign = HorizontalAlignment.Center
        NumericUpDown280.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown281
        ' 
        NumericUpDown281.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown281.DecimalPlaces = 1
        NumericUpDown281.ForeColor = Color.White
        NumericUpDown281.Location = New Point(58, 529)
        NumericUpDown281.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown281.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown281.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown281.Name = "NumericUpDown281"
        NumericUpDown281.Size = New Size(78, 21)
        NumericUpDown281.TabIndex = 188
        NumericUpDown281.TextAlign = HorizontalAlignment.Center
        NumericUpDown281.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        ' 
        ' NumericUpDown282
        ' 
        NumericUpDown282.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown282.DecimalPlaces = 1
        NumericUpDown282.ForeColor = Color.White
        NumericUpDown282.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown282.Location = New Point(217, 508)
        NumericUpDown282.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown282.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown282.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown282.Name = "NumericUpDown282"
        NumericUpDown282.Size = New Size(75, 21)
        NumericUpDown282.TabIndex = 187
        NumericUpDown282.Tag = ""
        NumericUpDown282.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown283
        ' 
        NumericUpDown283.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown283.DecimalPlaces = 1
        NumericUpDown283.ForeColor = Color.White
        NumericUpDown283.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown283.Location = New Point(139, 508)
        NumericUpDown283.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown283.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown283.Name = "NumericUpDown283"
        NumericUpDown283.Size = New Size(75, 21)
        NumericUpDown283.TabIndex = 186
        NumericUpDown283.TextAlign = HorizontalAlignment.Center
        NumericUpDown283.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown284
        ' 
        NumericUpDown284.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown284.DecimalPlaces = 1
        NumericUpDown284.ForeColor = Color.White
        NumericUpDown284.Location = New Point(58, 508)
        NumericUpDown284.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown284.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown284.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown284.Name = "NumericUpDown284"
        NumericUpDown284.Size = New Size(78, 21)
        NumericUpDown284.TabIndex = 185
        NumericUpDown284.TextAlign = HorizontalAlignment.Center
        NumericUpDown284.Value = New Decimal(New Integer() {6110, 0, 0, 0})
        ' 
        ' NumericUpDown285
        ' 
        NumericUpDown285.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown285.DecimalPlaces = 1
        NumericUpDown285.ForeColor = Color.White
        NumericUpDown285.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown285.Location = New Point(217, 487)
        NumericUpDown285.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown285.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown285.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown285.Name = "NumericUpDown285"
        NumericUpDown285.Size = New Size(75, 21)
        NumericUpDown285.TabIndex = 184
        NumericUpDown285.Tag = ""
        NumericUpDown285.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown286
        ' 
        NumericUpDown286.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown286.DecimalPlaces = 1
        NumericUpDown286.ForeColor = Color.White
        NumericUpDown286.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown286.Location = New Point(139, 487)
        NumericUpDown286.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown286.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown286.Name = "NumericUpDown286"
        NumericUpDown286.Size = New Size(75, 21)
        NumericUpDown286.TabIndex = 183
        NumericUpDown286.TextAlign = HorizontalAlignment.Center
        NumericUpDown286.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' NumericUpDown287
        ' 
        NumericUpDown287.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown287.DecimalPlaces = 1
        NumericUpDown287.ForeColor = Color.White
        NumericUpDown287.Location = New Point(58, 487)
        NumericUpDown287.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown287.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown287.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown287.Name = "NumericUpDown287"
        NumericUpDown287.Size = New Size(78, 21)
        NumericUpDown287.TabIndex = 182
        NumericUpDown287.TextAlign = HorizontalAlignment.Center
        NumericUpDown287.Value = New Decimal(New Integer() {13768, 0, 0, 0})
        ' 
        ' NumericUpDown288
        ' 
        NumericUpDown288.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown288.DecimalPlaces = 1
        NumericUpDown288.ForeColor = Color.White
        NumericUpDown288.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown288.Location = New Point(139, 445)
        NumericUpDown288.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown288.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown288.Name = "NumericUpDown288"
        NumericUpDown288.Size = New Size(75, 21)
        NumericUpDown288.TabIndex = 177
        NumericUpDown288.TextAlign = HorizontalAlignment.Center
        NumericUpDown288.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown289
        ' 
        NumericUpDown289.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown289.DecimalPlaces = 1
        NumericUpDown289.ForeColor = Color.White
        NumericUpDown289.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown289.Location = New Point(217, 466)
        NumericUpDown289.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown289.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown289.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown289.Name = "NumericUpDown289"
        NumericUpDown289.Size = New Size(75, 21)
        NumericUpDown289.TabIndex = 181
        NumericUpDown289.Tag = ""
        NumericUpDown289.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown290
        ' 
        NumericUpDown290.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown290.DecimalPlaces = 1
        NumericUpDown290.ForeColor = Color.White
        NumericUpDown290.Location = New Point(58, 445)
        NumericUpDown290.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown290.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown290.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown290.Name = "NumericUpDown290"
        NumericUpDown290.Size = New Size(78, 21)
        NumericUpDown290.TabIndex = 176
        NumericUpDown290.TextAlign = HorizontalAlignment.Center
        NumericUpDown290.Value = New Decimal(New Integer() {3630, 0, 0, 0})
        ' 
        ' NumericUpDown291
        ' 
        NumericUpDown291.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown291.DecimalPlaces = 1
        NumericUpDown291.ForeColor = Color.White
        NumericUpDown291.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown291.Location = New Point(139, 466)
        NumericUpDown291.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown291.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown291.Name = "NumericUpDown291"
        NumericUpDown291.Size = New Size(75, 21)
        NumericUpDown291.TabIndex = 180
        NumericUpDown291.TextAlign = HorizontalAlignment.Center
        NumericUpDown291.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown292
        ' 
        NumericUpDown292.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown292.DecimalPlaces = 1
        NumericUpDown292.ForeColor = Color.White
        NumericUpDown292.Location = New Point(58, 466)
        NumericUpDown292.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown292.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown292.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown292.Name = "NumericUpDown292"
        NumericUpDown292.Size = New Size(78, 21)
        NumericUpDown292.TabIndex = 179
        NumericUpDown292.TextAlign = HorizontalAlignment.Center
        NumericUpDown292.Value = New Decimal(New Integer() {8640, 0, 0, 0})
        ' 
        ' NumericUpDown293
        ' 
        NumericUpDown293.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown293.DecimalPlaces = 1
        NumericUpDown293.ForeColor = Color.White
        NumericUpDown293.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown293.Location = New Point(217, 424)
        NumericUpDown293.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown293.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown293.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown293.Name = "NumericUpDown293"
        NumericUpDown293.Size = New Size(75, 21)
        NumericUpDown293.TabIndex = 175
        NumericUpDown293.Tag = ""
        NumericUpDown293.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown294
        ' 
        NumericUpDown294.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown294.DecimalPlaces = 1
        NumericUpDown294.ForeColor = Color.White
        NumericUpDown294.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown294.Location = New Point(139, 424)
        NumericUpDown294.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown294.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown294.Name = "NumericUpDown294"
        NumericUpDown294.Size = New Size(75, 21)
        NumericUpDown294.TabIndex = 174
        NumericUpDown294.TextAlign = HorizontalAlignment.Center
        NumericUpDown294.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown295
        ' 
        NumericUpDown295.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown295.DecimalPlaces = 1
        NumericUpDown295.ForeColor = Color.White
        NumericUpDown295.Location = New Point(58, 424)
        NumericUpDown295.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown295.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown295.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown295.Name = "NumericUpDown295"
        NumericUpDown295.Size = New Size(78, 21)
        NumericUpDown295.TabIndex = 173
        NumericUpDown295.TextAlign = HorizontalAlignment.Center
        NumericUpDown295.Value = New Decimal(New Integer() {1530, 0, 0, 0})
        ' 
        ' NumericUpDown296
        ' 
        NumericUpDown296.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown296.DecimalPlaces = 1
        NumericUpDown296.ForeColor = Color.White
        NumericUpDown296.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown296.Location = New Point(217, 403)
        NumericUpDown296.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown296.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown296.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown296.Name = "NumericUpDown296"
        NumericUpDown296.Size = New Size(75, 21)
        NumericUpDown296.TabIndex = 172
        NumericUpDown296.Tag = ""
        NumericUpDown296.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown297
        ' 
        NumericUpDown297.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown297.DecimalPlaces = 1
        NumericUpDown297.ForeColor = Color.White
        NumericUpDown297.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown297.Location = New Point(139, 403)
        NumericUpDown297.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown297.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown297.Name = "NumericUpDown297"
        NumericUpDown297.Size = New Size(75, 21)
        NumericUpDown297.TabIndex = 171
        NumericUpDown297.TextAlign = HorizontalAlignment.Center
        NumericUpDown297.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown298
        ' 
        NumericUpDown298.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown298.DecimalPlaces = 1
        NumericUpDown298.ForeColor = Color.White
        NumericUpDown298.Location = New Point(58, 403)
        NumericUpDown298.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown298.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown298.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown298.Name = "NumericUpDown298"
        NumericUpDown298.Size = New Size(78, 21)
        NumericUpDown298.TabIndex = 170
        NumericUpDown298.TextAlign = HorizontalAlignment.Center
        NumericUpDown298.Value = New Decimal(New Integer() {642, 0, 0, 0})
        ' 
        ' NumericUpDown299
        ' 
        NumericUpDown299.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown299.DecimalPlaces = 1
        NumericUpDown299.ForeColor = Color.White
        NumericUpDown299.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown299.Location = New Point(217, 382)
        NumericUpDown299.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown299.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown299.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown299.Name = "NumericUpDown299"
        NumericUpDown299.Size = New Size(75, 21)
        NumericUpDown299.TabIndex = 169
        NumericUpDown299.Tag = ""
        NumericUpDown299.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown300
        ' 
        NumericUpDown300.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown300.DecimalPlaces = 1
        NumericUpDown300.ForeColor = Color.White
        NumericUpDown300.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown300.Location = New Point(139, 382)
        NumericUpDown300.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown300.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown300.Name = "NumericUpDown300"
        NumericUpDown300.Size = New Size(75, 21)
        NumericUpDown300.TabIndex = 168
        NumericUpDown300.TextAlign = HorizontalAlignment.Center
        NumericUpDown300.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown301
        ' 
        NumericUpDown301.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown301.DecimalPlaces = 1
        NumericUpDown301.ForeColor = Color.White
        NumericUpDown301.Location = New Point(58, 382)
        NumericUpDown301.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown301.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown301.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown301.Name = "NumericUpDown301"
        NumericUpDown301.Size = New Size(78, 21)
        NumericUpDown301.TabIndex = 167
        NumericUpDown301.TextAlign = HorizontalAlignment.Center
        NumericUpDown301.Value = New Decimal(New Integer() {270, 0, 0, 0})
        ' 
        ' NumericUpDown302
        ' 
        NumericUpDown302.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown302.DecimalPlaces = 1
        NumericUpDown302.ForeColor = Color.White
        NumericUpDown302.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown302.Location = New Point(139, 340)
        NumericUpDown302.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown302.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown302.Name = "NumericUpDown302"
        NumericUpDown302.Size = New Size(75, 21)
        NumericUpDown302.TabIndex = 162
        NumericUpDown302.TextAlign = HorizontalAlignment.Center
        NumericUpDown302.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        ' 
        ' NumericUpDown303
        ' 
        NumericUpDown303.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown303.DecimalPlaces = 1
        NumericUpDown303.ForeColor = Color.White
        NumericUpDown303.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown303.Location = New Point(217, 361)
        NumericUpDown303.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown303.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown303.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown303.Name = "NumericUpDown303"
        NumericUpDown303.Size = New Size(75, 21)
        NumericUpDown303.TabIndex = 166
        NumericUpDown303.Tag = ""
        NumericUpDown303.TextAlign = HorizontalAlignment.Center
        ' 
        ' NumericUpDown304
        ' 
        NumericUpDown304.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown304.DecimalPlaces = 1
        NumericUpDown304.ForeColor = Color.White
        NumericUpDown304.Location = New Point(58, 340)
        NumericUpDown304.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown304.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown304.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown304.Name = "NumericUpDown304"
        NumericUpDown304.Size = New Size(78, 21)
        NumericUpDown304.TabIndex = 161
        NumericUpDown304.TextAlign = HorizontalAlignment.Center
        NumericUpDown304.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        ' 
        ' NumericUpDown305
        ' 
        NumericUpDown305.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown305.DecimalPlaces = 1
        NumericUpDown305.ForeColor = Color.White
        NumericUpDown305.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown305.Location = New Point(139, 361)
        NumericUpDown305.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown305.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        NumericUpDown305.Name = "NumericUpDown305"
        NumericUpDown305.Size = New Size(75, 21)
        NumericUpDown305.TabIndex = 165
        NumericUpDown305.TextAlign = HorizontalAlignment.Center
        NumericUpDown305.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        ' 
        ' NumericUpDown306
        ' 
        NumericUpDown306.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown306.DecimalPlaces = 1
        NumericUpDown306.ForeColor = Color.White
        NumericUpDown306.Location = New Point(58, 361)
        NumericUpDown306.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown306.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        NumericUpDown306.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        NumericUpDown306.Name = "NumericUpDown306"
        NumericUpDown306.Size = New Size(78, 21)
        NumericUpDown306.TabIndex = 164
        NumericUpDown306.TextAlign = HorizontalAlignment.Center
        NumericUpDown306.Value = New Decimal(New Integer() {114, 0, 0, 0})
        ' 
        ' NumericUpDown307
        ' 
        NumericUpDown307.BackColor = Color.FromArgb(CByte(20), CByte(20), CByte(20))
        NumericUpDown307.DecimalPlaces = 1
        NumericUpDown307.ForeColor = Color.White
        NumericUpDown307.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown307.Location = New Point(217, 340)
        NumericUpDown307.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown307.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown307.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        NumericUpDown307.Name = "NumericUpDown307"
        NumericUpDown307.Size = New Size(75, 21)
        NumericUpDown307.TabIndex = 163
        NumericUpDown307.Tag = ""
        NumericUpDown307.TextAlign = HorizontalAlignment.Center
    End Sub

End Class
