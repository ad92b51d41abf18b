Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        NumericUpDown222.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown222.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown222.Name = "NumericUpDown222"
        NumericUpDown222.Size = New Size(56, 21)
        NumericUpDown222.TabIndex = 450
        NumericUpDown222.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown223
        '
        NumericUpDown223.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown223.DecimalPlaces = 1
        NumericUpDown223.ForeColor = Color.White
        NumericUpDown223.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown223.Location = New Point(141, 446)
        NumericUpDown223.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown223.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown223.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown223.Name = "NumericUpDown223"
        NumericUpDown223.Size = New Size(56, 21)
        NumericUpDown223.TabIndex = 430
        NumericUpDown223.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown224
        '
        NumericUpDown224.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown224.DecimalPlaces = 1
        NumericUpDown224.ForeColor = Color.White
        NumericUpDown224.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown224.Location = New Point(141, 476)
        NumericUpDown224.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown224.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown224.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown224.Name = "NumericUpDown224"
        NumericUpDown224.Size = New Size(56, 21)
        NumericUpDown224.TabIndex = 438
        NumericUpDown224.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown225
        '
        NumericUpDown225.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown225.DecimalPlaces = 1
        NumericUpDown225.ForeColor = Color.White
        NumericUpDown225.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown225.Location = New Point(141, 506)
        NumericUpDown225.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown225.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown225.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown225.Name = "NumericUpDown225"
        NumericUpDown225.Size = New Size(56, 21)
        NumericUpDown225.TabIndex = 446
        NumericUpDown225.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown226
        '
        NumericUpDown226.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown226.DecimalPlaces = 1
        NumericUpDown226.ForeColor = Color.White
        NumericUpDown226.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown226.Location = New Point(444, 415)
        NumericUpDown226.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown226.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown226.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown226.Name = "NumericUpDown226"
        NumericUpDown226.Size = New Size(56, 21)
        NumericUpDown226.TabIndex = 428
        NumericUpDown226.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown227
        '
        NumericUpDown227.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown227.DecimalPlaces = 1
        NumericUpDown227.ForeColor = Color.White
        NumericUpDown227.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown227.Location = New Point(141, 416)
        NumericUpDown227.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown227.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown227.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        NumericUpDown227.Name = "NumericUpDown227"
        NumericUpDown227.Size = New Size(56, 21)
        NumericUpDown227.TabIndex = 422
        NumericUpDown227.TextAlign = HorizontalAlignment.Center
        '
        'Button224
        '
        Button224.BackColor = SystemColors.Highlight
        Button224.BackgroundImageLayout = ImageLayout.Stretch
        Button224.Cursor = Cursors.Hand
        Button224.FlatAppearance.BorderColor = Color.White
        Button224.FlatStyle = FlatStyle.Flat
        Button224.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button224.ForeColor = Color.White
        Button224.Location = New Point(406, 505)
        Button224.Margin = New Padding(3, 2, 3, 2)
        Button224.Name = "Button224"
        Button224.Size = New Size(36, 23)
        Button224.TabIndex = 453
        Button224.Text = "关"
        Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Button225.BackColor = SystemColors.Highlight
        Button225.BackgroundImageLayout = ImageLayout.Stretch
        Button225.Cursor = Cursors.Hand
        Button225.FlatAppearance.BorderColor = Color.White
        Button225.FlatStyle = FlatStyle.Flat
        Button225.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button225.ForeColor = Color.White
        Button225.Location = New Point(305, 504)
        Button225.Margin = New Padding(3, 2, 3, 2)
        Button225.Name = "Button225"
        Button225.Size = New Size(36, 23)
        Button225.TabIndex = 451
        Button225.Text = "关"
        Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Button226.BackColor = SystemColors.Highlight
        Button226.BackgroundImageLayout = ImageLayout.Stretch
        Button226.Cursor = Cursors.Hand
        Button226.FlatAppearance.BorderColor = Color.White
        Button226.FlatStyle = FlatStyle.Flat
        Button226.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button226.ForeColor = Color.White
        Button226.Location = New Point(103, 505)
        Button226.Margin = New Padding(3, 2, 3, 2)
        Button226.Name = "Button226"
        Button226.Size = New Size(36, 23)
        Button226.TabIndex = 447
        Button226.Text = "关"
        Button226.UseVisualStyleBackColor = False
        '
        'Button227
        '
        Button227.BackColor = SystemColors.Highlight
        Button227.BackgroundImageLayout = ImageLayout.Stretch
        Button227.Cursor = Cursors.Hand
        Button227.FlatAppearance.BorderColor = Color.White
        Button227.FlatStyle = FlatStyle.Flat
        Button227.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button227.ForeColor = Color.White
        Button227.Location = New Point(406, 475)
        Button227.Margin = New Padding(3, 2, 3, 2)
        Button227.Name = "Button227"
        Button227.Size = New Size(36, 23)
        Button227.TabIndex = 445
        Button227.Text = "关"
        Button227.UseVisualStyleBackColor = False
        '
        'Button228
        '
        Button228.BackColor = SystemColors.Highlight
        Button228.BackgroundImageLayout = ImageLayout.Stretch
        Button228.Cursor = Cursors.Hand
        Button228.FlatAppearance.BorderColor = Color.White
        Button228.FlatStyle = FlatStyle.Flat
        Button228.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button228.ForeColor = Color.White
        Button228.Location = New Point(305, 475)
        Button228.Margin = New Padding(3, 2, 3, 2)
        Button228.Name = "Button228"
        Button228.Size = New Size(36, 23)
        Button228.TabIndex = 443
        Button228.Text = "关"
        Button228.UseVisualStyleBackColor = False
        '
        'Button229
        '
        Button229.BackColor = SystemColors.Highlight
        Button229.BackgroundImageLayout = ImageLayout.Stretch
        Button229.Cursor = Cursors.Hand
        Button229.FlatAppearance.BorderColor = Color.White
        Button229.FlatStyle = FlatStyle.Flat
        Button229.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button229.ForeColor = Color.White
        Button229.Location = New Point(103, 475)
        Button229.Margin = New Padding(3, 2, 3, 2)
        Button229.Name = "Button229"
        Button229.Size = New Size(36, 23)
        Button229.TabIndex = 439
        Button229.Text = "关"
        Button229.UseVisualStyleBackColor = False
        '
        'Button230
        '
        Button230.BackColor = SystemColors.Highlight
        Button230.BackgroundImageLayout = ImageLayout.Stretch
        Button230.Cursor = Cursors.Hand
        Button230.FlatAppearance.BorderColor = Color.White
        Button230.FlatStyle = FlatStyle.Flat
        Button230.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button230.ForeColor = Color.White
        Button230.Location = New Point(406, 445)
        Button230.Margin = New Padding(3, 2, 3, 2)
        Button230.Name = "Button230"
        Button230.Size = New Size(36, 23)
        Button230.TabIndex = 437
        Button230.Text = "关"
        Button230.UseVisualStyleBackColor = False
        '
        'Button231
        '
        Button231.BackColor = SystemColors.Highlight
        Button231.BackgroundImageLayout = ImageLayout.Stretch
        Button231.Cursor = Cursors.Hand
        Button231.FlatAppearance.BorderColor = Color.White
        Button231.FlatStyle = FlatStyle.Flat
        Button231.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button231.ForeColor = Color.White
        Button231.Location = New Point(305, 445)
        Button231.Margin = New Padding(3, 2, 3, 2)
        Button231.Name = "Button231"
        Button231.Size = New Size(36, 23)
        Button231.TabIndex = 435
        Button231.Text = "关"
        Button231.UseVisualStyleBackColor = False
        '
        'Button232
        '
        Button232.BackColor = SystemColors.Highlight
        Button232.BackgroundImageLayout = ImageLayout.Stretch
        Button232.Cursor = Cursors.Hand
        Button232.FlatAppearance.BorderColor = Color.White
        Button232.FlatStyle = FlatStyle.Flat
        Button232.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button232.ForeColor = Color.White
        Button232.Location = New Point(103, 445)
        Button232.Margin = New Padding(3, 2, 3, 2)
        Button232.Name = "Button232"
        Button232.Size = New Size(36, 23)
        Button232.TabIndex = 431
        Button232.Text = "关"
        Button232.UseVisualStyleBackColor = False
        '
        'Button233
        '
        Button233.BackColor = SystemColors.Highlight
        Button233.BackgroundImageLayout = ImageLayout.Stretch
        Button233.Cursor = Cursors.Hand
        Button233.FlatAppearance.BorderColor = Color.White
        Button233.FlatStyle = FlatStyle.Flat
        Button233.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button233.ForeColor = Color.White
        Button233.Location = New Point(406, 415)
        Button233.Margin = New Padding(3, 2, 3, 2)
        Button233.Name = "Button233"
        Button233.Size = New Size(36, 23)
        Button233.TabIndex = 429
        Button233.Text = "关"
        Button233.UseVisualStyleBackColor = False
        '
        'Button234
        '
        Button234.BackColor = SystemColors.Highlight
        Button234.BackgroundImageLayout = ImageLayout.Stretch
        Button234.Cursor = Cursors.Hand
        Button234.FlatAppearance.BorderColor = Color.White
        Button234.FlatStyle = FlatStyle.Flat
        Button234.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button234.ForeColor = Color.White
        Button234.Location = New Point(305, 415)
        Button234.Margin = New Padding(3, 2, 3, 2)
        Button234.Name = "Button234"
        Button234.Size = New Size(36, 23)
        Button234.TabIndex = 427
        Button234.Text = "关"
        Button234.UseVisualStyleBackColor = False
        '
        'NumericUpDown228
        '
        NumericUpDown228.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown228.DecimalPlaces = 1
        NumericUpDown228.ForeColor = Color.White
        NumericUpDown228.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown228.Location = New Point(343, 416)
        NumericUpDown228.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown228.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown228.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown228.Name = "NumericUpDown228"
        NumericUpDown228.Size = New Size(56, 21)
        NumericUpDown228.TabIndex = 426
        NumericUpDown228.TextAlign = HorizontalAlignment.Center
        '
        'Button235
        '
        Button235.BackColor = SystemColors.Highlight
        Button235.BackgroundImageLayout = ImageLayout.Stretch
        Button235.Cursor = Cursors.Hand
        Button235.FlatAppearance.BorderColor = Color.White
        Button235.FlatStyle = FlatStyle.Flat
        Button235.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button235.ForeColor = Color.White
        Button235.Location = New Point(103, 415)
        Button235.Margin = New Padding(3, 2, 3, 2)
        Button235.Name = "Button235"
        Button235.Size = New Size(36, 23)
        Button235.TabIndex = 423
        Button235.Text = "OFF"
        Button235.UseVisualStyleBackColor = False
        '
        'Button236
        '
        Button236.BackColor = SystemColors.Highlight
        Button236.BackgroundImageLayout = ImageLayout.Stretch
        Button236.Cursor = Cursors.Hand
        Button236.FlatAppearance.BorderColor = Color.White
        Button236.FlatStyle = FlatStyle.Flat
        Button236.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button236.ForeColor = Color.White
        Button236.Location = New Point(607, 294)
        Button236.Margin = New Padding(3, 2, 3, 2)
        Button236.Name = "Button236"
        Button236.Size = New Size(36, 23)
        Button236.TabIndex = 393
        Button236.Text = "关"
        Button236.UseVisualStyleBackColor = False
        '
        'Button237
        '
        Button237.BackColor = SystemColors.Highlight
        Button237.BackgroundImageLayout = ImageLayout.Stretch
        Button237.Cursor = Cursors.Hand
        Button237.FlatAppearance.BorderColor = Color.White
        Button237.FlatStyle = FlatStyle.Flat
        Button237.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button237.ForeColor = Color.White
        Button237.Location = New Point(607, 325)
        Button237.Margin = New Padding(3, 2, 3, 2)
        Button237.Name = "Button237"
        Button237.Size = New Size(36, 23)
        Button237.TabIndex = 401
        Button237.Text = "关"
        Button237.UseVisualStyleBackColor = False
        '
        'Button238
        '
        Button238.BackColor = SystemColors.Highlight
        Button238.BackgroundImageLayout = ImageLayout.Stretch
        Button238.Cursor = Cursors.Hand
        Button238.FlatAppearance.BorderColor = Color.White
        Button238.FlatStyle = FlatStyle.Flat
        Button238.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button238.ForeColor = Color.White
        Button238.Location = New Point(607, 355)
        Button238.Margin = New Padding(3, 2, 3, 2)
        Button238.Name = "Button238"
        Button238.Size = New Size(36, 23)
        Button238.TabIndex = 409
        Button238.Text = "关"
        Button238.UseVisualStyleBackColor = False
        '
        'NumericUpDown229
        '
        NumericUpDown229.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown229.DecimalPlaces = 1
        NumericUpDown229.ForeColor = Color.White
        NumericUpDown229.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown229.Location = New Point(847, 386)
        NumericUpDown229.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown229.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown229.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown229.Name = "NumericUpDown229"
        NumericUpDown229.Size = New Size(56, 21)
        NumericUpDown229.TabIndex = 420
        NumericUpDown229.TextAlign = HorizontalAlignment.Center
        '
        'Button239
        '
        Button239.BackColor = SystemColors.Highlight
        Button239.BackgroundImageLayout = ImageLayout.Stretch
        Button239.Cursor = Cursors.Hand
        Button239.FlatAppearance.BorderColor = Color.White
        Button239.FlatStyle = FlatStyle.Flat
        Button239.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button239.ForeColor = Color.White
        Button239.Location = New Point(607, 385)
        Button239.Margin = New Padding(3, 2, 3, 2)
        Button239.Name = "Button239"
        Button239.Size = New Size(36, 23)
        Button239.TabIndex = 417
        Button239.Text = "关"
        Button239.UseVisualStyleBackColor = False
        '
        'NumericUpDown230
        '
        NumericUpDown230.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown230.DecimalPlaces = 1
        NumericUpDown230.ForeColor = Color.White
        NumericUpDown230.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown230.Location = New Point(847, 356)
        NumericUpDown230.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown230.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown230.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown230.Name = "NumericUpDown230"
        NumericUpDown230.Size = New Size(56, 21)
        NumericUpDown230.TabIndex = 412
        NumericUpDown230.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown231
        '
        NumericUpDown231.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown231.DecimalPlaces = 1
        NumericUpDown231.ForeColor = Color.White
        NumericUpDown231.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown231.Location = New Point(645, 296)
        NumericUpDown231.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown231.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown231.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown231.Name = "NumericUpDown231"
        NumericUpDown231.Size = New Size(56, 21)
        NumericUpDown231.TabIndex = 392
        NumericUpDown231.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown232
        '
        NumericUpDown232.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown232.DecimalPlaces = 1
        NumericUpDown232.ForeColor = Color.White
        NumericUpDown232.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown232.Location = New Point(847, 326)
        NumericUpDown232.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown232.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown232.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown232.Name = "NumericUpDown232"
        NumericUpDown232.Size = New Size(56, 21)
        NumericUpDown232.TabIndex = 404
        NumericUpDown232.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown233
        '
        NumericUpDown233.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown233.DecimalPlaces = 1
        NumericUpDown233.ForeColor = Color.White
        NumericUpDown233.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown233.Location = New Point(645, 326)
        NumericUpDown233.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown233.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown233.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown233.Name = "NumericUpDown233"
        NumericUpDown233.Size = New Size(56, 21)
        NumericUpDown233.TabIndex = 400
        NumericUpDown233.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown234
        '
        NumericUpDown234.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown234.DecimalPlaces = 1
        NumericUpDown234.ForeColor = Color.White
        NumericUpDown234.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown234.Location = New Point(746, 326)
        NumericUpDown234.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown234.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown234.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown234.Name = "NumericUpDown234"
        NumericUpDown234.Size = New Size(56, 21)
        NumericUpDown234.TabIndex = 402
        NumericUpDown234.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown235
        '
        NumericUpDown235.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown235.DecimalPlaces = 1
        NumericUpDown235.ForeColor = Color.White
        NumericUpDown235.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown235.Location = New Point(645, 356)
        NumericUpDown235.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown235.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown235.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown235.Name = "NumericUpDown235"
        NumericUpDown235.Size = New Size(56, 21)
        NumericUpDown235.TabIndex = 408
        NumericUpDown235.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown236
        '
        NumericUpDown236.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown236.DecimalPlaces = 1
        NumericUpDown236.ForeColor = Color.White
        NumericUpDown236.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown236.Location = New Point(746, 356)
        NumericUpDown236.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown236.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown236.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown236.Name = "NumericUpDown236"
        NumericUpDown236.Size = New Size(56, 21)
        NumericUpDown236.TabIndex = 410
        NumericUpDown236.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown237
        '
        NumericUpDown237.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown237.DecimalPlaces = 1
        NumericUpDown237.ForeColor = Color.White
        NumericUpDown237.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown237.Location = New Point(645, 386)
        NumericUpDown237.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown237.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown237.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown237.Name = "NumericUpDown237"
        NumericUpDown237.Size = New Size(56, 21)
        NumericUpDown237.TabIndex = 416
        NumericUpDown237.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown238
        '
        NumericUpDown238.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown238.DecimalPlaces = 1
        NumericUpDown238.ForeColor = Color.White
        NumericUpDown238.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown238.Location = New Point(746, 386)
        NumericUpDown238.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown238.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown238.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown238.Name = "NumericUpDown238"
        NumericUpDown238.Size = New Size(56, 21)
        NumericUpDown238.TabIndex = 418
        NumericUpDown238.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown239
        '
        NumericUpDown239.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown239.DecimalPlaces = 1
        NumericUpDown239.ForeColor = Color.White
        NumericUpDown239.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown239.Location = New Point(544, 326)
        NumericUpDown239.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown239.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown239.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown239.Name = "NumericUpDown239"
        NumericUpDown239.Size = New Size(56, 21)
        NumericUpDown239.TabIndex = 398
        NumericUpDown239.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown240
        '
        NumericUpDown240.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown240.DecimalPlaces = 1
        NumericUpDown240.ForeColor = Color.White
        NumericUpDown240.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown240.Location = New Point(544, 356)
        NumericUpDown240.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown240.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown240.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown240.Name = "NumericUpDown240"
        NumericUpDown240.Size = New Size(56, 21)
        NumericUpDown240.TabIndex = 406
        NumericUpDown240.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown241
        '
        NumericUpDown241.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown241.DecimalPlaces = 1
        NumericUpDown241.ForeColor = Color.White
        NumericUpDown241.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown241.Location = New Point(544, 386)
        NumericUpDown241.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown241.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown241.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown241.Name = "NumericUpDown241"
        NumericUpDown241.Size = New Size(56, 21)
        NumericUpDown241.TabIndex = 414
        NumericUpDown241.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown242
        '
        NumericUpDown242.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown242.DecimalPlaces = 1
        NumericUpDown242.ForeColor = Color.White
        NumericUpDown242.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown242.Location = New Point(847, 296)
        NumericUpDown242.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown242.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown242.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown242.Name = "NumericUpDown242"
        NumericUpDown242.Size = New Size(56, 21)
        NumericUpDown242.TabIndex = 396
        NumericUpDown242.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown243
        '
        NumericUpDown243.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown243.DecimalPlaces = 1
        NumericUpDown243.ForeColor = Color.White
        NumericUpDown243.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown243.Location = New Point(544, 296)
        NumericUpDown243.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown243.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown243.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        NumericUpDown243.Name = "NumericUpDown243"
        NumericUpDown243.Size = New Size(56, 21)
        NumericUpDown243.TabIndex = 390
        NumericUpDown243.TextAlign = HorizontalAlignment.Center
        '
        'Button240
        '
        Button240.BackColor = SystemColors.Highlight
        Button240.BackgroundImageLayout = ImageLayout.Stretch
        Button240.Cursor = Cursors.Hand
        Button240.FlatAppearance.BorderColor = Color.White
        Button240.FlatStyle = FlatStyle.Flat
        Button240.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button240.ForeColor = Color.White
        Button240.Location = New Point(809, 385)
        Button240.Margin = New Padding(3, 2, 3, 2)
        Button240.Name = "Button240"
        Button240.Size = New Size(36, 23)
        Button240.TabIndex = 421
        Button240.Text = "关"
        Button240.UseVisualStyleBackColor = False
        '
        'Button241
        '
        Button241.BackColor = SystemColors.Highlight
        Button241.BackgroundImageLayout = ImageLayout.Stretch
        Button241.Cursor = Cursors.Hand
        Button241.FlatAppearance.BorderColor = Color.White
        Button241.FlatStyle = FlatStyle.Flat
        Button241.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button241.ForeColor = Color.White
        Button241.Location = New Point(708, 385)
        Button241.Margin = New Padding(3, 2, 3, 2)
        Button241.Name = "Button241"
        Button241.Size = New Size(36, 23)
        Button241.TabIndex = 419
        Button241.Text = "关"
        Button241.UseVisualStyleBackColor = False
        '
        'Button242
        '
        Button242.BackColor = SystemColors.Highlight
        Button242.BackgroundImageLayout = ImageLayout.Stretch
        Button242.Cursor = Cursors.Hand
        Button242.FlatAppearance.BorderColor = Color.White
        Button242.FlatStyle = FlatStyle.Flat
        Button242.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button242.ForeColor = Color.White
        Button242.Location = New Point(506, 384)
        Button242.Margin = New Padding(3, 2, 3, 2)
        Button242.Name = "Button242"
        Button242.Size = New Size(36, 23)
        Button242.TabIndex = 415
        Button242.Text = "关"
        Button242.UseVisualStyleBackColor = False
        '
        'Button243
        '
        Button243.BackColor = SystemColors.Highlight
        Button243.BackgroundImageLayout = ImageLayout.Stretch
        Button243.Cursor = Cursors.Hand
        Button243.FlatAppearance.BorderColor = Color.White
        Button243.FlatStyle = FlatStyle.Flat
        Button243.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button243.ForeColor = Color.White
        Button243.Location = New Point(809, 356)
        Button243.Margin = New Padding(3, 2, 3, 2)
        Button243.Name = "Button243"
        Button243.Size = New Size(36, 23)
        Button243.TabIndex = 413
        Button243.Text = "关"
        Button243.UseVisualStyleBackColor = False
        '
        'Button244
        '
        Button244.BackColor = SystemColors.Highlight
        Button244.BackgroundImageLayout = ImageLayout.Stretch
        Button244.Cursor = Cursors.Hand
        Button244.FlatAppearance.BorderColor = Color.White
        Button244.FlatStyle = FlatStyle.Flat
        Button244.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button244.ForeColor = Color.White
        Button244.Location = New Point(708, 356)
        Button244.Margin = New Padding(3, 2, 3, 2)
        Button244.Name = "Button244"
        Button244.Size = New Size(36, 23)
        Button244.TabIndex = 411
        Button244.Text = "关"
        Button244.UseVisualStyleBackColor = False
        '
        'Button245
        '
        Button245.BackColor = SystemColors.Highlight
        Button245.BackgroundImageLayout = ImageLayout.Stretch
        Button245.Cursor = Cursors.Hand
        Button245.FlatAppearance.BorderColor = Color.White
        Button245.FlatStyle = FlatStyle.Flat
        Button245.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button245.ForeColor = Color.White
        Button245.Location = New Point(506, 355)
        Button245.Margin = New Padding(3, 2, 3, 2)
        Button245.Name = "Button245"
        Button245.Size = New Size(36, 23)
        Button245.TabIndex = 407
        Button245.Text = "关"
        Button245.UseVisualStyleBackColor = False
        '
        'Button246
        '
        Button246.BackColor = SystemColors.Highlight
        Button246.BackgroundImageLayout = ImageLayout.Stretch
        Button246.Cursor = Cursors.Hand
        Button246.FlatAppearance.BorderColor = Color.White
        Button246.FlatStyle = FlatStyle.Flat
        Button246.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button246.ForeColor = Color.White
        Button246.Location = New Point(809, 325)
        Button246.Margin = New Padding(3, 2, 3, 2)
        Button246.Name = "Button246"
        Button246.Size = New Size(36, 23)
        Button246.TabIndex = 405
        Button246.Text = "关"
        Button246.UseVisualStyleBackColor = False
        '
        'Button247
        '
        Button247.BackColor = SystemColors.Highlight
        Button247.BackgroundImageLayout = ImageLayout.Stretch
        Button247.Cursor = Cursors.Hand
        Button247.FlatAppearance.BorderColor = Color.White
        Button247.FlatStyle = FlatStyle.Flat
        Button247.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button247.ForeColor = Color.White
        Button247.Location = New Point(708, 325)
        Button247.Margin = New Padding(3, 2, 3, 2)
        Button247.Name = "Button247"
        Button247.Size = New Size(36, 23)
        Button247.TabIndex = 403
        Button247.Text = "关"
        Button247.UseVisualStyleBackColor = False
        '
        'Button248
        '
        Button248.BackColor = SystemColors.Highlight
        Button248.BackgroundImageLayout = ImageLayout.Stretch
        Button248.Cursor = Cursors.Hand
        Button248.FlatAppearance.BorderColor = Color.White
        Button248.FlatStyle = FlatStyle.Flat
        Button248.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button248.ForeColor = Color.White
        Button248.Location = New Point(506, 324)
        Button248.Margin = New Padding(3, 2, 3, 2)
        Button248.Name = "Button248"
        Button248.Size = New Size(36, 23)
        Button248.TabIndex = 399
        Button248.Text = "关"
        Button248.UseVisualStyleBackColor = False
        '
        'Button249
        '
        Button249.BackColor = SystemColors.Highlight
        Button249.BackgroundImageLayout = ImageLayout.Stretch
        Button249.Cursor = Cursors.Hand
        Button249.FlatAppearance.BorderColor = Color.White
        Button249.FlatStyle = FlatStyle.Flat
        Button249.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button249.ForeColor = Color.White
        Button249.Location = New Point(809, 295)
        Button249.Margin = New Padding(3, 2, 3, 2)
        Button249.Name = "Button249"
        Button249.Size = New Size(36, 23)
        Button249.TabIndex = 397
        Button249.Text = "关"
        Button249.UseVisualStyleBackColor = False
        '
        'Button250
        '
        Button250.BackColor = SystemColors.Highlight
        Button250.BackgroundImageLayout = ImageLayout.Stretch
        Button250.Cursor = Cursors.Hand
        Button250.FlatAppearance.BorderColor = Color.White
        Button250.FlatStyle = FlatStyle.Flat
        Button250.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button250.ForeColor = Color.White
        Button250.Location = New Point(708, 295)
        Button250.Margin = New Padding(3, 2, 3, 2)
        Button250.Name = "Button250"
        Button250.Size = New Size(36, 23)
        Button250.TabIndex = 395
        Button250.Text = "关"
        Button250.UseVisualStyleBackColor = False
        '
        'NumericUpDown244
        '
        NumericUpDown244.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown244.DecimalPlaces = 1
        NumericUpDown244.ForeColor = Color.White
        NumericUpDown244.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown244.Location = New Point(746, 296)
        NumericUpDown244.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown244.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown244.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown244.Name = "NumericUpDown244"
        NumericUpDown244.Size = New Size(56, 21)
        NumericUpDown244.TabIndex = 394
        NumericUpDown244.TextAlign = HorizontalAlignment.Center
        '
        'Button251
        '
        Button251.BackColor = SystemColors.Highlight
        Button251.BackgroundImageLayout = ImageLayout.Stretch
        Button251.Cursor = Cursors.Hand
        Button251.FlatAppearance.BorderColor = Color.White
        Button251.FlatStyle = FlatStyle.Flat
        Button251.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button251.ForeColor = Color.White
        Button251.Location = New Point(506, 294)
        Button251.Margin = New Padding(3, 2, 3, 2)
        Button251.Name = "Button251"
        Button251.Size = New Size(36, 23)
        Button251.TabIndex = 391
        Button251.Text = "OFF"
        Button251.UseVisualStyleBackColor = False
        '
        'Button252
        '
        Button252.BackColor = SystemColors.Highlight
        Button252.BackgroundImageLayout = ImageLayout.Stretch
        Button252.Cursor = Cursors.Hand
        Button252.FlatAppearance.BorderColor = Color.White
        Button252.FlatStyle = FlatStyle.Flat
        Button252.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button252.ForeColor = Color.White
        Button252.Location = New Point(204, 295)
        Button252.Margin = New Padding(3, 2, 3, 2)
        Button252.Name = "Button252"
        Button252.Size = New Size(36, 23)
        Button252.TabIndex = 359
        Button252.Text = "关"
        Button252.UseVisualStyleBackColor = False
        '
        'Button253
        '
        Button253.BackColor = SystemColors.Highlight
        Button253.BackgroundImageLayout = ImageLayout.Stretch
        Button253.Cursor = Cursors.Hand
        Button253.FlatAppearance.BorderColor = Color.White
        Button253.FlatStyle = FlatStyle.Flat
        Button253.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button253.ForeColor = Color.White
        Button253.Location = New Point(204, 325)
        Button253.Margin = New Padding(3, 2, 3, 2)
        Button253.Name = "Button253"
        Button253.Size = New Size(36, 23)
        Button253.TabIndex = 369
        Button253.Text = "关"
        Button253.UseVisualStyleBackColor = False
        '
        'Button254
        '
        Button254.BackColor = SystemColors.Highlight
        Button254.BackgroundImageLayout = ImageLayout.Stretch
        Button254.Cursor = Cursors.Hand
        Button254.FlatAppearance.BorderColor = Color.White
        Button254.FlatStyle = FlatStyle.Flat
        Button254.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button254.ForeColor = Color.White
        Button254.Location = New Point(204, 356)
        Button254.Margin = New Padding(3, 2, 3, 2)
        Button254.Name = "Button254"
        Button254.Size = New Size(36, 23)
        Button254.TabIndex = 377
        Button254.Text = "关"
        Button254.UseVisualStyleBackColor = False
        '
        'NumericUpDown245
        '
        NumericUpDown245.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown245.DecimalPlaces = 1
        NumericUpDown245.ForeColor = Color.White
        NumericUpDown245.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown245.Location = New Point(444, 386)
        NumericUpDown245.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown245.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown245.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown245.Name = "NumericUpDown245"
        NumericUpDown245.Size = New Size(56, 21)
        NumericUpDown245.TabIndex = 388
        NumericUpDown245.TextAlign = HorizontalAlignment.Center
        '
        'Button255
        '
        Button255.BackColor = SystemColors.Highlight
        Button255.BackgroundImageLayout = ImageLayout.Stretch
        Button255.Cursor = Cursors.Hand
        Button255.FlatAppearance.BorderColor = Color.White
        Button255.FlatStyle = FlatStyle.Flat
        Button255.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button255.ForeColor = Color.White
        Button255.Location = New Point(204, 386)
        Button255.Margin = New Padding(3, 2, 3, 2)
        Button255.Name = "Button255"
        Button255.Size = New Size(36, 23)
        Button255.TabIndex = 385
        Button255.Text = "关"
        Button255.UseVisualStyleBackColor = False
        '
        'NumericUpDown246
        '
        NumericUpDown246.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown246.DecimalPlaces = 1
        NumericUpDown246.ForeColor = Color.White
        NumericUpDown246.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown246.Location = New Point(444, 356)
        NumericUpDown246.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown246.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown246.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown246.Name = "NumericUpDown246"
        NumericUpDown246.Size = New Size(56, 21)
        NumericUpDown246.TabIndex = 380
        NumericUpDown246.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown247
        '
        NumericUpDown247.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown247.DecimalPlaces = 1
        NumericUpDown247.ForeColor = Color.White
        NumericUpDown247.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown247.Location = New Point(242, 296)
        NumericUpDown247.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown247.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown247.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown247.Name = "NumericUpDown247"
        NumericUpDown247.Size = New Size(56, 21)
        NumericUpDown247.TabIndex = 358
        NumericUpDown247.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown248
        '
        NumericUpDown248.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown248.DecimalPlaces = 1
        NumericUpDown248.ForeColor = Color.White
        NumericUpDown248.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown248.Location = New Point(444, 326)
        NumericUpDown248.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown248.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown248.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown248.Name = "NumericUpDown248"
        NumericUpDown248.Size = New Size(56, 21)
        NumericUpDown248.TabIndex = 372
        NumericUpDown248.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown249
        '
        NumericUpDown249.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown249.DecimalPlaces = 1
        NumericUpDown249.ForeColor = Color.White
        NumericUpDown249.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown249.Location = New Point(242, 326)
        NumericUpDown249.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown249.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown249.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown249.Name = "NumericUpDown249"
        NumericUpDown249.Size = New Size(56, 21)
        NumericUpDown249.TabIndex = 368
        NumericUpDown249.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown250
        '
        NumericUpDown250.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown250.DecimalPlaces = 1
        NumericUpDown250.ForeColor = Color.White
        NumericUpDown250.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown250.Location = New Point(343, 326)
        NumericUpDown250.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown250.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown250.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown250.Name = "NumericUpDown250"
        NumericUpDown250.Size = New Size(56, 21)
        NumericUpDown250.TabIndex = 370
        NumericUpDown250.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown251
        '
        NumericUpDown251.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown251.DecimalPlaces = 1
        NumericUpDown251.ForeColor = Color.White
        NumericUpDown251.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown251.Location = New Point(242, 356)
        NumericUpDown251.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown251.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown251.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown251.Name = "NumericUpDown251"
        NumericUpDown251.Size = New Size(56, 21)
        NumericUpDown251.TabIndex = 376
        NumericUpDown251.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown252
        '
        NumericUpDown252.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown252.DecimalPlaces = 1
        NumericUpDown252.ForeColor = Color.White
        NumericUpDown252.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown252.Location = New Point(343, 356)
        NumericUpDown252.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown252.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown252.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown252.Name = "NumericUpDown252"
        NumericUpDown252.Size = New Size(56, 21)
        NumericUpDown252.TabIndex = 378
        NumericUpDown252.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown253
        '
        NumericUpDown253.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown253.DecimalPlaces = 1
        NumericUpDown253.ForeColor = Color.White
        NumericUpDown253.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown253.Location = New Point(242, 386)
        NumericUpDown253.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown253.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown253.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown253.Name = "NumericUpDown253"
        NumericUpDown253.Size = New Size(56, 21)
        NumericUpDown253.TabIndex = 384
        NumericUpDown253.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown254
        '
        NumericUpDown254.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown254.DecimalPlaces = 1
        NumericUpDown254.ForeColor = Color.White
        NumericUpDown254.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown254.Location = New Point(343, 386)
        NumericUpDown254.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown254.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown254.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown254.Name = "NumericUpDown254"
        NumericUpDown254.Size = New Size(56, 21)
        NumericUpDown254.TabIndex = 386
        NumericUpDown254.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown255
        '
        NumericUpDown255.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown255.DecimalPlaces = 1
        NumericUpDown255.ForeColor = Color.White
        NumericUpDown255.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown255.Location = New Point(141, 325)
        NumericUpDown255.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown255.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown255.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown255.Name = "NumericUpDown255"
        NumericUpDown255.Size = New Size(56, 21)
        NumericUpDown255.TabIndex = 366
        NumericUpDown255.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown256
        '
        NumericUpDown256.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown256.DecimalPlaces = 1
        NumericUpDown256.ForeColor = Color.White
        NumericUpDown256.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown256.Location = New Point(141, 356)
        NumericUpDown256.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown256.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown256.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown256.Name = "NumericUpDown256"
        NumericUpDown256.Size = New Size(56, 21)
        NumericUpDown256.TabIndex = 374
        NumericUpDown256.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown257
        '
        NumericUpDown257.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown257.DecimalPlaces = 1
        NumericUpDown257.ForeColor = Color.White
        NumericUpDown257.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown257.Location = New Point(141, 386)
        NumericUpDown257.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown257.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown257.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown257.Name = "NumericUpDown257"
        NumericUpDown257.Size = New Size(56, 21)
        NumericUpDown257.TabIndex = 382
        NumericUpDown257.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown258
        '
        NumericUpDown258.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown258.DecimalPlaces = 1
        NumericUpDown258.ForeColor = Color.White
        NumericUpDown258.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown258.Location = New Point(444, 296)
        NumericUpDown258.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown258.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown258.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown258.Name = "NumericUpDown258"
        NumericUpDown258.Size = New Size(56, 21)
        NumericUpDown258.TabIndex = 362
        NumericUpDown258.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown259
        '
        NumericUpDown259.BackColor = Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown259.DecimalPlaces = 1
        NumericUpDown259.ForeColor = Color.White
        NumericUpDown259.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown259.Location = New Point(141, 295)
        NumericUpDown259.Margin = New Padding(3, 2, 3, 2)
        NumericUpDown259.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown259.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        NumericUpDown259.Name = "NumericUpDown259"
        NumericUpDown259.Size = New Size(56, 21)
        NumericUpDown259.TabIndex = 356
        NumericUpDown259.TextAlign = HorizontalAlignment.Center
        '
        'Button256
        '
        Button256.BackColor = SystemColors.Highlight
        Button256.BackgroundImageLayout = ImageLayout.Stretch
        Button256.Cursor = Cursors.Hand
        Button256.FlatAppearance.BorderColor = Color.White
        Button256.FlatStyle = FlatStyle.Flat
        Button256.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button256.ForeColor = Color.White
        Button256.Location = New Point(406, 386)
        Button256.Margin = New Padding(3, 2, 3, 2)
        Button256.Name = "Button256"
        Button256.Size = New Size(36, 23)
        Button256.TabIndex = 389
        Button256.Text = "关"
        Button256.UseVisualStyleBackColor = False
        '
        'Button257
        '
        Button257.BackColor = SystemColors.Highlight
        Button257.BackgroundImageLayout = ImageLayout.Stretch
        Button257.Cursor = Cursors.Hand
        Button257.FlatAppearance.BorderColor = Color.White
        Button257.FlatStyle = FlatStyle.Flat
        Button257.Font = New Font("宋体", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(134, Byte))
        Button257.ForeColor = Color.White
        Button257.Location = New Point(305, 385)
        Button257.Margin = New Padding(3, 2, 3, 2)
        Button257.Name = "Button257"
        Button257.Size = New Size(36, 23)
        Button257.TabIndex = 387
        Button257.Text = "关"
        Button257.UseVisualStyleBackColor = False
        '
        'Button258
        '
        Button258.BackColor = SystemColors.Highlight
        Button258.BackgroundImageLayout = ImageLayout.Stretch
        Button258.Cursor = Cursors.Hand
        Button258.FlatAppearance.BorderColor = Color.White
    End Sub

End Class
