Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'Button130
        '
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(36, 23)
        Me.Button130.TabIndex = 223
        Me.Button130.Text = "关"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button131.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button131.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button131.ForeColor = System.Drawing.Color.White
        Me.Button131.Location = New System.Drawing.Point(406, 236)
        Me.Button131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(36, 23)
        Me.Button131.TabIndex = 221
        Me.Button131.Text = "关"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button132.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button132.ForeColor = System.Drawing.Color.White
        Me.Button132.Location = New System.Drawing.Point(305, 236)
        Me.Button132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(36, 23)
        Me.Button132.TabIndex = 219
        Me.Button132.Text = "关"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button133.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button133.ForeColor = System.Drawing.Color.White
        Me.Button133.Location = New System.Drawing.Point(103, 236)
        Me.Button133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(36, 23)
        Me.Button133.TabIndex = 215
        Me.Button133.Text = "关"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button134.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button134.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button134.ForeColor = System.Drawing.Color.White
        Me.Button134.Location = New System.Drawing.Point(406, 206)
        Me.Button134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(36, 23)
        Me.Button134.TabIndex = 213
        Me.Button134.Text = "关"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button135.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button135.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button135.ForeColor = System.Drawing.Color.White
        Me.Button135.Location = New System.Drawing.Point(305, 206)
        Me.Button135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(36, 23)
        Me.Button135.TabIndex = 211
        Me.Button135.Text = "关"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button136.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button136.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button136.ForeColor = System.Drawing.Color.White
        Me.Button136.Location = New System.Drawing.Point(103, 206)
        Me.Button136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(36, 23)
        Me.Button136.TabIndex = 207
        Me.Button136.Text = "关"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button137.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button137.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button137.ForeColor = System.Drawing.Color.White
        Me.Button137.Location = New System.Drawing.Point(406, 176)
        Me.Button137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(36, 23)
        Me.Button137.TabIndex = 205
        Me.Button137.Text = "关"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button138.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button138.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button138.ForeColor = System.Drawing.Color.White
        Me.Button138.Location = New System.Drawing.Point(305, 176)
        Me.Button138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(36, 23)
        Me.Button138.TabIndex = 203
        Me.Button138.Text = "关"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown100.DecimalPlaces = 1
        Me.NumericUpDown100.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown100.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown100.Location = New System.Drawing.Point(343, 177)
        Me.NumericUpDown100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown100.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown100.TabIndex = 202
        Me.NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button139.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button139.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button139.ForeColor = System.Drawing.Color.White
        Me.Button139.Location = New System.Drawing.Point(103, 176)
        Me.Button139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(36, 23)
        Me.Button139.TabIndex = 199
        Me.Button139.Text = "OFF"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(816, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 14)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "Output CH8"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(718, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 14)
        Me.Label4.TabIndex = 196
        Me.Label4.Text = "Output CH7"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(616, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 14)
        Me.Label6.TabIndex = 195
        Me.Label6.Text = "Output CH6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(511, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 14)
        Me.Label8.TabIndex = 194
        Me.Label8.Text = "Output CH5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button90.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.White
        Me.Button90.Location = New System.Drawing.Point(607, 55)
        Me.Button90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(36, 23)
        Me.Button90.TabIndex = 165
        Me.Button90.Text = "关"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.White
        Me.Button91.Location = New System.Drawing.Point(607, 86)
        Me.Button91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(36, 23)
        Me.Button91.TabIndex = 173
        Me.Button91.Text = "关"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button92.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.White
        Me.Button92.Location = New System.Drawing.Point(607, 116)
        Me.Button92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(36, 23)
        Me.Button92.TabIndex = 181
        Me.Button92.Text = "关"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown53.DecimalPlaces = 1
        Me.NumericUpDown53.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown53.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown53.Location = New System.Drawing.Point(847, 147)
        Me.NumericUpDown53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown53.TabIndex = 192
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.White
        Me.Button93.Location = New System.Drawing.Point(607, 146)
        Me.Button93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(36, 23)
        Me.Button93.TabIndex = 189
        Me.Button93.Text = "关"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown54.DecimalPlaces = 1
        Me.NumericUpDown54.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown54.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown54.Location = New System.Drawing.Point(847, 117)
        Me.NumericUpDown54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown54.TabIndex = 184
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown55.DecimalPlaces = 1
        Me.NumericUpDown55.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown55.Location = New System.Drawing.Point(645, 57)
        Me.NumericUpDown55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown55.TabIndex = 164
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown56.DecimalPlaces = 1
        Me.NumericUpDown56.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown56.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown56.Location = New System.Drawing.Point(847, 87)
        Me.NumericUpDown56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown56.TabIndex = 176
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown57.DecimalPlaces = 1
        Me.NumericUpDown57.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown57.Location = New System.Drawing.Point(645, 87)
        Me.NumericUpDown57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown57.TabIndex = 172
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown58.DecimalPlaces = 1
        Me.NumericUpDown58.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown58.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown58.Location = New System.Drawing.Point(746, 87)
        Me.NumericUpDown58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown58.TabIndex = 174
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown59.DecimalPlaces = 1
        Me.NumericUpDown59.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown59.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown59.Location = New System.Drawing.Point(645, 117)
        Me.NumericUpDown59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown59.TabIndex = 180
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown60.DecimalPlaces = 1
        Me.NumericUpDown60.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown60.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown60.Location = New System.Drawing.Point(746, 117)
        Me.NumericUpDown60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown60.TabIndex = 182
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown61.DecimalPlaces = 1
        Me.NumericUpDown61.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown61.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown61.Location = New System.Drawing.Point(645, 147)
        Me.NumericUpDown61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown61.TabIndex = 188
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown62.DecimalPlaces = 1
        Me.NumericUpDown62.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown62.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown62.Location = New System.Drawing.Point(746, 147)
        Me.NumericUpDown62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown62.TabIndex = 190
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown63.DecimalPlaces = 1
        Me.NumericUpDown63.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown63.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown63.Location = New System.Drawing.Point(544, 87)
        Me.NumericUpDown63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown63.TabIndex = 170
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown64.DecimalPlaces = 1
        Me.NumericUpDown64.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown64.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown64.Location = New System.Drawing.Point(544, 117)
        Me.NumericUpDown64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown64.TabIndex = 178
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown65.DecimalPlaces = 1
        Me.NumericUpDown65.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown65.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown65.Location = New System.Drawing.Point(544, 147)
        Me.NumericUpDown65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown65.TabIndex = 186
        Me.NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown66.DecimalPlaces = 1
        Me.NumericUpDown66.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown66.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown66.Location = New System.Drawing.Point(847, 57)
        Me.NumericUpDown66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown66.TabIndex = 168
        Me.NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown67.DecimalPlaces = 1
        Me.NumericUpDown67.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown67.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown67.Location = New System.Drawing.Point(544, 57)
        Me.NumericUpDown67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown67.TabIndex = 162
        Me.NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(809, 146)
        Me.Button94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(36, 23)
        Me.Button94.TabIndex = 193
        Me.Button94.Text = "关"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button95.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(708, 146)
        Me.Button95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(36, 23)
        Me.Button95.TabIndex = 191
        Me.Button95.Text = "关"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button96.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(506, 145)
        Me.Button96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(36, 23)
        Me.Button96.TabIndex = 187
        Me.Button96.Text = "关"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.White
        Me.Button97.Location = New System.Drawing.Point(809, 117)
        Me.Button97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(36, 23)
        Me.Button97.TabIndex = 185
        Me.Button97.Text = "关"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button98.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.White
        Me.Button98.Location = New System.Drawing.Point(708, 117)
        Me.Button98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(36, 23)
        Me.Button98.TabIndex = 183
        Me.Button98.Text = "关"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button99.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button99.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(506, 116)
        Me.Button99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(36, 23)
        Me.Button99.TabIndex = 179
        Me.Button99.Text = "关"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button100.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.White
        Me.Button100.Location = New System.Drawing.Point(809, 86)
        Me.Button100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(36, 23)
        Me.Button100.TabIndex = 177
        Me.Button100.Text = "关"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button101.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(708, 86)
        Me.Button101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(36, 23)
        Me.Button101.TabIndex = 175
        Me.Button101.Text = "关"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button102.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(506, 85)
        Me.Button102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(36, 23)
        Me.Button102.TabIndex = 171
        Me.Button102.Text = "关"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button103.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button103.ForeColor = System.Drawing.Color.White
        Me.Button103.Location = New System.Drawing.Point(809, 56)
        Me.Button103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(36, 23)
        Me.Button103.TabIndex = 169
        Me.Button103.Text = "关"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button106.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button106.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button106.ForeColor = System.Drawing.Color.White
        Me.Button106.Location = New System.Drawing.Point(708, 56)
        Me.Button106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(36, 23)
        Me.Button106.TabIndex = 167
        Me.Button106.Text = "关"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown68.DecimalPlaces = 1
        Me.NumericUpDown68.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown68.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown68.Location = New System.Drawing.Point(746, 57)
        Me.NumericUpDown68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown68.TabIndex = 166
        Me.NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button107.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button107.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button107.ForeColor = System.Drawing.Color.White
        Me.Button107.Location = New System.Drawing.Point(506, 55)
        Me.Button107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(36, 23)
        Me.Button107.TabIndex = 163
        Me.Button107.Text = "OFF"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(204, 56)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 23)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "关"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonCDbridge
        '
        Me.ButtonCDbridge.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonCDbridge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCDbridge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCDbridge.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonCDbridge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCDbridge.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonCDbridge.ForeColor = System.Drawing.Color.White
        Me.ButtonCDbridge.Location = New System.Drawing.Point(844, 647)
        Me.ButtonCDbridge.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonCDbridge.Name = "ButtonCDbridge"
        Me.ButtonCDbridge.Size = New System.Drawing.Size(60, 23)
        Me.ButtonCDbridge.TabIndex = 161
        Me.ButtonCDbridge.Text = "桥接"
        Me.ButtonCDbridge.UseVisualStyleBackColor = False
        Me.ButtonCDbridge.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(204, 86)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(36, 23)
        Me.Button6.TabIndex = 108
        Me.Button6.Text = "关"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ButtonABbridge
        '
        Me.ButtonABbridge.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonABbridge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonABbridge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonABbridge.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonABbridge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonABbridge.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonABbridge.ForeColor = System.Drawing.Color.White
        Me.ButtonABbridge.Location = New System.Drawing.Point(844, 596)
        Me.ButtonABbridge.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonABbridge.Name = "ButtonABbridge"
        Me.ButtonABbridge.Size = New System.Drawing.Size(60, 23)
        Me.ButtonABbridge.TabIndex = 160
        Me.ButtonABbridge.Text = "桥接"
        Me.ButtonABbridge.UseVisualStyleBackColor = False
        Me.ButtonABbridge.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(204, 117)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(36, 23)
        Me.Button10.TabIndex = 118
        Me.Button10.Text = "关"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown31.DecimalPlaces = 1
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown31.Location = New System.Drawing.Point(444, 147)
        Me.NumericUpDown31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown31.TabIndex = 131
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(204, 147)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(36, 23)
        Me.Button14.TabIndex = 128
        Me.Button14.Text = "关"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown27.DecimalPlaces = 1
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown27.Location = New System.Drawing.Point(444, 117)
        Me.NumericUpDown27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown27.TabIndex = 121
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(242, 57)
        Me.NumericUpDown20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown20.TabIndex = 96
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(444, 87)
        Me.NumericUpDown23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown23.TabIndex = 111
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown25.DecimalPlaces = 1
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown25.Location = New System.Drawing.Point(242, 87)
        Me.NumericUpDown25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown25.TabIndex = 107
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown24.DecimalPlaces = 1
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(343, 87)
        Me.NumericUpDown24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown24.TabIndex = 109
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown29.DecimalPlaces = 1
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(242, 117)
        Me.NumericUpDown29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown29.TabIndex = 117
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown28.DecimalPlaces = 1
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown28.Location = New System.Drawing.Point(343, 117)
        Me.NumericUpDown28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown28.TabIndex = 119
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown33.DecimalPlaces = 1
        Me.NumericUpDown33.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown33.Location = New System.Drawing.Point(242, 147)
        Me.NumericUpDown33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown33.TabIndex = 127
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown32.DecimalPlaces = 1
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown32.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown32.Location = New System.Drawing.Point(343, 147)
        Me.NumericUpDown32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown32.TabIndex = 129
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown26.DecimalPlaces = 1
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown26.Location = New System.Drawing.Point(141, 86)
        Me.NumericUpDown26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown26.TabIndex = 105
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown30.DecimalPlaces = 1
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown30.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown30.TabIndex = 115
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown34.DecimalPlaces = 1
        Me.NumericUpDown34.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown34.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown34.Location = New System.Drawing.Point(141, 147)
        Me.NumericUpDown34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown34.TabIndex = 125
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(444, 57)
        Me.NumericUpDown22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown22.TabIndex = 100
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(141, 56)
        Me.NumericUpDown19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown19.TabIndex = 62
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.DimGray
        Me.Button80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button80.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.Lime
        Me.Button80.Location = New System.Drawing.Point(578, 588)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(90, 90)
        Me.Button80.TabIndex = 143
        Me.Button80.Text = "○○○●" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○●" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○●" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○●"
        Me.Button80.UseVisualStyleBackColor = False
        Me.Button80.Visible = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.DimGray
        Me.Button79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button79.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.Lime
        Me.Button79.Location = New System.Drawing.Point(457, 588)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(90, 90)
        Me.Button79.TabIndex = 142
        Me.Button79.Text = "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○"
        Me.Button79.UseVisualStyleBackColor = False
        Me.Button79.Visible = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.DimGray
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button78.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.Lime
        Me.Button78.Location = New System.Drawing.Point(702, 588)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(90, 90)
        Me.Button78.TabIndex = 141
        Me.Button78.Text = "○○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○"
        Me.Button78.UseVisualStyleBackColor = False
        Me.Button78.Visible = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.DimGray
        Me.Button77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button77.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.Lime
        Me.Button77.Location = New System.Drawing.Point(338, 588)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(90, 90)
        Me.Button77.TabIndex = 140
        Me.Button77.Text = "○●○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○●○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○●○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○●○○"
        Me.Button77.UseVisualStyleBackColor = False
        Me.Button77.Visible = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.DimGray
        Me.Button76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button76.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.Lime
        Me.Button76.Location = New System.Drawing.Point(216, 588)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(90, 90)
        Me.Button76.TabIndex = 139
        Me.Button76.Text = "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○"
        Me.Button76.UseVisualStyleBackColor = False
        Me.Button76.Visible = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.DimGray
        Me.Button75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button75.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.Lime
        Me.Button75.Location = New System.Drawing.Point(94, 588)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(90, 90)
        Me.Button75.TabIndex = 138
        Me.Button75.Text = "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○●○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○●"
        Me.Button75.UseVisualStyleBackColor = False
        Me.Button75.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(406, 147)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(36, 23)
    End Sub

End Class
