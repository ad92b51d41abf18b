Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Button258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button258.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button258.ForeColor = System.Drawing.Color.White
        Me.Button258.Location = New System.Drawing.Point(103, 385)
        Me.Button258.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button258.Name = "Button258"
        Me.Button258.Size = New System.Drawing.Size(36, 23)
        Me.Button258.TabIndex = 383
        Me.Button258.Text = "关"
        Me.Button258.UseVisualStyleBackColor = False
        '
        'Button259
        '
        Me.Button259.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button259.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button259.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button259.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button259.ForeColor = System.Drawing.Color.White
        Me.Button259.Location = New System.Drawing.Point(406, 355)
        Me.Button259.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button259.Name = "Button259"
        Me.Button259.Size = New System.Drawing.Size(36, 23)
        Me.Button259.TabIndex = 381
        Me.Button259.Text = "关"
        Me.Button259.UseVisualStyleBackColor = False
        '
        'Button260
        '
        Me.Button260.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button260.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button260.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button260.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button260.ForeColor = System.Drawing.Color.White
        Me.Button260.Location = New System.Drawing.Point(305, 356)
        Me.Button260.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(36, 23)
        Me.Button260.TabIndex = 379
        Me.Button260.Text = "关"
        Me.Button260.UseVisualStyleBackColor = False
        '
        'Button261
        '
        Me.Button261.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button261.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button261.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button261.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button261.ForeColor = System.Drawing.Color.White
        Me.Button261.Location = New System.Drawing.Point(103, 355)
        Me.Button261.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button261.Name = "Button261"
        Me.Button261.Size = New System.Drawing.Size(36, 23)
        Me.Button261.TabIndex = 375
        Me.Button261.Text = "关"
        Me.Button261.UseVisualStyleBackColor = False
        '
        'Button262
        '
        Me.Button262.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button262.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button262.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button262.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button262.ForeColor = System.Drawing.Color.White
        Me.Button262.Location = New System.Drawing.Point(406, 325)
        Me.Button262.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button262.Name = "Button262"
        Me.Button262.Size = New System.Drawing.Size(36, 23)
        Me.Button262.TabIndex = 373
        Me.Button262.Text = "关"
        Me.Button262.UseVisualStyleBackColor = False
        '
        'Button263
        '
        Me.Button263.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button263.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button263.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button263.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button263.ForeColor = System.Drawing.Color.White
        Me.Button263.Location = New System.Drawing.Point(305, 325)
        Me.Button263.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button263.Name = "Button263"
        Me.Button263.Size = New System.Drawing.Size(36, 23)
        Me.Button263.TabIndex = 371
        Me.Button263.Text = "关"
        Me.Button263.UseVisualStyleBackColor = False
        '
        'Button264
        '
        Me.Button264.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button264.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button264.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button264.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button264.ForeColor = System.Drawing.Color.White
        Me.Button264.Location = New System.Drawing.Point(103, 325)
        Me.Button264.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button264.Name = "Button264"
        Me.Button264.Size = New System.Drawing.Size(36, 23)
        Me.Button264.TabIndex = 367
        Me.Button264.Text = "关"
        Me.Button264.UseVisualStyleBackColor = False
        '
        'Button265
        '
        Me.Button265.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button265.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button265.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button265.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button265.ForeColor = System.Drawing.Color.White
        Me.Button265.Location = New System.Drawing.Point(406, 295)
        Me.Button265.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button265.Name = "Button265"
        Me.Button265.Size = New System.Drawing.Size(36, 23)
        Me.Button265.TabIndex = 363
        Me.Button265.Text = "关"
        Me.Button265.UseVisualStyleBackColor = False
        '
        'Button266
        '
        Me.Button266.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button266.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button266.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button266.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button266.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button266.ForeColor = System.Drawing.Color.White
        Me.Button266.Location = New System.Drawing.Point(305, 294)
        Me.Button266.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button266.Name = "Button266"
        Me.Button266.Size = New System.Drawing.Size(36, 23)
        Me.Button266.TabIndex = 361
        Me.Button266.Text = "关"
        Me.Button266.UseVisualStyleBackColor = False
        '
        'NumericUpDown260
        '
        Me.NumericUpDown260.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown260.DecimalPlaces = 1
        Me.NumericUpDown260.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown260.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown260.Location = New System.Drawing.Point(343, 296)
        Me.NumericUpDown260.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown260.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown260.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown260.Name = "NumericUpDown260"
        Me.NumericUpDown260.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown260.TabIndex = 360
        Me.NumericUpDown260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button267
        '
        Me.Button267.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button267.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button267.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button267.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button267.ForeColor = System.Drawing.Color.White
        Me.Button267.Location = New System.Drawing.Point(103, 295)
        Me.Button267.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button267.Name = "Button267"
        Me.Button267.Size = New System.Drawing.Size(36, 23)
        Me.Button267.TabIndex = 357
        Me.Button267.Text = "OFF"
        Me.Button267.UseVisualStyleBackColor = False
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel59.Location = New System.Drawing.Point(90, 305)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(1230, 2)
        Me.Panel59.TabIndex = 364
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel60.Location = New System.Drawing.Point(90, 335)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(1230, 2)
        Me.Panel60.TabIndex = 494
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel61.Location = New System.Drawing.Point(90, 515)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(1230, 2)
        Me.Panel61.TabIndex = 500
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel62.Location = New System.Drawing.Point(90, 485)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(1230, 2)
        Me.Panel62.TabIndex = 499
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel63.Location = New System.Drawing.Point(90, 455)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(1230, 2)
        Me.Panel63.TabIndex = 498
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel64.Location = New System.Drawing.Point(90, 425)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(1230, 2)
        Me.Panel64.TabIndex = 497
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel65.Location = New System.Drawing.Point(90, 395)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(1230, 2)
        Me.Panel65.TabIndex = 496
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel66.Location = New System.Drawing.Point(90, 365)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(1230, 2)
        Me.Panel66.TabIndex = 495
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel67.Location = New System.Drawing.Point(850, 276)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(2, 283)
        Me.Panel67.TabIndex = 507
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel68.Location = New System.Drawing.Point(750, 276)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(2, 283)
        Me.Panel68.TabIndex = 506
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel69.Location = New System.Drawing.Point(650, 276)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(2, 283)
        Me.Panel69.TabIndex = 505
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel70.Location = New System.Drawing.Point(550, 276)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(2, 283)
        Me.Panel70.TabIndex = 504
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel71.Location = New System.Drawing.Point(450, 276)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(2, 283)
        Me.Panel71.TabIndex = 503
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel72.Location = New System.Drawing.Point(350, 276)
        Me.Panel72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(2, 283)
        Me.Panel72.TabIndex = 502
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel73.Location = New System.Drawing.Point(250, 276)
        Me.Panel73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(2, 283)
        Me.Panel73.TabIndex = 501
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel74.Location = New System.Drawing.Point(150, 276)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(2, 283)
        Me.Panel74.TabIndex = 365
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button140.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button140.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button140.ForeColor = System.Drawing.Color.White
        Me.Button140.Location = New System.Drawing.Point(1011, 177)
        Me.Button140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(36, 23)
        Me.Button140.TabIndex = 323
        Me.Button140.Text = "关"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button141.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button141.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button141.ForeColor = System.Drawing.Color.White
        Me.Button141.Location = New System.Drawing.Point(1011, 207)
        Me.Button141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(36, 23)
        Me.Button141.TabIndex = 331
        Me.Button141.Text = "关"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button142.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button142.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button142.ForeColor = System.Drawing.Color.White
        Me.Button142.Location = New System.Drawing.Point(1011, 237)
        Me.Button142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(36, 23)
        Me.Button142.TabIndex = 339
        Me.Button142.Text = "关"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown101.DecimalPlaces = 1
        Me.NumericUpDown101.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown101.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown101.Location = New System.Drawing.Point(1251, 268)
        Me.NumericUpDown101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown101.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown101.TabIndex = 350
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button143.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button143.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button143.ForeColor = System.Drawing.Color.White
        Me.Button143.Location = New System.Drawing.Point(1011, 267)
        Me.Button143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(36, 23)
        Me.Button143.TabIndex = 347
        Me.Button143.Text = "关"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown102.DecimalPlaces = 1
        Me.NumericUpDown102.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown102.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown102.Location = New System.Drawing.Point(1251, 238)
        Me.NumericUpDown102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown102.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown102.TabIndex = 342
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown103.DecimalPlaces = 1
        Me.NumericUpDown103.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown103.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown103.Location = New System.Drawing.Point(1049, 178)
        Me.NumericUpDown103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown103.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown103.TabIndex = 322
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown136.DecimalPlaces = 1
        Me.NumericUpDown136.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown136.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown136.Location = New System.Drawing.Point(1251, 208)
        Me.NumericUpDown136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown136.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown136.TabIndex = 334
        Me.NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown137.DecimalPlaces = 1
        Me.NumericUpDown137.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown137.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown137.Location = New System.Drawing.Point(1049, 208)
        Me.NumericUpDown137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown137.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown137.TabIndex = 330
        Me.NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown138.DecimalPlaces = 1
        Me.NumericUpDown138.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown138.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown138.Location = New System.Drawing.Point(1150, 208)
        Me.NumericUpDown138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown138.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown138.TabIndex = 332
        Me.NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown139.DecimalPlaces = 1
        Me.NumericUpDown139.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown139.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown139.Location = New System.Drawing.Point(1049, 238)
        Me.NumericUpDown139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown139.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown139.TabIndex = 338
        Me.NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown140
        '
        Me.NumericUpDown140.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown140.DecimalPlaces = 1
        Me.NumericUpDown140.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown140.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown140.Location = New System.Drawing.Point(1150, 238)
        Me.NumericUpDown140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown140.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown140.TabIndex = 340
        Me.NumericUpDown140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown141
        '
        Me.NumericUpDown141.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown141.DecimalPlaces = 1
        Me.NumericUpDown141.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown141.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown141.Location = New System.Drawing.Point(1049, 268)
        Me.NumericUpDown141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown141.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown141.TabIndex = 346
        Me.NumericUpDown141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown142
        '
        Me.NumericUpDown142.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown142.DecimalPlaces = 1
        Me.NumericUpDown142.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown142.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown142.Location = New System.Drawing.Point(1150, 268)
        Me.NumericUpDown142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown142.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown142.TabIndex = 348
        Me.NumericUpDown142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown143
        '
        Me.NumericUpDown143.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown143.DecimalPlaces = 1
        Me.NumericUpDown143.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown143.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown143.Location = New System.Drawing.Point(948, 208)
        Me.NumericUpDown143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown143.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown143.TabIndex = 328
        Me.NumericUpDown143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown144
        '
        Me.NumericUpDown144.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown144.DecimalPlaces = 1
        Me.NumericUpDown144.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown144.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown144.Location = New System.Drawing.Point(948, 238)
        Me.NumericUpDown144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown144.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown144.TabIndex = 336
        Me.NumericUpDown144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown145
        '
        Me.NumericUpDown145.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown145.DecimalPlaces = 1
        Me.NumericUpDown145.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown145.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown145.Location = New System.Drawing.Point(948, 268)
        Me.NumericUpDown145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown145.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown145.TabIndex = 344
        Me.NumericUpDown145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown146
        '
        Me.NumericUpDown146.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown146.DecimalPlaces = 1
        Me.NumericUpDown146.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown146.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown146.Location = New System.Drawing.Point(1251, 178)
        Me.NumericUpDown146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown146.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown146.TabIndex = 326
        Me.NumericUpDown146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown147
        '
        Me.NumericUpDown147.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown147.DecimalPlaces = 1
        Me.NumericUpDown147.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown147.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown147.Location = New System.Drawing.Point(948, 178)
        Me.NumericUpDown147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown147.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown147.TabIndex = 320
        Me.NumericUpDown147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button144.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button144.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button144.ForeColor = System.Drawing.Color.White
        Me.Button144.Location = New System.Drawing.Point(1213, 267)
        Me.Button144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(36, 23)
        Me.Button144.TabIndex = 351
        Me.Button144.Text = "关"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button145.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button145.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button145.ForeColor = System.Drawing.Color.White
        Me.Button145.Location = New System.Drawing.Point(1112, 267)
        Me.Button145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(36, 23)
        Me.Button145.TabIndex = 349
        Me.Button145.Text = "关"
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button146.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button146.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button146.ForeColor = System.Drawing.Color.White
        Me.Button146.Location = New System.Drawing.Point(910, 267)
        Me.Button146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(36, 23)
        Me.Button146.TabIndex = 345
        Me.Button146.Text = "关"
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button147.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button147.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button147.ForeColor = System.Drawing.Color.White
        Me.Button147.Location = New System.Drawing.Point(1213, 237)
        Me.Button147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(36, 23)
        Me.Button147.TabIndex = 343
        Me.Button147.Text = "关"
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button148.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button148.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button148.ForeColor = System.Drawing.Color.White
        Me.Button148.Location = New System.Drawing.Point(1112, 237)
        Me.Button148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(36, 23)
        Me.Button148.TabIndex = 341
        Me.Button148.Text = "关"
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button149.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button149.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button149.ForeColor = System.Drawing.Color.White
        Me.Button149.Location = New System.Drawing.Point(910, 237)
        Me.Button149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(36, 23)
        Me.Button149.TabIndex = 337
        Me.Button149.Text = "关"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button150.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button150.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button150.ForeColor = System.Drawing.Color.White
        Me.Button150.Location = New System.Drawing.Point(1213, 207)
        Me.Button150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(36, 23)
        Me.Button150.TabIndex = 335
        Me.Button150.Text = "关"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button151.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button151.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button151.ForeColor = System.Drawing.Color.White
        Me.Button151.Location = New System.Drawing.Point(1112, 207)
        Me.Button151.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(36, 23)
        Me.Button151.TabIndex = 333
        Me.Button151.Text = "关"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button152.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button152.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button152.ForeColor = System.Drawing.Color.White
        Me.Button152.Location = New System.Drawing.Point(910, 207)
        Me.Button152.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(36, 23)
        Me.Button152.TabIndex = 329
        Me.Button152.Text = "关"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button153.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button153.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button153.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button153.ForeColor = System.Drawing.Color.White
        Me.Button153.Location = New System.Drawing.Point(1213, 177)
        Me.Button153.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(36, 23)
        Me.Button153.TabIndex = 327
        Me.Button153.Text = "关"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button154.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button154.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button154.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button154.ForeColor = System.Drawing.Color.White
        Me.Button154.Location = New System.Drawing.Point(1112, 177)
        Me.Button154.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(36, 23)
        Me.Button154.TabIndex = 325
        Me.Button154.Text = "关"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'NumericUpDown148
        '
        Me.NumericUpDown148.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown148.DecimalPlaces = 1
        Me.NumericUpDown148.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown148.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown148.Location = New System.Drawing.Point(1150, 178)
        Me.NumericUpDown148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown148.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown148.TabIndex = 324
        Me.NumericUpDown148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button155.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button155.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button155.ForeColor = System.Drawing.Color.White
        Me.Button155.Location = New System.Drawing.Point(910, 176)
        Me.Button155.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(36, 23)
        Me.Button155.TabIndex = 321
        Me.Button155.Text = "OFF"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(1220, 24)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(95, 14)
        Me.Label74.TabIndex = 319
        Me.Label74.Text = "Output CH12"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(1122, 25)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 14)
        Me.Label75.TabIndex = 318
        Me.Label75.Text = "Output CH11"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(1020, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(95, 14)
        Me.Label76.TabIndex = 317
        Me.Label76.Text = "Output CH10"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(915, 24)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(87, 14)
        Me.Label77.TabIndex = 316
        Me.Label77.Text = "Output CH9"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button156.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button156.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button156.ForeColor = System.Drawing.Color.White
        Me.Button156.Location = New System.Drawing.Point(1011, 56)
        Me.Button156.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(36, 23)
        Me.Button156.TabIndex = 287
        Me.Button156.Text = "关"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button157.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button157.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button157.ForeColor = System.Drawing.Color.White
        Me.Button157.Location = New System.Drawing.Point(1011, 87)
        Me.Button157.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(36, 23)
        Me.Button157.TabIndex = 295
        Me.Button157.Text = "关"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button158.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button158.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button158.ForeColor = System.Drawing.Color.White
        Me.Button158.Location = New System.Drawing.Point(1011, 117)
        Me.Button158.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(36, 23)
        Me.Button158.TabIndex = 303
        Me.Button158.Text = "关"
        Me.Button158.UseVisualStyleBackColor = False
        '
        'NumericUpDown149
        '
        Me.NumericUpDown149.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown149.DecimalPlaces = 1
        Me.NumericUpDown149.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown149.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown149.Location = New System.Drawing.Point(1251, 148)
        Me.NumericUpDown149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown149.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown149.TabIndex = 314
        Me.NumericUpDown149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button159.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button159.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button159.ForeColor = System.Drawing.Color.White
        Me.Button159.Location = New System.Drawing.Point(1011, 147)
        Me.Button159.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(36, 23)
        Me.Button159.TabIndex = 311
        Me.Button159.Text = "关"
        Me.Button159.UseVisualStyleBackColor = False
        '
        'NumericUpDown150
        '
        Me.NumericUpDown150.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown150.DecimalPlaces = 1
        Me.NumericUpDown150.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown150.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown150.Location = New System.Drawing.Point(1251, 118)
        Me.NumericUpDown150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown150.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown150.Name = "NumericUpDown150"
        Me.NumericUpDown150.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown150.TabIndex = 306
        Me.NumericUpDown150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown151
        '
        Me.NumericUpDown151.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown151.DecimalPlaces = 1
        Me.NumericUpDown151.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown151.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown151.Location = New System.Drawing.Point(1049, 58)
        Me.NumericUpDown151.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown151.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown151.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown151.TabIndex = 286
        Me.NumericUpDown151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown152
        '
        Me.NumericUpDown152.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown152.DecimalPlaces = 1
        Me.NumericUpDown152.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown152.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown152.Location = New System.Drawing.Point(1251, 88)
        Me.NumericUpDown152.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown152.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown152.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown152.TabIndex = 298
        Me.NumericUpDown152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown153
        '
        Me.NumericUpDown153.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown153.DecimalPlaces = 1
        Me.NumericUpDown153.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown153.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown153.Location = New System.Drawing.Point(1049, 88)
        Me.NumericUpDown153.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown153.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown153.TabIndex = 294
        Me.NumericUpDown153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown154
        '
        Me.NumericUpDown154.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown154.DecimalPlaces = 1
        Me.NumericUpDown154.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown154.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown154.Location = New System.Drawing.Point(1150, 88)
        Me.NumericUpDown154.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown154.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown154.Name = "NumericUpDown154"
        Me.NumericUpDown154.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown154.TabIndex = 296
        Me.NumericUpDown154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown155.DecimalPlaces = 1
        Me.NumericUpDown155.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown155.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown155.Location = New System.Drawing.Point(1049, 118)
        Me.NumericUpDown155.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown155.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown155.TabIndex = 302
        Me.NumericUpDown155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown156
        '
        Me.NumericUpDown156.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown156.DecimalPlaces = 1
        Me.NumericUpDown156.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown156.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown156.Location = New System.Drawing.Point(1150, 118)
        Me.NumericUpDown156.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown156.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown156.Name = "NumericUpDown156"
        Me.NumericUpDown156.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown156.TabIndex = 304
        Me.NumericUpDown156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown157
        '
        Me.NumericUpDown157.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown157.DecimalPlaces = 1
        Me.NumericUpDown157.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown157.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown157.Location = New System.Drawing.Point(1049, 148)
        Me.NumericUpDown157.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown157.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown157.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown157.TabIndex = 310
        Me.NumericUpDown157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown158
        '
        Me.NumericUpDown158.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown158.DecimalPlaces = 1
        Me.NumericUpDown158.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown158.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown158.Location = New System.Drawing.Point(1150, 148)
        Me.NumericUpDown158.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown158.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown158.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown158.Name = "NumericUpDown158"
        Me.NumericUpDown158.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown158.TabIndex = 312
        Me.NumericUpDown158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown159.DecimalPlaces = 1
        Me.NumericUpDown159.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown159.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown159.Location = New System.Drawing.Point(948, 88)
        Me.NumericUpDown159.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown159.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown159.Name = "NumericUpDown159"
        Me.NumericUpDown159.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown159.TabIndex = 292
        Me.NumericUpDown159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown160
        '
        Me.NumericUpDown160.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown160.DecimalPlaces = 1
        Me.NumericUpDown160.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown160.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown160.Location = New System.Drawing.Point(948, 118)
        Me.NumericUpDown160.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown160.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown160.Name = "NumericUpDown160"
        Me.NumericUpDown160.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown160.TabIndex = 300
        Me.NumericUpDown160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown161
        '
        Me.NumericUpDown161.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown161.DecimalPlaces = 1
        Me.NumericUpDown161.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown161.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown161.Location = New System.Drawing.Point(948, 148)
        Me.NumericUpDown161.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown161.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown161.TabIndex = 308
        Me.NumericUpDown161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown162.DecimalPlaces = 1
        Me.NumericUpDown162.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown162.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown162.Location = New System.Drawing.Point(1251, 58)
        Me.NumericUpDown162.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown162.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown162.TabIndex = 290
        Me.NumericUpDown162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown163
        '
        Me.NumericUpDown163.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown163.DecimalPlaces = 1
        Me.NumericUpDown163.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown163.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown163.Location = New System.Drawing.Point(948, 58)
        Me.NumericUpDown163.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown163.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown163.Name = "NumericUpDown163"
        Me.NumericUpDown163.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown163.TabIndex = 284
        Me.NumericUpDown163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button160.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button160.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button160.ForeColor = System.Drawing.Color.White
        Me.Button160.Location = New System.Drawing.Point(1213, 147)
        Me.Button160.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(36, 23)
        Me.Button160.TabIndex = 315
        Me.Button160.Text = "关"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button161.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
