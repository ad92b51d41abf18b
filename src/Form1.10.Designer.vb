Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Button12.TabIndex = 132
        Me.Button12.Text = "关"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(305, 146)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(36, 23)
        Me.Button13.TabIndex = 130
        Me.Button13.Text = "关"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(103, 146)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(36, 23)
        Me.Button15.TabIndex = 126
        Me.Button15.Text = "关"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(406, 116)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(36, 23)
        Me.Button8.TabIndex = 122
        Me.Button8.Text = "关"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(305, 117)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(36, 23)
        Me.Button9.TabIndex = 120
        Me.Button9.Text = "关"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(103, 116)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(36, 23)
        Me.Button11.TabIndex = 116
        Me.Button11.Text = "关"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(406, 86)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(36, 23)
        Me.Button4.TabIndex = 112
        Me.Button4.Text = "关"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(305, 86)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 23)
        Me.Button5.TabIndex = 110
        Me.Button5.Text = "关"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(103, 86)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(36, 23)
        Me.Button7.TabIndex = 106
        Me.Button7.Text = "关"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(406, 56)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(36, 23)
        Me.Button3.TabIndex = 101
        Me.Button3.Text = "关"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(305, 55)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(36, 23)
        Me.Button2.TabIndex = 99
        Me.Button2.Text = "关"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(343, 57)
        Me.NumericUpDown21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown21.TabIndex = 98
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button0.ForeColor = System.Drawing.Color.White
        Me.Button0.Location = New System.Drawing.Point(103, 56)
        Me.Button0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(36, 23)
        Me.Button0.TabIndex = 95
        Me.Button0.Text = "OFF"
        Me.Button0.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(408, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 14)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Output CH4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(312, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Output CH3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(213, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Output CH2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(107, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Output CH1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Location = New System.Drawing.Point(90, 66)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1230, 2)
        Me.Panel3.TabIndex = 102
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel8.Location = New System.Drawing.Point(90, 96)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1230, 2)
        Me.Panel8.TabIndex = 270
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel40.Location = New System.Drawing.Point(90, 276)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1230, 2)
        Me.Panel40.TabIndex = 276
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel13.Location = New System.Drawing.Point(90, 246)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1230, 2)
        Me.Panel13.TabIndex = 275
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel12.Location = New System.Drawing.Point(90, 216)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1230, 2)
        Me.Panel12.TabIndex = 274
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel11.Location = New System.Drawing.Point(90, 186)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1230, 2)
        Me.Panel11.TabIndex = 273
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel10.Location = New System.Drawing.Point(90, 156)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1230, 2)
        Me.Panel10.TabIndex = 272
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel9.Location = New System.Drawing.Point(90, 126)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1230, 2)
        Me.Panel9.TabIndex = 271
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel50.Location = New System.Drawing.Point(850, 37)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(2, 283)
        Me.Panel50.TabIndex = 283
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel49.Location = New System.Drawing.Point(750, 37)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(2, 283)
        Me.Panel49.TabIndex = 282
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel47.Location = New System.Drawing.Point(650, 37)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(2, 283)
        Me.Panel47.TabIndex = 281
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel46.Location = New System.Drawing.Point(550, 37)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(2, 283)
        Me.Panel46.TabIndex = 280
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel45.Location = New System.Drawing.Point(450, 37)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(2, 283)
        Me.Panel45.TabIndex = 279
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel44.Location = New System.Drawing.Point(350, 37)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(2, 283)
        Me.Panel44.TabIndex = 278
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel43.Location = New System.Drawing.Point(250, 37)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(2, 283)
        Me.Panel43.TabIndex = 277
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel5.Location = New System.Drawing.Point(150, 37)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 283)
        Me.Panel5.TabIndex = 103
        '
        'BtPanel
        '
        Me.BtPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtPanel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPanel.ForeColor = System.Drawing.Color.White
        Me.BtPanel.Location = New System.Drawing.Point(2, 69)
        Me.BtPanel.Name = "BtPanel"
        Me.BtPanel.Size = New System.Drawing.Size(65, 23)
        Me.BtPanel.TabIndex = 19
        Me.BtPanel.Text = "工厂模式"
        Me.BtPanel.UseVisualStyleBackColor = True
        '
        'BtSystemset
        '
        Me.BtSystemset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSystemset.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtSystemset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtSystemset.ForeColor = System.Drawing.Color.White
        Me.BtSystemset.Location = New System.Drawing.Point(66, 69)
        Me.BtSystemset.Name = "BtSystemset"
        Me.BtSystemset.Size = New System.Drawing.Size(65, 23)
        Me.BtSystemset.TabIndex = 20
        Me.BtSystemset.Text = "系统设置"
        Me.BtSystemset.UseVisualStyleBackColor = True
        '
        'BtRoute
        '
        Me.BtRoute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtRoute.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtRoute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtRoute.ForeColor = System.Drawing.Color.White
        Me.BtRoute.Location = New System.Drawing.Point(130, 69)
        Me.BtRoute.Name = "BtRoute"
        Me.BtRoute.Size = New System.Drawing.Size(65, 23)
        Me.BtRoute.TabIndex = 21
        Me.BtRoute.Text = "路由"
        Me.BtRoute.UseVisualStyleBackColor = True
        Me.BtRoute.Visible = False
        '
        'BtGain
        '
        Me.BtGain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtGain.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtGain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtGain.ForeColor = System.Drawing.Color.White
        Me.BtGain.Location = New System.Drawing.Point(130, 69)
        Me.BtGain.Name = "BtGain"
        Me.BtGain.Size = New System.Drawing.Size(65, 23)
        Me.BtGain.TabIndex = 22
        Me.BtGain.Text = "增益"
        Me.BtGain.UseVisualStyleBackColor = True
        '
        'BtDelay
        '
        Me.BtDelay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtDelay.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtDelay.ForeColor = System.Drawing.Color.White
        Me.BtDelay.Location = New System.Drawing.Point(194, 69)
        Me.BtDelay.Name = "BtDelay"
        Me.BtDelay.Size = New System.Drawing.Size(65, 23)
        Me.BtDelay.TabIndex = 23
        Me.BtDelay.Text = "延时"
        Me.BtDelay.UseVisualStyleBackColor = True
        '
        'BtInputA
        '
        Me.BtInputA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputA.ForeColor = System.Drawing.Color.White
        Me.BtInputA.Location = New System.Drawing.Point(322, 69)
        Me.BtInputA.Name = "BtInputA"
        Me.BtInputA.Size = New System.Drawing.Size(70, 23)
        Me.BtInputA.TabIndex = 24
        Me.BtInputA.Text = "Analog"
        Me.BtInputA.UseVisualStyleBackColor = True
        '
        'BtInputB
        '
        Me.BtInputB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputB.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputB.ForeColor = System.Drawing.Color.White
        Me.BtInputB.Location = New System.Drawing.Point(391, 69)
        Me.BtInputB.Name = "BtInputB"
        Me.BtInputB.Size = New System.Drawing.Size(70, 23)
        Me.BtInputB.TabIndex = 25
        Me.BtInputB.Text = "Digital"
        Me.BtInputB.UseVisualStyleBackColor = True
        '
        'BtInputC
        '
        Me.BtInputC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputC.ForeColor = System.Drawing.Color.White
        Me.BtInputC.Location = New System.Drawing.Point(460, 69)
        Me.BtInputC.Name = "BtInputC"
        Me.BtInputC.Size = New System.Drawing.Size(70, 23)
        Me.BtInputC.TabIndex = 26
        Me.BtInputC.Text = "CH3"
        Me.BtInputC.UseVisualStyleBackColor = True
        Me.BtInputC.Visible = False
        '
        'BtInputD
        '
        Me.BtInputD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputD.ForeColor = System.Drawing.Color.White
        Me.BtInputD.Location = New System.Drawing.Point(529, 69)
        Me.BtInputD.Name = "BtInputD"
        Me.BtInputD.Size = New System.Drawing.Size(70, 23)
        Me.BtInputD.TabIndex = 27
        Me.BtInputD.Text = "Out HF"
        Me.BtInputD.UseVisualStyleBackColor = True
        '
        'BtOutputA
        '
        Me.BtOutputA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputA.ForeColor = System.Drawing.Color.White
        Me.BtOutputA.Location = New System.Drawing.Point(598, 69)
        Me.BtOutputA.Name = "BtOutputA"
        Me.BtOutputA.Size = New System.Drawing.Size(70, 23)
        Me.BtOutputA.TabIndex = 28
        Me.BtOutputA.Text = "Out LF"
        Me.BtOutputA.UseVisualStyleBackColor = True
        '
        'BtOutputB
        '
        Me.BtOutputB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputB.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputB.ForeColor = System.Drawing.Color.White
        Me.BtOutputB.Location = New System.Drawing.Point(667, 69)
        Me.BtOutputB.Name = "BtOutputB"
        Me.BtOutputB.Size = New System.Drawing.Size(70, 23)
        Me.BtOutputB.TabIndex = 29
        Me.BtOutputB.Text = "CH6"
        Me.BtOutputB.UseVisualStyleBackColor = True
        Me.BtOutputB.Visible = False
        '
        'BtOutputC
        '
        Me.BtOutputC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputC.ForeColor = System.Drawing.Color.White
        Me.BtOutputC.Location = New System.Drawing.Point(736, 69)
        Me.BtOutputC.Name = "BtOutputC"
        Me.BtOutputC.Size = New System.Drawing.Size(70, 23)
        Me.BtOutputC.TabIndex = 30
        Me.BtOutputC.Text = "CH7"
        Me.BtOutputC.UseVisualStyleBackColor = True
        Me.BtOutputC.Visible = False
        '
        'BtOutputD
        '
        Me.BtOutputD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputD.ForeColor = System.Drawing.Color.White
        Me.BtOutputD.Location = New System.Drawing.Point(805, 69)
        Me.BtOutputD.Name = "BtOutputD"
        Me.BtOutputD.Size = New System.Drawing.Size(70, 23)
        Me.BtOutputD.TabIndex = 31
        Me.BtOutputD.Text = "CH8"
        Me.BtOutputD.UseVisualStyleBackColor = True
        Me.BtOutputD.Visible = False
        '
        'BtTest
        '
        Me.BtTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTest.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTest.ForeColor = System.Drawing.Color.White
        Me.BtTest.Location = New System.Drawing.Point(919, 69)
        Me.BtTest.Name = "BtTest"
        Me.BtTest.Size = New System.Drawing.Size(40, 23)
        Me.BtTest.TabIndex = 32
        Me.BtTest.Text = "Test"
        Me.BtTest.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(775, 36)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 23)
        Me.Button44.TabIndex = 0
        Me.Button44.Text = "BtTest0"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBoxEq
        '
        Me.GroupBoxEq.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxEq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxEq.Controls.Add(Me.Button105)
        Me.GroupBoxEq.Controls.Add(Me.Button104)
        Me.GroupBoxEq.Controls.Add(Me.GroupLimiter)
        Me.GroupBoxEq.Controls.Add(Me.GroupBox28)
        Me.GroupBoxEq.Controls.Add(Me.GroupBoxHLP)
        Me.GroupBoxEq.Controls.Add(Me.Panel42)
        Me.GroupBoxEq.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxEq.Name = "GroupBoxEq"
        Me.GroupBoxEq.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxEq.TabIndex = 34
        Me.GroupBoxEq.TabStop = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button105.ForeColor = System.Drawing.Color.White
        Me.Button105.Location = New System.Drawing.Point(-3, 472)
        Me.Button105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(110, 23)
        Me.Button105.TabIndex = 21
        Me.Button105.Text = "复位所有均衡"
        Me.Button105.UseVisualStyleBackColor = False
        Me.Button105.Visible = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.ForeColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(-2, 505)
        Me.Button104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(110, 23)
        Me.Button104.TabIndex = 22
        Me.Button104.Text = "全部均衡平直"
        Me.Button104.UseVisualStyleBackColor = False
        Me.Button104.Visible = False
        '
        'GroupLimiter
        '
        Me.GroupLimiter.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown52)
        Me.GroupLimiter.Controls.Add(Me.Label188)
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown51)
        Me.GroupLimiter.Controls.Add(Me.Label187)
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown50)
        Me.GroupLimiter.Controls.Add(Me.Label185)
        Me.GroupLimiter.Controls.Add(Me.Label186)
        Me.GroupLimiter.Location = New System.Drawing.Point(827, 367)
        Me.GroupLimiter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupLimiter.Name = "GroupLimiter"
        Me.GroupLimiter.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupLimiter.Size = New System.Drawing.Size(97, 180)
        Me.GroupLimiter.TabIndex = 69
        Me.GroupLimiter.TabStop = False
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown52.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown52.Location = New System.Drawing.Point(15, 141)
        Me.NumericUpDown52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown52.TabIndex = 67
        Me.NumericUpDown52.Tag = ""
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown52.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(2, 122)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(95, 12)
        Me.Label188.TabIndex = 66
        Me.Label188.Text = "释放时间(ms)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown51.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown51.Location = New System.Drawing.Point(15, 93)
        Me.NumericUpDown51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown51.TabIndex = 65
        Me.NumericUpDown51.Tag = ""
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown51.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(2, 74)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(95, 12)
        Me.Label187.TabIndex = 64
        Me.Label187.Text = "启动时间(ms)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown50.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown50.Location = New System.Drawing.Point(15, 46)
        Me.NumericUpDown50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown50.TabIndex = 63
        Me.NumericUpDown50.Tag = ""
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown50.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(2, 28)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(95, 12)
        Me.Label185.TabIndex = 62
        Me.Label185.Text = "门限值(dBu)"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(13, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(68, 20)
        Me.Label186.TabIndex = 28
        Me.Label186.Text = "限幅器"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Panel41)
        Me.GroupBox28.Controls.Add(Me.Label86)
        Me.GroupBox28.Controls.Add(Me.Label265)
        Me.GroupBox28.Controls.Add(Me.Label266)
        Me.GroupBox28.Controls.Add(Me.Label264)
        Me.GroupBox28.Location = New System.Drawing.Point(266, 367)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Size = New System.Drawing.Size(523, 180)
        Me.GroupBox28.TabIndex = 68
        Me.GroupBox28.TabStop = False
        '
        'Panel41
        '
        Me.Panel41.AutoScroll = True
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.ComboBox20)
        Me.Panel41.Controls.Add(Me.ComboBox21)
        Me.Panel41.Controls.Add(Me.ComboBox22)
        Me.Panel41.Controls.Add(Me.ComboBox23)
        Me.Panel41.Controls.Add(Me.ComboBox24)
        Me.Panel41.Controls.Add(Me.ComboBox25)
        Me.Panel41.Controls.Add(Me.ComboBox26)
        Me.Panel41.Controls.Add(Me.ComboBox27)
        Me.Panel41.Controls.Add(Me.ComboBox28)
        Me.Panel41.Controls.Add(Me.ComboBox29)
        Me.Panel41.Controls.Add(Me.ComboBox30)
        Me.Panel41.Controls.Add(Me.ComboBox31)
        Me.Panel41.Controls.Add(Me.ComboBox32)
        Me.Panel41.Controls.Add(Me.ComboBox33)
        Me.Panel41.Controls.Add(Me.ComboBox34)
        Me.Panel41.Controls.Add(Me.CheckBox16)
        Me.Panel41.Controls.Add(Me.CheckBox17)
        Me.Panel41.Controls.Add(Me.Label581)
        Me.Panel41.Controls.Add(Me.NumericUpDown264)
        Me.Panel41.Controls.Add(Me.NumericUpDown265)
        Me.Panel41.Controls.Add(Me.NumericUpDown266)
        Me.Panel41.Controls.Add(Me.CheckBox18)
        Me.Panel41.Controls.Add(Me.CheckBox19)
        Me.Panel41.Controls.Add(Me.Label582)
        Me.Panel41.Controls.Add(Me.NumericUpDown267)
        Me.Panel41.Controls.Add(Me.NumericUpDown268)
        Me.Panel41.Controls.Add(Me.NumericUpDown269)
        Me.Panel41.Controls.Add(Me.CheckBox20)
        Me.Panel41.Controls.Add(Me.CheckBox21)
        Me.Panel41.Controls.Add(Me.Label583)
        Me.Panel41.Controls.Add(Me.NumericUpDown270)
        Me.Panel41.Controls.Add(Me.NumericUpDown271)
        Me.Panel41.Controls.Add(Me.NumericUpDown272)
        Me.Panel41.Controls.Add(Me.CheckBox22)
        Me.Panel41.Controls.Add(Me.CheckBox23)
        Me.Panel41.Controls.Add(Me.Label584)
        Me.Panel41.Controls.Add(Me.NumericUpDown273)
        Me.Panel41.Controls.Add(Me.NumericUpDown274)
        Me.Panel41.Controls.Add(Me.NumericUpDown275)
        Me.Panel41.Controls.Add(Me.CheckBox24)
        Me.Panel41.Controls.Add(Me.CheckBox25)
        Me.Panel41.Controls.Add(Me.Label585)
        Me.Panel41.Controls.Add(Me.NumericUpDown276)
        Me.Panel41.Controls.Add(Me.NumericUpDown277)
        Me.Panel41.Controls.Add(Me.NumericUpDown278)
        Me.Panel41.Controls.Add(Me.CheckBox26)
        Me.Panel41.Controls.Add(Me.CheckBox27)
        Me.Panel41.Controls.Add(Me.CheckBox28)
        Me.Panel41.Controls.Add(Me.CheckBox29)
        Me.Panel41.Controls.Add(Me.CheckBox30)
        Me.Panel41.Controls.Add(Me.CheckBox31)
        Me.Panel41.Controls.Add(Me.CheckBox32)
        Me.Panel41.Controls.Add(Me.CheckBox33)
        Me.Panel41.Controls.Add(Me.CheckBox34)
        Me.Panel41.Controls.Add(Me.CheckBox35)
        Me.Panel41.Controls.Add(Me.CheckBox36)
        Me.Panel41.Controls.Add(Me.CheckBox37)
        Me.Panel41.Controls.Add(Me.CheckBox38)
        Me.Panel41.Controls.Add(Me.CheckBox39)
        Me.Panel41.Controls.Add(Me.CheckBox40)
        Me.Panel41.Controls.Add(Me.CheckBox41)
        Me.Panel41.Controls.Add(Me.CheckBox42)
        Me.Panel41.Controls.Add(Me.CheckBox43)
        Me.Panel41.Controls.Add(Me.CheckBox44)
        Me.Panel41.Controls.Add(Me.CheckBox45)
        Me.Panel41.Controls.Add(Me.Label586)
        Me.Panel41.Controls.Add(Me.Label587)
        Me.Panel41.Controls.Add(Me.Label588)
        Me.Panel41.Controls.Add(Me.Label589)
        Me.Panel41.Controls.Add(Me.Label590)
        Me.Panel41.Controls.Add(Me.Label591)
        Me.Panel41.Controls.Add(Me.Label592)
        Me.Panel41.Controls.Add(Me.Label593)
        Me.Panel41.Controls.Add(Me.Label594)
        Me.Panel41.Controls.Add(Me.Label595)
        Me.Panel41.Controls.Add(Me.NumericUpDown279)
        Me.Panel41.Controls.Add(Me.NumericUpDown280)
        Me.Panel41.Controls.Add(Me.NumericUpDown281)
        Me.Panel41.Controls.Add(Me.NumericUpDown282)
        Me.Panel41.Controls.Add(Me.NumericUpDown283)
        Me.Panel41.Controls.Add(Me.NumericUpDown284)
        Me.Panel41.Controls.Add(Me.NumericUpDown285)
        Me.Panel41.Controls.Add(Me.NumericUpDown286)
        Me.Panel41.Controls.Add(Me.NumericUpDown287)
        Me.Panel41.Controls.Add(Me.NumericUpDown288)
        Me.Panel41.Controls.Add(Me.NumericUpDown289)
        Me.Panel41.Controls.Add(Me.NumericUpDown290)
        Me.Panel41.Controls.Add(Me.NumericUpDown291)
        Me.Panel41.Controls.Add(Me.NumericUpDown292)
        Me.Panel41.Controls.Add(Me.NumericUpDown293)
        Me.Panel41.Controls.Add(Me.NumericUpDown294)
        Me.Panel41.Controls.Add(Me.NumericUpDown295)
        Me.Panel41.Controls.Add(Me.NumericUpDown296)
        Me.Panel41.Controls.Add(Me.NumericUpDown297)
        Me.Panel41.Controls.Add(Me.NumericUpDown298)
        Me.Panel41.Controls.Add(Me.NumericUpDown299)
        Me.Panel41.Controls.Add(Me.NumericUpDown300)
        Me.Panel41.Controls.Add(Me.NumericUpDown301)
        Me.Panel41.Controls.Add(Me.NumericUpDown302)
        Me.Panel41.Controls.Add(Me.NumericUpDown303)
        Me.Panel41.Controls.Add(Me.NumericUpDown304)
        Me.Panel41.Controls.Add(Me.NumericUpDown305)
        Me.Panel41.Controls.Add(Me.NumericUpDown306)
        Me.Panel41.Controls.Add(Me.NumericUpDown307)
        Me.Panel41.Controls.Add(Me.NumericUpDown308)
        Me.Panel41.Controls.Add(Me.ComboBox18)
        Me.Panel41.Controls.Add(Me.ComboBox17)
        Me.Panel41.Controls.Add(Me.ComboBox16)
        Me.Panel41.Controls.Add(Me.ComboBox15)
        Me.Panel41.Controls.Add(Me.ComboBox14)
        Me.Panel41.Controls.Add(Me.ComboBox13)
        Me.Panel41.Controls.Add(Me.ComboBox12)
        Me.Panel41.Controls.Add(Me.ComboBox11)
        Me.Panel41.Controls.Add(Me.ComboBox10)
        Me.Panel41.Controls.Add(Me.ComboBox9)
        Me.Panel41.Controls.Add(Me.ComboBox8)
        Me.Panel41.Controls.Add(Me.ComboBox7)
        Me.Panel41.Controls.Add(Me.ComboBox4)
        Me.Panel41.Controls.Add(Me.ComboBox3)
        Me.Panel41.Controls.Add(Me.ComboBox2)
        Me.Panel41.Controls.Add(Me.ComboBox1)
        Me.Panel41.Controls.Add(Me.CheckBox12)
        Me.Panel41.Controls.Add(Me.CheckBox13)
        Me.Panel41.Controls.Add(Me.Label14)
        Me.Panel41.Controls.Add(Me.NumericUpDown16)
        Me.Panel41.Controls.Add(Me.NumericUpDown17)
        Me.Panel41.Controls.Add(Me.NumericUpDown18)
        Me.Panel41.Controls.Add(Me.CheckBox9)
        Me.Panel41.Controls.Add(Me.CheckBox10)
        Me.Panel41.Controls.Add(Me.Label13)
        Me.Panel41.Controls.Add(Me.NumericUpDown13)
        Me.Panel41.Controls.Add(Me.NumericUpDown14)
        Me.Panel41.Controls.Add(Me.NumericUpDown15)
        Me.Panel41.Controls.Add(Me.CheckBox7)
        Me.Panel41.Controls.Add(Me.CheckBox8)
        Me.Panel41.Controls.Add(Me.Label12)
        Me.Panel41.Controls.Add(Me.NumericUpDown10)
        Me.Panel41.Controls.Add(Me.NumericUpDown11)
        Me.Panel41.Controls.Add(Me.NumericUpDown12)
        Me.Panel41.Controls.Add(Me.CheckBox5)
        Me.Panel41.Controls.Add(Me.CheckBox6)
        Me.Panel41.Controls.Add(Me.Label11)
        Me.Panel41.Controls.Add(Me.NumericUpDown7)
        Me.Panel41.Controls.Add(Me.NumericUpDown8)
        Me.Panel41.Controls.Add(Me.NumericUpDown9)
        Me.Panel41.Controls.Add(Me.CheckBox3)
        Me.Panel41.Controls.Add(Me.CheckBox4)
        Me.Panel41.Controls.Add(Me.Label10)
        Me.Panel41.Controls.Add(Me.NumericUpDown4)
        Me.Panel41.Controls.Add(Me.NumericUpDown5)
        Me.Panel41.Controls.Add(Me.NumericUpDown6)
        Me.Panel41.Controls.Add(Me.CheckBox1)
        Me.Panel41.Controls.Add(Me.CheckBox2)
        Me.Panel41.Controls.Add(Me.Label9)
        Me.Panel41.Controls.Add(Me.NumericUpDown1)
        Me.Panel41.Controls.Add(Me.NumericUpDown2)
        Me.Panel41.Controls.Add(Me.NumericUpDown3)
        Me.Panel41.Controls.Add(Me.CheckBox11)
        Me.Panel41.Controls.Add(Me.CheckBox72)
        Me.Panel41.Controls.Add(Me.CheckBox73)
        Me.Panel41.Controls.Add(Me.CheckBox74)
        Me.Panel41.Controls.Add(Me.CheckBox75)
        Me.Panel41.Controls.Add(Me.CheckBox76)
        Me.Panel41.Controls.Add(Me.CheckBox77)
        Me.Panel41.Controls.Add(Me.CheckBox78)
        Me.Panel41.Controls.Add(Me.CheckBox79)
        Me.Panel41.Controls.Add(Me.CheckBox80)
        Me.Panel41.Controls.Add(Me.CheckBox81)
        Me.Panel41.Controls.Add(Me.CheckBox82)
        Me.Panel41.Controls.Add(Me.CheckBox83)
        Me.Panel41.Controls.Add(Me.CheckBox84)
        Me.Panel41.Controls.Add(Me.CheckBox85)
        Me.Panel41.Controls.Add(Me.CheckBox86)
        Me.Panel41.Controls.Add(Me.CheckBox87)
        Me.Panel41.Controls.Add(Me.CheckBox88)
        Me.Panel41.Controls.Add(Me.CheckBox89)
        Me.Panel41.Controls.Add(Me.CheckBox90)
        Me.Panel41.Controls.Add(Me.Label245)
        Me.Panel41.Controls.Add(Me.Label246)
        Me.Panel41.Controls.Add(Me.Label247)
        Me.Panel41.Controls.Add(Me.Label248)
        Me.Panel41.Controls.Add(Me.Label249)
        Me.Panel41.Controls.Add(Me.Label250)
        Me.Panel41.Controls.Add(Me.Label251)
        Me.Panel41.Controls.Add(Me.Label252)
        Me.Panel41.Controls.Add(Me.Label253)
        Me.Panel41.Controls.Add(Me.Label254)
        Me.Panel41.Controls.Add(Me.NumericUpDown104)
        Me.Panel41.Controls.Add(Me.NumericUpDown105)
        Me.Panel41.Controls.Add(Me.NumericUpDown106)
        Me.Panel41.Controls.Add(Me.NumericUpDown107)
        Me.Panel41.Controls.Add(Me.NumericUpDown108)
        Me.Panel41.Controls.Add(Me.NumericUpDown109)
        Me.Panel41.Controls.Add(Me.NumericUpDown110)
        Me.Panel41.Controls.Add(Me.NumericUpDown111)
        Me.Panel41.Controls.Add(Me.NumericUpDown112)
        Me.Panel41.Controls.Add(Me.NumericUpDown113)
        Me.Panel41.Controls.Add(Me.NumericUpDown114)
        Me.Panel41.Controls.Add(Me.NumericUpDown115)
        Me.Panel41.Controls.Add(Me.NumericUpDown116)
        Me.Panel41.Controls.Add(Me.NumericUpDown117)
        Me.Panel41.Controls.Add(Me.NumericUpDown118)
        Me.Panel41.Controls.Add(Me.NumericUpDown119)
        Me.Panel41.Controls.Add(Me.NumericUpDown120)
        Me.Panel41.Controls.Add(Me.NumericUpDown121)
        Me.Panel41.Controls.Add(Me.NumericUpDown122)
        Me.Panel41.Controls.Add(Me.NumericUpDown123)
        Me.Panel41.Controls.Add(Me.NumericUpDown124)
        Me.Panel41.Controls.Add(Me.NumericUpDown125)
        Me.Panel41.Controls.Add(Me.NumericUpDown126)
        Me.Panel41.Controls.Add(Me.NumericUpDown127)
        Me.Panel41.Controls.Add(Me.NumericUpDown128)
        Me.Panel41.Controls.Add(Me.NumericUpDown129)
        Me.Panel41.Controls.Add(Me.NumericUpDown130)
        Me.Panel41.Controls.Add(Me.NumericUpDown131)
        Me.Panel41.Controls.Add(Me.NumericUpDown132)
        Me.Panel41.Controls.Add(Me.NumericUpDown133)
        Me.Panel41.Location = New System.Drawing.Point(12, 22)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(496, 152)
        Me.Panel41.TabIndex = 20
        '
        'ComboBox20
        '
        Me.ComboBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox20.ForeColor = System.Drawing.Color.White
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox20.Location = New System.Drawing.Point(294, 634)
        Me.ComboBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox20.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox20.TabIndex = 271
        '
        'ComboBox21
        '
        Me.ComboBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox21.ForeColor = System.Drawing.Color.White
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox21.Location = New System.Drawing.Point(294, 613)
        Me.ComboBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox21.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox21.TabIndex = 270
        '
        'ComboBox22
        '
        Me.ComboBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox22.ForeColor = System.Drawing.Color.White
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox22.Location = New System.Drawing.Point(294, 592)
        Me.ComboBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox22.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox22.TabIndex = 269
        '
        'ComboBox23
        '
        Me.ComboBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox23.ForeColor = System.Drawing.Color.White
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox23.Location = New System.Drawing.Point(294, 571)
        Me.ComboBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox23.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox23.TabIndex = 268
        '
        'ComboBox24
        '
        Me.ComboBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox24.ForeColor = System.Drawing.Color.White
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox24.Location = New System.Drawing.Point(294, 550)
        Me.ComboBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox24.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox24.TabIndex = 267
        '
        'ComboBox25
        '
        Me.ComboBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox25.ForeColor = System.Drawing.Color.White
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox25.Location = New System.Drawing.Point(294, 529)
        Me.ComboBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox25.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox25.TabIndex = 266
        '
        'ComboBox26
        '
        Me.ComboBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox26.ForeColor = System.Drawing.Color.White
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox26.Location = New System.Drawing.Point(294, 508)
        Me.ComboBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox26.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox26.TabIndex = 265
        '
        'ComboBox27
        '
        Me.ComboBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox27.ForeColor = System.Drawing.Color.White
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox27.Location = New System.Drawing.Point(294, 487)
        Me.ComboBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox27.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox27.TabIndex = 264
        '
        'ComboBox28
        '
        Me.ComboBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox28.ForeColor = System.Drawing.Color.White
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox28.Location = New System.Drawing.Point(294, 466)
        Me.ComboBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox28.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox28.TabIndex = 263
        '
        'ComboBox29
        '
        Me.ComboBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox29.ForeColor = System.Drawing.Color.White
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox29.Location = New System.Drawing.Point(294, 445)
        Me.ComboBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox29.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox29.TabIndex = 262
        '
        'ComboBox30
        '
        Me.ComboBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox30.ForeColor = System.Drawing.Color.White
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox30.Location = New System.Drawing.Point(294, 424)
        Me.ComboBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox30.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox30.TabIndex = 261
        '
        'ComboBox31
        '
        Me.ComboBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox31.ForeColor = System.Drawing.Color.White
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox31.Location = New System.Drawing.Point(294, 403)
        Me.ComboBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox31.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox31.TabIndex = 260
        '
        'ComboBox32
        '
        Me.ComboBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox32.ForeColor = System.Drawing.Color.White
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox32.Location = New System.Drawing.Point(294, 382)
        Me.ComboBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox32.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox32.TabIndex = 259
        '
        'ComboBox33
        '
        Me.ComboBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
    End Sub
End Class
