Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.NumericUpDown189.Location = New System.Drawing.Point(1049, 387)
        Me.NumericUpDown189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown189.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown189.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown189.TabIndex = 534
        Me.NumericUpDown189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown190
        '
        Me.NumericUpDown190.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown190.DecimalPlaces = 1
        Me.NumericUpDown190.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown190.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown190.Location = New System.Drawing.Point(1150, 387)
        Me.NumericUpDown190.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown190.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown190.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown190.Name = "NumericUpDown190"
        Me.NumericUpDown190.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown190.TabIndex = 536
        Me.NumericUpDown190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown191
        '
        Me.NumericUpDown191.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown191.DecimalPlaces = 1
        Me.NumericUpDown191.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown191.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown191.Location = New System.Drawing.Point(948, 327)
        Me.NumericUpDown191.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown191.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown191.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown191.Name = "NumericUpDown191"
        Me.NumericUpDown191.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown191.TabIndex = 516
        Me.NumericUpDown191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown192
        '
        Me.NumericUpDown192.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown192.DecimalPlaces = 1
        Me.NumericUpDown192.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown192.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown192.Location = New System.Drawing.Point(948, 357)
        Me.NumericUpDown192.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown192.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown192.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown192.Name = "NumericUpDown192"
        Me.NumericUpDown192.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown192.TabIndex = 524
        Me.NumericUpDown192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown193
        '
        Me.NumericUpDown193.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown193.DecimalPlaces = 1
        Me.NumericUpDown193.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown193.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown193.Location = New System.Drawing.Point(948, 387)
        Me.NumericUpDown193.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown193.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown193.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown193.Name = "NumericUpDown193"
        Me.NumericUpDown193.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown193.TabIndex = 532
        Me.NumericUpDown193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown194
        '
        Me.NumericUpDown194.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown194.DecimalPlaces = 1
        Me.NumericUpDown194.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown194.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown194.Location = New System.Drawing.Point(1251, 297)
        Me.NumericUpDown194.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown194.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown194.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown194.Name = "NumericUpDown194"
        Me.NumericUpDown194.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown194.TabIndex = 514
        Me.NumericUpDown194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown195
        '
        Me.NumericUpDown195.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown195.DecimalPlaces = 1
        Me.NumericUpDown195.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown195.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown195.Location = New System.Drawing.Point(948, 297)
        Me.NumericUpDown195.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown195.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown195.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown195.Name = "NumericUpDown195"
        Me.NumericUpDown195.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown195.TabIndex = 508
        Me.NumericUpDown195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button192
        '
        Me.Button192.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button192.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button192.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button192.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button192.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button192.ForeColor = System.Drawing.Color.White
        Me.Button192.Location = New System.Drawing.Point(1213, 386)
        Me.Button192.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(36, 23)
        Me.Button192.TabIndex = 539
        Me.Button192.Text = "关"
        Me.Button192.UseVisualStyleBackColor = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button193.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button193.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button193.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button193.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button193.ForeColor = System.Drawing.Color.White
        Me.Button193.Location = New System.Drawing.Point(1112, 386)
        Me.Button193.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(36, 23)
        Me.Button193.TabIndex = 537
        Me.Button193.Text = "关"
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button194.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button194.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button194.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button194.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button194.ForeColor = System.Drawing.Color.White
        Me.Button194.Location = New System.Drawing.Point(910, 385)
        Me.Button194.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(36, 23)
        Me.Button194.TabIndex = 533
        Me.Button194.Text = "关"
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Me.Button195.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button195.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button195.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button195.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button195.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button195.ForeColor = System.Drawing.Color.White
        Me.Button195.Location = New System.Drawing.Point(1213, 357)
        Me.Button195.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(36, 23)
        Me.Button195.TabIndex = 531
        Me.Button195.Text = "关"
        Me.Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Me.Button196.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button196.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button196.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button196.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button196.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button196.ForeColor = System.Drawing.Color.White
        Me.Button196.Location = New System.Drawing.Point(1112, 357)
        Me.Button196.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(36, 23)
        Me.Button196.TabIndex = 529
        Me.Button196.Text = "关"
        Me.Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button197.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button197.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button197.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button197.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button197.ForeColor = System.Drawing.Color.White
        Me.Button197.Location = New System.Drawing.Point(910, 356)
        Me.Button197.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(36, 23)
        Me.Button197.TabIndex = 525
        Me.Button197.Text = "关"
        Me.Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button198.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button198.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button198.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button198.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button198.ForeColor = System.Drawing.Color.White
        Me.Button198.Location = New System.Drawing.Point(1213, 326)
        Me.Button198.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(36, 23)
        Me.Button198.TabIndex = 523
        Me.Button198.Text = "关"
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Me.Button199.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button199.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button199.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button199.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button199.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button199.ForeColor = System.Drawing.Color.White
        Me.Button199.Location = New System.Drawing.Point(1112, 326)
        Me.Button199.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(36, 23)
        Me.Button199.TabIndex = 521
        Me.Button199.Text = "关"
        Me.Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button200.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button200.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button200.ForeColor = System.Drawing.Color.White
        Me.Button200.Location = New System.Drawing.Point(910, 325)
        Me.Button200.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(36, 23)
        Me.Button200.TabIndex = 517
        Me.Button200.Text = "关"
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button201.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button201.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button201.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button201.ForeColor = System.Drawing.Color.White
        Me.Button201.Location = New System.Drawing.Point(1213, 296)
        Me.Button201.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(36, 23)
        Me.Button201.TabIndex = 515
        Me.Button201.Text = "关"
        Me.Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button202.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button202.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button202.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button202.ForeColor = System.Drawing.Color.White
        Me.Button202.Location = New System.Drawing.Point(1112, 296)
        Me.Button202.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(36, 23)
        Me.Button202.TabIndex = 513
        Me.Button202.Text = "关"
        Me.Button202.UseVisualStyleBackColor = False
        '
        'NumericUpDown196
        '
        Me.NumericUpDown196.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown196.DecimalPlaces = 1
        Me.NumericUpDown196.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown196.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown196.Location = New System.Drawing.Point(1150, 297)
        Me.NumericUpDown196.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown196.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown196.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown196.Name = "NumericUpDown196"
        Me.NumericUpDown196.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown196.TabIndex = 512
        Me.NumericUpDown196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button203.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button203.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button203.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button203.ForeColor = System.Drawing.Color.White
        Me.Button203.Location = New System.Drawing.Point(910, 295)
        Me.Button203.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(36, 23)
        Me.Button203.TabIndex = 509
        Me.Button203.Text = "OFF"
        Me.Button203.UseVisualStyleBackColor = False
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel55.Location = New System.Drawing.Point(1254, 277)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(2, 283)
        Me.Panel55.TabIndex = 575
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel56.Location = New System.Drawing.Point(1154, 277)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(2, 283)
        Me.Panel56.TabIndex = 574
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel57.Location = New System.Drawing.Point(1054, 277)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(2, 283)
        Me.Panel57.TabIndex = 573
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel58.Location = New System.Drawing.Point(954, 277)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(2, 283)
        Me.Panel58.TabIndex = 572
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(15, 512)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 14)
        Me.Label78.TabIndex = 493
        Me.Label78.Text = "数字R"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(14, 482)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 14)
        Me.Label79.TabIndex = 492
        Me.Label79.Text = "数字L"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(14, 451)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 14)
        Me.Label84.TabIndex = 491
        Me.Label84.Text = "蓝牙R"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(15, 421)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 14)
        Me.Label85.TabIndex = 490
        Me.Label85.Text = "蓝牙L"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label577.ForeColor = System.Drawing.Color.White
        Me.Label577.Location = New System.Drawing.Point(9, 389)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(87, 14)
        Me.Label577.TabIndex = 489
        Me.Label577.Text = "Input CH12"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label578
        '
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label578.ForeColor = System.Drawing.Color.White
        Me.Label578.Location = New System.Drawing.Point(8, 359)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(87, 14)
        Me.Label578.TabIndex = 488
        Me.Label578.Text = "Input CH11"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label579
        '
        Me.Label579.AutoSize = True
        Me.Label579.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label579.ForeColor = System.Drawing.Color.White
        Me.Label579.Location = New System.Drawing.Point(8, 328)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(87, 14)
        Me.Label579.TabIndex = 487
        Me.Label579.Text = "Input CH10"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label580.ForeColor = System.Drawing.Color.White
        Me.Label580.Location = New System.Drawing.Point(15, 298)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(79, 14)
        Me.Label580.TabIndex = 486
        Me.Label580.Text = "Input CH9"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button204.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button204.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button204.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button204.ForeColor = System.Drawing.Color.White
        Me.Button204.Location = New System.Drawing.Point(607, 415)
        Me.Button204.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(36, 23)
        Me.Button204.TabIndex = 457
        Me.Button204.Text = "关"
        Me.Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button205.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button205.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button205.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button205.ForeColor = System.Drawing.Color.White
        Me.Button205.Location = New System.Drawing.Point(607, 445)
        Me.Button205.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(36, 23)
        Me.Button205.TabIndex = 465
        Me.Button205.Text = "关"
        Me.Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button206.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button206.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button206.ForeColor = System.Drawing.Color.White
        Me.Button206.Location = New System.Drawing.Point(607, 475)
        Me.Button206.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(36, 23)
        Me.Button206.TabIndex = 473
        Me.Button206.Text = "关"
        Me.Button206.UseVisualStyleBackColor = False
        '
        'NumericUpDown197
        '
        Me.NumericUpDown197.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown197.DecimalPlaces = 1
        Me.NumericUpDown197.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown197.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown197.Location = New System.Drawing.Point(847, 506)
        Me.NumericUpDown197.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown197.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown197.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown197.Name = "NumericUpDown197"
        Me.NumericUpDown197.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown197.TabIndex = 484
        Me.NumericUpDown197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button207.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button207.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button207.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button207.ForeColor = System.Drawing.Color.White
        Me.Button207.Location = New System.Drawing.Point(607, 505)
        Me.Button207.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(36, 23)
        Me.Button207.TabIndex = 481
        Me.Button207.Text = "关"
        Me.Button207.UseVisualStyleBackColor = False
        '
        'NumericUpDown198
        '
        Me.NumericUpDown198.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown198.DecimalPlaces = 1
        Me.NumericUpDown198.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown198.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown198.Location = New System.Drawing.Point(847, 476)
        Me.NumericUpDown198.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown198.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown198.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown198.Name = "NumericUpDown198"
        Me.NumericUpDown198.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown198.TabIndex = 476
        Me.NumericUpDown198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown199
        '
        Me.NumericUpDown199.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown199.DecimalPlaces = 1
        Me.NumericUpDown199.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown199.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown199.Location = New System.Drawing.Point(645, 416)
        Me.NumericUpDown199.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown199.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown199.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown199.Name = "NumericUpDown199"
        Me.NumericUpDown199.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown199.TabIndex = 456
        Me.NumericUpDown199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown200
        '
        Me.NumericUpDown200.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown200.DecimalPlaces = 1
        Me.NumericUpDown200.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown200.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown200.Location = New System.Drawing.Point(847, 446)
        Me.NumericUpDown200.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown200.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown200.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown200.Name = "NumericUpDown200"
        Me.NumericUpDown200.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown200.TabIndex = 468
        Me.NumericUpDown200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown201
        '
        Me.NumericUpDown201.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown201.DecimalPlaces = 1
        Me.NumericUpDown201.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown201.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown201.Location = New System.Drawing.Point(645, 446)
        Me.NumericUpDown201.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown201.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown201.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown201.Name = "NumericUpDown201"
        Me.NumericUpDown201.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown201.TabIndex = 464
        Me.NumericUpDown201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown202
        '
        Me.NumericUpDown202.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown202.DecimalPlaces = 1
        Me.NumericUpDown202.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown202.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown202.Location = New System.Drawing.Point(746, 446)
        Me.NumericUpDown202.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown202.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown202.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown202.Name = "NumericUpDown202"
        Me.NumericUpDown202.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown202.TabIndex = 466
        Me.NumericUpDown202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown203
        '
        Me.NumericUpDown203.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown203.DecimalPlaces = 1
        Me.NumericUpDown203.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown203.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown203.Location = New System.Drawing.Point(645, 476)
        Me.NumericUpDown203.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown203.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown203.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown203.Name = "NumericUpDown203"
        Me.NumericUpDown203.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown203.TabIndex = 472
        Me.NumericUpDown203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown204
        '
        Me.NumericUpDown204.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown204.DecimalPlaces = 1
        Me.NumericUpDown204.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown204.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown204.Location = New System.Drawing.Point(746, 476)
        Me.NumericUpDown204.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown204.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown204.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown204.Name = "NumericUpDown204"
        Me.NumericUpDown204.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown204.TabIndex = 474
        Me.NumericUpDown204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown205
        '
        Me.NumericUpDown205.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown205.DecimalPlaces = 1
        Me.NumericUpDown205.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown205.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown205.Location = New System.Drawing.Point(645, 506)
        Me.NumericUpDown205.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown205.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown205.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown205.Name = "NumericUpDown205"
        Me.NumericUpDown205.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown205.TabIndex = 480
        Me.NumericUpDown205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown206
        '
        Me.NumericUpDown206.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown206.DecimalPlaces = 1
        Me.NumericUpDown206.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown206.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown206.Location = New System.Drawing.Point(746, 506)
        Me.NumericUpDown206.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown206.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown206.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown206.Name = "NumericUpDown206"
        Me.NumericUpDown206.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown206.TabIndex = 482
        Me.NumericUpDown206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown207
        '
        Me.NumericUpDown207.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown207.DecimalPlaces = 1
        Me.NumericUpDown207.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown207.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown207.Location = New System.Drawing.Point(544, 446)
        Me.NumericUpDown207.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown207.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown207.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown207.Name = "NumericUpDown207"
        Me.NumericUpDown207.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown207.TabIndex = 462
        Me.NumericUpDown207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown208
        '
        Me.NumericUpDown208.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown208.DecimalPlaces = 1
        Me.NumericUpDown208.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown208.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown208.Location = New System.Drawing.Point(544, 476)
        Me.NumericUpDown208.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown208.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown208.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown208.Name = "NumericUpDown208"
        Me.NumericUpDown208.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown208.TabIndex = 470
        Me.NumericUpDown208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown209
        '
        Me.NumericUpDown209.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown209.DecimalPlaces = 1
        Me.NumericUpDown209.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown209.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown209.Location = New System.Drawing.Point(544, 506)
        Me.NumericUpDown209.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown209.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown209.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown209.Name = "NumericUpDown209"
        Me.NumericUpDown209.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown209.TabIndex = 478
        Me.NumericUpDown209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown210
        '
        Me.NumericUpDown210.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown210.DecimalPlaces = 1
        Me.NumericUpDown210.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown210.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown210.Location = New System.Drawing.Point(847, 416)
        Me.NumericUpDown210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown210.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown210.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown210.Name = "NumericUpDown210"
        Me.NumericUpDown210.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown210.TabIndex = 460
        Me.NumericUpDown210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown211
        '
        Me.NumericUpDown211.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown211.DecimalPlaces = 1
        Me.NumericUpDown211.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown211.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown211.Location = New System.Drawing.Point(544, 416)
        Me.NumericUpDown211.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown211.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown211.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown211.Name = "NumericUpDown211"
        Me.NumericUpDown211.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown211.TabIndex = 454
        Me.NumericUpDown211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button208.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button208.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button208.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button208.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button208.ForeColor = System.Drawing.Color.White
        Me.Button208.Location = New System.Drawing.Point(809, 505)
        Me.Button208.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(36, 23)
        Me.Button208.TabIndex = 485
        Me.Button208.Text = "关"
        Me.Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button209.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button209.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button209.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button209.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button209.ForeColor = System.Drawing.Color.White
        Me.Button209.Location = New System.Drawing.Point(708, 505)
        Me.Button209.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(36, 23)
        Me.Button209.TabIndex = 483
        Me.Button209.Text = "关"
        Me.Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button210.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button210.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button210.ForeColor = System.Drawing.Color.White
        Me.Button210.Location = New System.Drawing.Point(506, 505)
        Me.Button210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(36, 23)
        Me.Button210.TabIndex = 479
        Me.Button210.Text = "关"
        Me.Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Me.Button211.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button211.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button211.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button211.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button211.ForeColor = System.Drawing.Color.White
        Me.Button211.Location = New System.Drawing.Point(809, 475)
        Me.Button211.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(36, 23)
        Me.Button211.TabIndex = 477
        Me.Button211.Text = "关"
        Me.Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Me.Button212.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button212.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button212.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button212.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button212.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button212.ForeColor = System.Drawing.Color.White
        Me.Button212.Location = New System.Drawing.Point(708, 475)
        Me.Button212.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(36, 23)
        Me.Button212.TabIndex = 475
        Me.Button212.Text = "关"
        Me.Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Me.Button213.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button213.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button213.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button213.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button213.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button213.ForeColor = System.Drawing.Color.White
        Me.Button213.Location = New System.Drawing.Point(506, 475)
        Me.Button213.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(36, 23)
        Me.Button213.TabIndex = 471
        Me.Button213.Text = "关"
        Me.Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Me.Button214.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button214.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button214.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button214.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button214.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button214.ForeColor = System.Drawing.Color.White
        Me.Button214.Location = New System.Drawing.Point(809, 445)
        Me.Button214.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(36, 23)
        Me.Button214.TabIndex = 469
        Me.Button214.Text = "关"
        Me.Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Me.Button215.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button215.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button215.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button215.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button215.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button215.ForeColor = System.Drawing.Color.White
        Me.Button215.Location = New System.Drawing.Point(708, 445)
        Me.Button215.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(36, 23)
        Me.Button215.TabIndex = 467
        Me.Button215.Text = "关"
        Me.Button215.UseVisualStyleBackColor = False
        '
        'Button216
        '
        Me.Button216.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button216.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button216.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button216.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button216.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button216.ForeColor = System.Drawing.Color.White
        Me.Button216.Location = New System.Drawing.Point(506, 445)
        Me.Button216.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(36, 23)
        Me.Button216.TabIndex = 463
        Me.Button216.Text = "关"
        Me.Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Me.Button217.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button217.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button217.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button217.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button217.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button217.ForeColor = System.Drawing.Color.White
        Me.Button217.Location = New System.Drawing.Point(809, 415)
        Me.Button217.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(36, 23)
        Me.Button217.TabIndex = 461
        Me.Button217.Text = "关"
        Me.Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Me.Button218.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button218.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button218.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button218.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button218.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button218.ForeColor = System.Drawing.Color.White
        Me.Button218.Location = New System.Drawing.Point(708, 415)
        Me.Button218.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(36, 23)
        Me.Button218.TabIndex = 459
        Me.Button218.Text = "关"
        Me.Button218.UseVisualStyleBackColor = False
        '
        'NumericUpDown212
        '
        Me.NumericUpDown212.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown212.DecimalPlaces = 1
        Me.NumericUpDown212.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown212.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown212.Location = New System.Drawing.Point(746, 416)
        Me.NumericUpDown212.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown212.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown212.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown212.Name = "NumericUpDown212"
        Me.NumericUpDown212.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown212.TabIndex = 458
        Me.NumericUpDown212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button219
        '
        Me.Button219.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button219.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button219.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button219.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button219.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button219.ForeColor = System.Drawing.Color.White
        Me.Button219.Location = New System.Drawing.Point(506, 414)
        Me.Button219.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(36, 23)
        Me.Button219.TabIndex = 455
        Me.Button219.Text = "OFF"
        Me.Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button220.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button220.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button220.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button220.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button220.ForeColor = System.Drawing.Color.White
        Me.Button220.Location = New System.Drawing.Point(204, 415)
        Me.Button220.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(36, 23)
        Me.Button220.TabIndex = 425
        Me.Button220.Text = "关"
        Me.Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Me.Button221.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button221.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button221.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button221.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button221.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button221.ForeColor = System.Drawing.Color.White
        Me.Button221.Location = New System.Drawing.Point(204, 445)
        Me.Button221.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(36, 23)
        Me.Button221.TabIndex = 433
        Me.Button221.Text = "关"
        Me.Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Me.Button222.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button222.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button222.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button222.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button222.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button222.ForeColor = System.Drawing.Color.White
        Me.Button222.Location = New System.Drawing.Point(204, 475)
        Me.Button222.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(36, 23)
        Me.Button222.TabIndex = 441
        Me.Button222.Text = "关"
        Me.Button222.UseVisualStyleBackColor = False
        '
        'NumericUpDown213
        '
        Me.NumericUpDown213.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown213.DecimalPlaces = 1
        Me.NumericUpDown213.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown213.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown213.Location = New System.Drawing.Point(444, 506)
        Me.NumericUpDown213.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown213.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown213.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown213.Name = "NumericUpDown213"
        Me.NumericUpDown213.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown213.TabIndex = 452
        Me.NumericUpDown213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button223
        '
        Me.Button223.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button223.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button223.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button223.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button223.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button223.ForeColor = System.Drawing.Color.White
        Me.Button223.Location = New System.Drawing.Point(204, 505)
        Me.Button223.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(36, 23)
        Me.Button223.TabIndex = 449
        Me.Button223.Text = "关"
        Me.Button223.UseVisualStyleBackColor = False
        '
        'NumericUpDown214
        '
        Me.NumericUpDown214.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown214.DecimalPlaces = 1
        Me.NumericUpDown214.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown214.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown214.Location = New System.Drawing.Point(444, 475)
        Me.NumericUpDown214.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown214.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown214.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown214.Name = "NumericUpDown214"
        Me.NumericUpDown214.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown214.TabIndex = 444
        Me.NumericUpDown214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown215
        '
        Me.NumericUpDown215.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown215.DecimalPlaces = 1
        Me.NumericUpDown215.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown215.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown215.Location = New System.Drawing.Point(242, 415)
        Me.NumericUpDown215.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown215.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown215.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown215.Name = "NumericUpDown215"
        Me.NumericUpDown215.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown215.TabIndex = 424
        Me.NumericUpDown215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown216
        '
        Me.NumericUpDown216.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown216.DecimalPlaces = 1
        Me.NumericUpDown216.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown216.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown216.Location = New System.Drawing.Point(444, 446)
        Me.NumericUpDown216.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown216.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown216.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown216.Name = "NumericUpDown216"
        Me.NumericUpDown216.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown216.TabIndex = 436
        Me.NumericUpDown216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown217
        '
        Me.NumericUpDown217.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown217.DecimalPlaces = 1
        Me.NumericUpDown217.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown217.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown217.Location = New System.Drawing.Point(242, 446)
        Me.NumericUpDown217.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown217.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown217.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown217.Name = "NumericUpDown217"
        Me.NumericUpDown217.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown217.TabIndex = 432
        Me.NumericUpDown217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown218
        '
        Me.NumericUpDown218.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown218.DecimalPlaces = 1
        Me.NumericUpDown218.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown218.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown218.Location = New System.Drawing.Point(343, 446)
        Me.NumericUpDown218.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown218.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown218.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown218.Name = "NumericUpDown218"
        Me.NumericUpDown218.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown218.TabIndex = 434
        Me.NumericUpDown218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown219
        '
        Me.NumericUpDown219.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown219.DecimalPlaces = 1
        Me.NumericUpDown219.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown219.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown219.Location = New System.Drawing.Point(242, 476)
        Me.NumericUpDown219.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown219.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown219.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown219.Name = "NumericUpDown219"
        Me.NumericUpDown219.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown219.TabIndex = 440
        Me.NumericUpDown219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown220
        '
        Me.NumericUpDown220.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown220.DecimalPlaces = 1
        Me.NumericUpDown220.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown220.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown220.Location = New System.Drawing.Point(343, 476)
        Me.NumericUpDown220.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown220.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown220.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown220.Name = "NumericUpDown220"
        Me.NumericUpDown220.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown220.TabIndex = 442
        Me.NumericUpDown220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown221
        '
        Me.NumericUpDown221.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown221.DecimalPlaces = 1
        Me.NumericUpDown221.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown221.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown221.Location = New System.Drawing.Point(242, 506)
        Me.NumericUpDown221.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown221.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown221.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown221.Name = "NumericUpDown221"
        Me.NumericUpDown221.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown221.TabIndex = 448
        Me.NumericUpDown221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown222
        '
        Me.NumericUpDown222.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown222.DecimalPlaces = 1
        Me.NumericUpDown222.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown222.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown222.Location = New System.Drawing.Point(343, 506)
        Me.NumericUpDown222.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    End Sub
End Class
