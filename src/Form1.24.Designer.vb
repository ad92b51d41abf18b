Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Button329.Size = New Size(55, 23)
        Button329.TabIndex = 72
        Button329.Text = "Bypass"
        Button329.UseVisualStyleBackColor = False
        Button330.BackColor = SystemColors.Highlight
        Button330.Cursor = Cursors.Hand
        Button330.FlatAppearance.BorderColor = Color.White
        Button330.FlatStyle = FlatStyle.Flat
        Button330.ForeColor = Color.White
        Button330.Location = New Point(71, 50)
        Button330.Margin = New Padding(3, 2, 3, 2)
        Button330.Name = "Button330"
        Button330.Size = New Size(55, 23)
        Button330.TabIndex = 73
        Button330.Text = "Store"
        Button330.UseVisualStyleBackColor = False
        Button331.BackColor = SystemColors.Highlight
        Button331.Cursor = Cursors.Hand
        Button331.FlatAppearance.BorderColor = Color.White
        Button331.FlatStyle = FlatStyle.Flat
        Button331.ForeColor = Color.White
        Button331.Location = New Point(5, 50)
        Button331.Margin = New Padding(3, 2, 3, 2)
        Button331.Name = "Button331"
        Button331.Size = New Size(55, 23)
        Button331.TabIndex = 22
        Button331.Text = "Export"
        Button331.UseVisualStyleBackColor = False
        Button332.BackColor = SystemColors.Highlight
        Button332.Cursor = Cursors.Hand
        Button332.FlatAppearance.BorderColor = Color.White
        Button332.FlatStyle = FlatStyle.Flat
        Button332.ForeColor = Color.White
        Button332.Location = New Point(5, 20)
        Button332.Margin = New Padding(3, 2, 3, 2)
        Button332.Name = "Button332"
        Button332.Size = New Size(55, 23)
        Button332.TabIndex = 21
        Button332.Text = "Import"
        Button332.UseVisualStyleBackColor = False
        GroupBox30.Controls.Add(Label635)
        GroupBox30.Controls.Add(Label636)
        GroupBox30.Controls.Add(Button325)
        GroupBox30.Controls.Add(Button326)
        GroupBox30.Controls.Add(Button327)
        GroupBox30.Controls.Add(Button328)
        GroupBox30.ForeColor = Color.White
        GroupBox30.Location = New Point(5, 986)
        GroupBox30.Margin = New Padding(3, 2, 3, 2)
        GroupBox30.Name = "GroupBox30"
        GroupBox30.Padding = New Padding(3, 2, 3, 2)
        GroupBox30.Size = New Size(132, 104)
        GroupBox30.TabIndex = 76
        GroupBox30.TabStop = False
        GroupBox30.Text = "CH10"
        Label635.AutoSize = True
        Label635.ForeColor = Color.White
        Label635.Location = New Point(82, 82)
        Label635.Name = "Label635"
        Label635.Size = New Size(29, 12)
        Label635.TabIndex = 75
        Label635.Text = "2048"
        Label636.AutoSize = True
        Label636.ForeColor = Color.White
        Label636.Location = New Point(21, 82)
        Label636.Name = "Label636"
        Label636.Size = New Size(35, 12)
        Label636.TabIndex = 74
        Label636.Text = "Taps:"
        Button325.BackColor = SystemColors.Highlight
        Button325.Cursor = Cursors.Hand
        Button325.FlatAppearance.BorderColor = Color.White
        Button325.FlatStyle = FlatStyle.Flat
        Button325.ForeColor = Color.White
        Button325.Location = New Point(71, 20)
        Button325.Margin = New Padding(3, 2, 3, 2)
        Button325.Name = "Button325"
        Button325.Size = New Size(55, 23)
        Button325.TabIndex = 72
        Button325.Text = "Bypass"
        Button325.UseVisualStyleBackColor = False
        Button326.BackColor = SystemColors.Highlight
        Button326.Cursor = Cursors.Hand
        Button326.FlatAppearance.BorderColor = Color.White
        Button326.FlatStyle = FlatStyle.Flat
        Button326.ForeColor = Color.White
        Button326.Location = New Point(71, 50)
        Button326.Margin = New Padding(3, 2, 3, 2)
        Button326.Name = "Button326"
        Button326.Size = New Size(55, 23)
        Button326.TabIndex = 73
        Button326.Text = "Store"
        Button326.UseVisualStyleBackColor = False
        Button327.BackColor = SystemColors.Highlight
        Button327.Cursor = Cursors.Hand
        Button327.FlatAppearance.BorderColor = Color.White
        Button327.FlatStyle = FlatStyle.Flat
        Button327.ForeColor = Color.White
        Button327.Location = New Point(5, 50)
        Button327.Margin = New Padding(3, 2, 3, 2)
        Button327.Name = "Button327"
        Button327.Size = New Size(55, 23)
        Button327.TabIndex = 22
        Button327.Text = "Export"
        Button327.UseVisualStyleBackColor = False
        Button328.BackColor = SystemColors.Highlight
        Button328.Cursor = Cursors.Hand
        Button328.FlatAppearance.BorderColor = Color.White
        Button328.FlatStyle = FlatStyle.Flat
        Button328.ForeColor = Color.White
        Button328.Location = New Point(5, 20)
        Button328.Margin = New Padding(3, 2, 3, 2)
        Button328.Name = "Button328"
        Button328.Size = New Size(55, 23)
        Button328.TabIndex = 21
        Button328.Text = "Import"
        Button328.UseVisualStyleBackColor = False
        GroupBox29.Controls.Add(Label633)
        GroupBox29.Controls.Add(Label634)
        GroupBox29.Controls.Add(Button321)
        GroupBox29.Controls.Add(Button322)
        GroupBox29.Controls.Add(Button323)
        GroupBox29.Controls.Add(Button324)
        GroupBox29.ForeColor = Color.White
        GroupBox29.Location = New Point(5, 877)
        GroupBox29.Margin = New Padding(3, 2, 3, 2)
        GroupBox29.Name = "GroupBox29"
        GroupBox29.Padding = New Padding(3, 2, 3, 2)
        GroupBox29.Size = New Size(132, 104)
        GroupBox29.TabIndex = 75
        GroupBox29.TabStop = False
        GroupBox29.Text = "CH9"
        Label633.AutoSize = True
        Label633.ForeColor = Color.White
        Label633.Location = New Point(82, 82)
        Label633.Name = "Label633"
        Label633.Size = New Size(29, 12)
        Label633.TabIndex = 75
        Label633.Text = "2048"
        Label634.AutoSize = True
        Label634.ForeColor = Color.White
        Label634.Location = New Point(21, 82)
        Label634.Name = "Label634"
        Label634.Size = New Size(35, 12)
        Label634.TabIndex = 74
        Label634.Text = "Taps:"
        Button321.BackColor = SystemColors.Highlight
        Button321.Cursor = Cursors.Hand
        Button321.FlatAppearance.BorderColor = Color.White
        Button321.FlatStyle = FlatStyle.Flat
        Button321.ForeColor = Color.White
        Button321.Location = New Point(71, 20)
        Button321.Margin = New Padding(3, 2, 3, 2)
        Button321.Name = "Button321"
        Button321.Size = New Size(55, 23)
        Button321.TabIndex = 72
        Button321.Text = "Bypass"
        Button321.UseVisualStyleBackColor = False
        Button322.BackColor = SystemColors.Highlight
        Button322.Cursor = Cursors.Hand
        Button322.FlatAppearance.BorderColor = Color.White
        Button322.FlatStyle = FlatStyle.Flat
        Button322.ForeColor = Color.White
        Button322.Location = New Point(71, 50)
        Button322.Margin = New Padding(3, 2, 3, 2)
        Button322.Name = "Button322"
        Button322.Size = New Size(55, 23)
        Button322.TabIndex = 73
        Button322.Text = "Store"
        Button322.UseVisualStyleBackColor = False
        Button323.BackColor = SystemColors.Highlight
        Button323.Cursor = Cursors.Hand
        Button323.FlatAppearance.BorderColor = Color.White
        Button323.FlatStyle = FlatStyle.Flat
        Button323.ForeColor = Color.White
        Button323.Location = New Point(5, 50)
        Button323.Margin = New Padding(3, 2, 3, 2)
        Button323.Name = "Button323"
        Button323.Size = New Size(55, 23)
        Button323.TabIndex = 22
        Button323.Text = "Export"
        Button323.UseVisualStyleBackColor = False
        Button324.BackColor = SystemColors.Highlight
        Button324.Cursor = Cursors.Hand
        Button324.FlatAppearance.BorderColor = Color.White
        Button324.FlatStyle = FlatStyle.Flat
        Button324.ForeColor = Color.White
        Button324.Location = New Point(5, 20)
        Button324.Margin = New Padding(3, 2, 3, 2)
        Button324.Name = "Button324"
        Button324.Size = New Size(55, 23)
        Button324.TabIndex = 21
        Button324.Text = "Import"
        Button324.UseVisualStyleBackColor = False
        GroupBox27.Controls.Add(Label631)
        GroupBox27.Controls.Add(Label632)
        GroupBox27.Controls.Add(Button317)
        GroupBox27.Controls.Add(Button318)
        GroupBox27.Controls.Add(Button319)
        GroupBox27.Controls.Add(Button320)
        GroupBox27.ForeColor = Color.White
        GroupBox27.Location = New Point(5, 768)
        GroupBox27.Margin = New Padding(3, 2, 3, 2)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Padding = New Padding(3, 2, 3, 2)
        GroupBox27.Size = New Size(132, 104)
        GroupBox27.TabIndex = 74
        GroupBox27.TabStop = False
        GroupBox27.Text = "CH8"
        Label631.AutoSize = True
        Label631.ForeColor = Color.White
        Label631.Location = New Point(82, 82)
        Label631.Name = "Label631"
        Label631.Size = New Size(29, 12)
        Label631.TabIndex = 75
        Label631.Text = "2048"
        Label632.AutoSize = True
        Label632.ForeColor = Color.White
        Label632.Location = New Point(21, 82)
        Label632.Name = "Label632"
        Label632.Size = New Size(35, 12)
        Label632.TabIndex = 74
        Label632.Text = "Taps:"
        Button317.BackColor = SystemColors.Highlight
        Button317.Cursor = Cursors.Hand
        Button317.FlatAppearance.BorderColor = Color.White
        Button317.FlatStyle = FlatStyle.Flat
        Button317.ForeColor = Color.White
        Button317.Location = New Point(71, 20)
        Button317.Margin = New Padding(3, 2, 3, 2)
        Button317.Name = "Button317"
        Button317.Size = New Size(55, 23)
        Button317.TabIndex = 72
        Button317.Text = "Bypass"
        Button317.UseVisualStyleBackColor = False
        Button318.BackColor = SystemColors.Highlight
        Button318.Cursor = Cursors.Hand
        Button318.FlatAppearance.BorderColor = Color.White
        Button318.FlatStyle = FlatStyle.Flat
        Button318.ForeColor = Color.White
        Button318.Location = New Point(71, 50)
        Button318.Margin = New Padding(3, 2, 3, 2)
        Button318.Name = "Button318"
        Button318.Size = New Size(55, 23)
        Button318.TabIndex = 73
        Button318.Text = "Store"
        Button318.UseVisualStyleBackColor = False
        Button319.BackColor = SystemColors.Highlight
        Button319.Cursor = Cursors.Hand
        Button319.FlatAppearance.BorderColor = Color.White
        Button319.FlatStyle = FlatStyle.Flat
        Button319.ForeColor = Color.White
        Button319.Location = New Point(5, 50)
        Button319.Margin = New Padding(3, 2, 3, 2)
        Button319.Name = "Button319"
        Button319.Size = New Size(55, 23)
        Button319.TabIndex = 22
        Button319.Text = "Export"
        Button319.UseVisualStyleBackColor = False
        Button320.BackColor = SystemColors.Highlight
        Button320.Cursor = Cursors.Hand
        Button320.FlatAppearance.BorderColor = Color.White
        Button320.FlatStyle = FlatStyle.Flat
        Button320.ForeColor = Color.White
        Button320.Location = New Point(5, 20)
        Button320.Margin = New Padding(3, 2, 3, 2)
        Button320.Name = "Button320"
        Button320.Size = New Size(55, 23)
        Button320.TabIndex = 21
        Button320.Text = "Import"
        Button320.UseVisualStyleBackColor = False
        GroupBox26.Controls.Add(Label629)
        GroupBox26.Controls.Add(Label630)
        GroupBox26.Controls.Add(Button313)
        GroupBox26.Controls.Add(Button314)
        GroupBox26.Controls.Add(Button315)
        GroupBox26.Controls.Add(Button316)
        GroupBox26.ForeColor = Color.White
        GroupBox26.Location = New Point(5, 659)
        GroupBox26.Margin = New Padding(3, 2, 3, 2)
        GroupBox26.Name = "GroupBox26"
        GroupBox26.Padding = New Padding(3, 2, 3, 2)
        GroupBox26.Size = New Size(132, 104)
        GroupBox26.TabIndex = 73
        GroupBox26.TabStop = False
        GroupBox26.Text = "CH7"
        Label629.AutoSize = True
        Label629.ForeColor = Color.White
        Label629.Location = New Point(82, 82)
        Label629.Name = "Label629"
        Label629.Size = New Size(29, 12)
        Label629.TabIndex = 75
        Label629.Text = "2048"
        Label630.AutoSize = True
        Label630.ForeColor = Color.White
        Label630.Location = New Point(21, 82)
        Label630.Name = "Label630"
        Label630.Size = New Size(35, 12)
        Label630.TabIndex = 74
        Label630.Text = "Taps:"
        Button313.BackColor = SystemColors.Highlight
        Button313.Cursor = Cursors.Hand
        Button313.FlatAppearance.BorderColor = Color.White
        Button313.FlatStyle = FlatStyle.Flat
        Button313.ForeColor = Color.White
        Button313.Location = New Point(71, 20)
        Button313.Margin = New Padding(3, 2, 3, 2)
        Button313.Name = "Button313"
        Button313.Size = New Size(55, 23)
        Button313.TabIndex = 72
        Button313.Text = "Bypass"
        Button313.UseVisualStyleBackColor = False
        Button314.BackColor = SystemColors.Highlight
        Button314.Cursor = Cursors.Hand
        Button314.FlatAppearance.BorderColor = Color.White
        Button314.FlatStyle = FlatStyle.Flat
        Button314.ForeColor = Color.White
        Button314.Location = New Point(71, 50)
        Button314.Margin = New Padding(3, 2, 3, 2)
        Button314.Name = "Button314"
        Button314.Size = New Size(55, 23)
        Button314.TabIndex = 73
        Button314.Text = "Store"
        Button314.UseVisualStyleBackColor = False
        Button315.BackColor = SystemColors.Highlight
        Button315.Cursor = Cursors.Hand
        Button315.FlatAppearance.BorderColor = Color.White
        Button315.FlatStyle = FlatStyle.Flat
        Button315.ForeColor = Color.White
        Button315.Location = New Point(5, 50)
        Button315.Margin = New Padding(3, 2, 3, 2)
        Button315.Name = "Button315"
        Button315.Size = New Size(55, 23)
        Button315.TabIndex = 22
        Button315.Text = "Export"
        Button315.UseVisualStyleBackColor = False
        Button316.BackColor = SystemColors.Highlight
        Button316.Cursor = Cursors.Hand
        Button316.FlatAppearance.BorderColor = Color.White
        Button316.FlatStyle = FlatStyle.Flat
        Button316.ForeColor = Color.White
        Button316.Location = New Point(5, 20)
        Button316.Margin = New Padding(3, 2, 3, 2)
        Button316.Name = "Button316"
        Button316.Size = New Size(55, 23)
        Button316.TabIndex = 21
        Button316.Text = "Import"
        Button316.UseVisualStyleBackColor = False
        GroupBox25.Controls.Add(Label627)
        GroupBox25.Controls.Add(Label628)
        GroupBox25.Controls.Add(Button309)
        GroupBox25.Controls.Add(Button310)
        GroupBox25.Controls.Add(Button311)
        GroupBox25.Controls.Add(Button312)
        GroupBox25.ForeColor = Color.White
        GroupBox25.Location = New Point(5, 550)
        GroupBox25.Margin = New Padding(3, 2, 3, 2)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Padding = New Padding(3, 2, 3, 2)
        GroupBox25.Size = New Size(132, 104)
        GroupBox25.TabIndex = 72
        GroupBox25.TabStop = False
        GroupBox25.Text = "CH6"
        Label627.AutoSize = True
        Label627.ForeColor = Color.White
        Label627.Location = New Point(82, 82)
        Label627.Name = "Label627"
        Label627.Size = New Size(29, 12)
        Label627.TabIndex = 75
        Label627.Text = "2048"
        Label628.AutoSize = True
        Label628.ForeColor = Color.White
        Label628.Location = New Point(21, 82)
        Label628.Name = "Label628"
        Label628.Size = New Size(35, 12)
        Label628.TabIndex = 74
        Label628.Text = "Taps:"
        Button309.BackColor = SystemColors.Highlight
        Button309.Cursor = Cursors.Hand
        Button309.FlatAppearance.BorderColor = Color.White
        Button309.FlatStyle = FlatStyle.Flat
        Button309.ForeColor = Color.White
        Button309.Location = New Point(71, 20)
        Button309.Margin = New Padding(3, 2, 3, 2)
        Button309.Name = "Button309"
        Button309.Size = New Size(55, 23)
        Button309.TabIndex = 72
        Button309.Text = "Bypass"
        Button309.UseVisualStyleBackColor = False
        Button310.BackColor = SystemColors.Highlight
        Button310.Cursor = Cursors.Hand
        Button310.FlatAppearance.BorderColor = Color.White
        Button310.FlatStyle = FlatStyle.Flat
        Button310.ForeColor = Color.White
        Button310.Location = New Point(71, 50)
        Button310.Margin = New Padding(3, 2, 3, 2)
        Button310.Name = "Button310"
        Button310.Size = New Size(55, 23)
        Button310.TabIndex = 73
        Button310.Text = "Store"
        Button310.UseVisualStyleBackColor = False
        Button311.BackColor = SystemColors.Highlight
        Button311.Cursor = Cursors.Hand
        Button311.FlatAppearance.BorderColor = Color.White
        Button311.FlatStyle = FlatStyle.Flat
        Button311.ForeColor = Color.White
        Button311.Location = New Point(5, 50)
        Button311.Margin = New Padding(3, 2, 3, 2)
        Button311.Name = "Button311"
        Button311.Size = New Size(55, 23)
        Button311.TabIndex = 22
        Button311.Text = "Export"
        Button311.UseVisualStyleBackColor = False
        Button312.BackColor = SystemColors.Highlight
        Button312.Cursor = Cursors.Hand
        Button312.FlatAppearance.BorderColor = Color.White
        Button312.FlatStyle = FlatStyle.Flat
        Button312.ForeColor = Color.White
        Button312.Location = New Point(5, 20)
        Button312.Margin = New Padding(3, 2, 3, 2)
        Button312.Name = "Button312"
        Button312.Size = New Size(55, 23)
        Button312.TabIndex = 21
        Button312.Text = "Import"
        Button312.UseVisualStyleBackColor = False
        GroupBox24.Controls.Add(Label625)
        GroupBox24.Controls.Add(Label626)
        GroupBox24.Controls.Add(Button305)
        GroupBox24.Controls.Add(Button306)
        GroupBox24.Controls.Add(Button307)
        GroupBox24.Controls.Add(Button308)
        GroupBox24.ForeColor = Color.White
        GroupBox24.Location = New Point(5, 441)
        GroupBox24.Margin = New Padding(3, 2, 3, 2)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Padding = New Padding(3, 2, 3, 2)
        GroupBox24.Size = New Size(132, 104)
        GroupBox24.TabIndex = 71
        GroupBox24.TabStop = False
        GroupBox24.Text = "CH5"
        Label625.AutoSize = True
        Label625.ForeColor = Color.White
        Label625.Location = New Point(82, 82)
        Label625.Name = "Label625"
        Label625.Size = New Size(29, 12)
        Label625.TabIndex = 75
        Label625.Text = "2048"
        Label626.AutoSize = True
        Label626.ForeColor = Color.White
        Label626.Location = New Point(21, 82)
        Label626.Name = "Label626"
        Label626.Size = New Size(35, 12)
        Label626.TabIndex = 74
        Label626.Text = "Taps:"
        Button305.BackColor = SystemColors.Highlight
        Button305.Cursor = Cursors.Hand
        Button305.FlatAppearance.BorderColor = Color.White
        Button305.FlatStyle = FlatStyle.Flat
        Button305.ForeColor = Color.White
        Button305.Location = New Point(71, 20)
        Button305.Margin = New Padding(3, 2, 3, 2)
        Button305.Name = "Button305"
        Button305.Size = New Size(55, 23)
        Button305.TabIndex = 72
        Button305.Text = "Bypass"
        Button305.UseVisualStyleBackColor = False
        Button306.BackColor = SystemColors.Highlight
        Button306.Cursor = Cursors.Hand
        Button306.FlatAppearance.BorderColor = Color.White
        Button306.FlatStyle = FlatStyle.Flat
        Button306.ForeColor = Color.White
        Button306.Location = New Point(71, 50)
        Button306.Margin = New Padding(3, 2, 3, 2)
        Button306.Name = "Button306"
        Button306.Size = New Size(55, 23)
        Button306.TabIndex = 73
        Button306.Text = "Store"
        Button306.UseVisualStyleBackColor = False
        Button307.BackColor = SystemColors.Highlight
        Button307.Cursor = Cursors.Hand
        Button307.FlatAppearance.BorderColor = Color.White
        Button307.FlatStyle = FlatStyle.Flat
        Button307.ForeColor = Color.White
        Button307.Location = New Point(5, 50)
        Button307.Margin = New Padding(3, 2, 3, 2)
        Button307.Name = "Button307"
        Button307.Size = New Size(55, 23)
        Button307.TabIndex = 22
        Button307.Text = "Export"
        Button307.UseVisualStyleBackColor = False
        Button308.BackColor = SystemColors.Highlight
        Button308.Cursor = Cursors.Hand
        Button308.FlatAppearance.BorderColor = Color.White
        Button308.FlatStyle = FlatStyle.Flat
        Button308.ForeColor = Color.White
        Button308.Location = New Point(5, 20)
        Button308.Margin = New Padding(3, 2, 3, 2)
        Button308.Name = "Button308"
        Button308.Size = New Size(55, 23)
        Button308.TabIndex = 21
        Button308.Text = "Import"
        Button308.UseVisualStyleBackColor = False
        GroupBox23.Controls.Add(Label623)
        GroupBox23.Controls.Add(Label624)
        GroupBox23.Controls.Add(Button301)
        GroupBox23.Controls.Add(Button302)
        GroupBox23.Controls.Add(Button303)
        GroupBox23.Controls.Add(Button304)
        GroupBox23.ForeColor = Color.White
        GroupBox23.Location = New Point(5, 332)
        GroupBox23.Margin = New Padding(3, 2, 3, 2)
        GroupBox23.Name = "GroupBox23"
        GroupBox23.Padding = New Padding(3, 2, 3, 2)
        GroupBox23.Size = New Size(132, 104)
        GroupBox23.TabIndex = 70
        GroupBox23.TabStop = False
        GroupBox23.Text = "CH4"
        Label623.AutoSize = True
        Label623.ForeColor = Color.White
        Label623.Location = New Point(82, 82)
        Label623.Name = "Label623"
        Label623.Size = New Size(29, 12)
        Label623.TabIndex = 75
        Label623.Text = "2048"
        Label624.AutoSize = True
        Label624.ForeColor = Color.White
        Label624.Location = New Point(21, 82)
        Label624.Name = "Label624"
        Label624.Size = New Size(35, 12)
        Label624.TabIndex = 74
        Label624.Text = "Taps:"
        Button301.BackColor = SystemColors.Highlight
        Button301.Cursor = Cursors.Hand
        Button301.FlatAppearance.BorderColor = Color.White
        Button301.FlatStyle = FlatStyle.Flat
        Button301.ForeColor = Color.White
        Button301.Location = New Point(71, 20)
        Button301.Margin = New Padding(3, 2, 3, 2)
        Button301.Name = "Button301"
        Button301.Size = New Size(55, 23)
        Button301.TabIndex = 72
        Button301.Text = "Bypass"
        Button301.UseVisualStyleBackColor = False
        Button302.BackColor = SystemColors.Highlight
        Button302.Cursor = Cursors.Hand
        Button302.FlatAppearance.BorderColor = Color.White
        Button302.FlatStyle = FlatStyle.Flat
        Button302.ForeColor = Color.White
        Button302.Location = New Point(71, 50)
        Button302.Margin = New Padding(3, 2, 3, 2)
        Button302.Name = "Button302"
        Button302.Size = New Size(55, 23)
        Button302.TabIndex = 73
        Button302.Text = "Store"
        Button302.UseVisualStyleBackColor = False
        Button303.BackColor = SystemColors.Highlight
        Button303.Cursor = Cursors.Hand
        Button303.FlatAppearance.BorderColor = Color.White
        Button303.FlatStyle = FlatStyle.Flat
        Button303.ForeColor = Color.White
        Button303.Location = New Point(5, 50)
        Button303.Margin = New Padding(3, 2, 3, 2)
        Button303.Name = "Button303"
        Button303.Size = New Size(55, 23)
        Button303.TabIndex = 22
        Button303.Text = "Export"
        Button303.UseVisualStyleBackColor = False
        Button304.BackColor = SystemColors.Highlight
        Button304.Cursor = Cursors.Hand
        Button304.FlatAppearance.BorderColor = Color.White
        Button304.FlatStyle = FlatStyle.Flat
        Button304.ForeColor = Color.White
        Button304.Location = New Point(5, 20)
        Button304.Margin = New Padding(3, 2, 3, 2)
        Button304.Name = "Button304"
        Button304.Size = New Size(55, 23)
        Button304.TabIndex = 21
        Button304.Text = "Import"
        Button304.UseVisualStyleBackColor = False
        GroupBox21.Controls.Add(Label621)
        GroupBox21.Controls.Add(Label622)
        GroupBox21.Controls.Add(Button297)
        GroupBox21.Controls.Add(Button298)
        GroupBox21.Controls.Add(Button299)
        GroupBox21.Controls.Add(Button300)
        GroupBox21.ForeColor = Color.White
        GroupBox21.Location = New Point(5, 223)
        GroupBox21.Margin = New Padding(3, 2, 3, 2)
        GroupBox21.Name = "GroupBox21"
        GroupBox21.Padding = New Padding(3, 2, 3, 2)
        GroupBox21.Size = New Size(132, 104)
        GroupBox21.TabIndex = 69
        GroupBox21.TabStop = False
        GroupBox21.Text = "CH3"
        Label621.AutoSize = True
        Label621.ForeColor = Color.White
        Label621.Location = New Point(82, 82)
        Label621.Name = "Label621"
        Label621.Size = New Size(29, 12)
        Label621.TabIndex = 75
        Label621.Text = "2048"
        Label622.AutoSize = True
        Label622.ForeColor = Color.White
        Label622.Location = New Point(21, 82)
        Label622.Name = "Label622"
        Label622.Size = New Size(35, 12)
        Label622.TabIndex = 74
        Label622.Text = "Taps:"
        Button297.BackColor = SystemColors.Highlight
        Button297.Cursor = Cursors.Hand
        Button297.FlatAppearance.BorderColor = Color.White
        Button297.FlatStyle = FlatStyle.Flat
        Button297.ForeColor = Color.White
        Button297.Location = New Point(71, 20)
        Button297.Margin = New Padding(3, 2, 3, 2)
        Button297.Name = "Button297"
        Button297.Size = New Size(55, 23)
        Button297.TabIndex = 72
        Button297.Text = "Bypass"
        Button297.UseVisualStyleBackColor = False
        Button298.BackColor = SystemColors.Highlight
        Button298.Cursor = Cursors.Hand
        Button298.FlatAppearance.BorderColor = Color.White
        Button298.FlatStyle = FlatStyle.Flat
        Button298.ForeColor = Color.White
        Button298.Location = New Point(71, 50)
        Button298.Margin = New Padding(3, 2, 3, 2)
        Button298.Name = "Button298"
        Button298.Size = New Size(55, 23)
        Button298.TabIndex = 73
        Button298.Text = "Store"
        Button298.UseVisualStyleBackColor = False
        Button299.BackColor = SystemColors.Highlight
        Button299.Cursor = Cursors.Hand
        Button299.FlatAppearance.BorderColor = Color.White
        Button299.FlatStyle = FlatStyle.Flat
        Button299.ForeColor = Color.White
        Button299.Location = New Point(5, 50)
        Button299.Margin = New Padding(3, 2, 3, 2)
        Button299.Name = "Button299"
        Button299.Size = New Size(55, 23)
        Button299.TabIndex = 22
        Button299.Text = "Export"
        Button299.UseVisualStyleBackColor = False
        Button300.BackColor = SystemColors.Highlight
        Button300.Cursor = Cursors.Hand
        Button300.FlatAppearance.BorderColor = Color.White
        Button300.FlatStyle = FlatStyle.Flat
        Button300.ForeColor = Color.White
        Button300.Location = New Point(5, 20)
        Button300.Margin = New Padding(3, 2, 3, 2)
        Button300.Name = "Button300"
        Button300.Size = New Size(55, 23)
        Button300.TabIndex = 21
        Button300.Text = "Import"
        Button300.UseVisualStyleBackColor = False
        GroupBox20.Controls.Add(Label619)
        GroupBox20.Controls.Add(Label620)
        GroupBox20.Controls.Add(Button293)
        GroupBox20.Controls.Add(Button294)
        GroupBox20.Controls.Add(Button295)
        GroupBox20.Controls.Add(Button296)
        GroupBox20.ForeColor = Color.White
        GroupBox20.Location = New Point(5, 114)
        GroupBox20.Margin = New Padding(3, 2, 3, 2)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Padding = New Padding(3, 2, 3, 2)
        GroupBox20.Size = New Size(132, 104)
        GroupBox20.TabIndex = 68
        GroupBox20.TabStop = False
        GroupBox20.Text = "CH2"
        Label619.AutoSize = True
        Label619.ForeColor = Color.White
        Label619.Location = New Point(82, 82)
        Label619.Name = "Label619"
        Label619.Size = New Size(29, 12)
        Label619.TabIndex = 75
        Label619.Text = "2048"
        Label620.AutoSize = True
        Label620.ForeColor = Color.White
        Label620.Location = New Point(21, 82)
        Label620.Name = "Label620"
        Label620.Size = New Size(35, 12)
        Label620.TabIndex = 74
        Label620.Text = "Taps:"
        Button293.BackColor = SystemColors.Highlight
        Button293.Cursor = Cursors.Hand
        Button293.FlatAppearance.BorderColor = Color.White
        Button293.FlatStyle = FlatStyle.Flat
        Button293.ForeColor = Color.White
        Button293.Location = New Point(71, 20)
        Button293.Margin = New Padding(3, 2, 3, 2)
        Button293.Name = "Button293"
        Button293.Size = New Size(55, 23)
        Button293.TabIndex = 72
        Button293.Text = "Bypass"
        Button293.UseVisualStyleBackColor = False
        Button294.BackColor = SystemColors.Highlight
        Button294.Cursor = Cursors.Hand
        Button294.FlatAppearance.BorderColor = Color.White
        Button294.FlatStyle = FlatStyle.Flat
        Button294.ForeColor = Color.White
        Button294.Location = New Point(71, 50)
        Button294.Margin = New Padding(3, 2, 3, 2)
        Button294.Name = "Button294"
        Button294.Size = New Size(55, 23)
        Button294.TabIndex = 73
        Button294.Text = "Store"
        Button294.UseVisualStyleBackColor = False
        Button295.BackColor = SystemColors.Highlight
        Button295.Cursor = Cursors.Hand
        Button295.FlatAppearance.BorderColor = Color.White
        Button295.FlatStyle = FlatStyle.Flat
        Button295.ForeColor = Color.White
        Button295.Location = New Point(5, 50)
        Button295.Margin = New Padding(3, 2, 3, 2)
        Button295.Name = "Button295"
        Button295.Size = New Size(55, 23)
        Button295.TabIndex = 22
        Button295.Text = "Export"
        Button295.UseVisualStyleBackColor = False
        Button296.BackColor = SystemColors.Highlight
        Button296.Cursor = Cursors.Hand
        Button296.FlatAppearance.BorderColor = Color.White
        Button296.FlatStyle = FlatStyle.Flat
        Button296.ForeColor = Color.White
        Button296.Location = New Point(5, 20)
        Button296.Margin = New Padding(3, 2, 3, 2)
        Button296.Name = "Button296"
        Button296.Size = New Size(55, 23)
        Button296.TabIndex = 21
        Button296.Text = "Import"
        Button296.UseVisualStyleBackColor = False
        GroupBox22.Controls.Add(Label618)
        GroupBox22.Controls.Add(FirTaps)
        GroupBox22.Controls.Add(BtFirBypass)
        GroupBox22.Controls.Add(BtFirStore)
        GroupBox22.Controls.Add(BtFirExport)
        GroupBox22.Controls.Add(BtFirImport)
        GroupBox22.ForeColor = Color.White
        GroupBox22.Location = New Point(5, 5)
        GroupBox22.Margin = New Padding(3, 2, 3, 2)
        GroupBox22.Name = "GroupBox22"
        GroupBox22.Padding = New Padding(3, 2, 3, 2)
        GroupBox22.Size = New Size(132, 104)
        GroupBox22.TabIndex = 67
        GroupBox22.TabStop = False
        GroupBox22.Text = "CH1"
        Label618.AutoSize = True
        Label618.ForeColor = Color.White
        Label618.Location = New Point(82, 82)
        Label618.Name = "Label618"
        Label618.Size = New Size(29, 12)
        Label618.TabIndex = 75
        Label618.Text = "2048"
        FirTaps.AutoSize = True
        FirTaps.ForeColor = Color.White
        FirTaps.Location = New Point(21, 82)
        FirTaps.Name = "FirTaps"
        FirTaps.Size = New Size(35, 12)
        FirTaps.TabIndex = 74
        FirTaps.Text = "Taps:"
        BtFirBypass.BackColor = SystemColors.Highlight
        BtFirBypass.Cursor = Cursors.Hand
        BtFirBypass.FlatAppearance.BorderColor = Color.White
        BtFirBypass.FlatStyle = FlatStyle.Flat
        BtFirBypass.ForeColor = Color.White
        BtFirBypass.Location = New Point(71, 20)
        BtFirBypass.Margin = New Padding(3, 2, 3, 2)
        BtFirBypass.Name = "BtFirBypass"
        BtFirBypass.Size = New Size(55, 23)
        BtFirBypass.TabIndex = 72
        BtFirBypass.Text = "Bypass"
        BtFirBypass.UseVisualStyleBackColor = False
        BtFirStore.BackColor = SystemColors.Highlight
        BtFirStore.Cursor = Cursors.Hand
        BtFirStore.FlatAppearance.BorderColor = Color.White
        BtFirStore.FlatStyle = FlatStyle.Flat
        BtFirStore.ForeColor = Color.White
        BtFirStore.Location = New Point(71, 50)
        BtFirStore.Margin = New Padding(3, 2, 3, 2)
        BtFirStore.Name = "BtFirStore"
        BtFirStore.Size = New Size(55, 23)
        BtFirStore.TabIndex = 73
        BtFirStore.Text = "Store"
        BtFirStore.UseVisualStyleBackColor = False
        BtFirExport.BackColor = SystemColors.Highlight
        BtFirExport.Cursor = Cursors.Hand
        BtFirExport.FlatAppearance.BorderColor = Color.White
        BtFirExport.FlatStyle = FlatStyle.Flat
        BtFirExport.ForeColor = Color.White
        BtFirExport.Location = New Point(5, 50)
        BtFirExport.Margin = New Padding(3, 2, 3, 2)
        BtFirExport.Name = "BtFirExport"
        BtFirExport.Size = New Size(55, 23)
        BtFirExport.TabIndex = 22
        BtFirExport.Text = "Export"
        BtFirExport.UseVisualStyleBackColor = False
        BtFirImport.BackColor = SystemColors.Highlight
        BtFirImport.Cursor = Cursors.Hand
        BtFirImport.FlatAppearance.BorderColor = Color.White
        BtFirImport.FlatStyle = FlatStyle.Flat
        BtFirImport.ForeColor = Color.White
        BtFirImport.Location = New Point(5, 20)
        BtFirImport.Margin = New Padding(3, 2, 3, 2)
        BtFirImport.Name = "BtFirImport"
        BtFirImport.Size = New Size(55, 23)
        BtFirImport.TabIndex = 21
        BtFirImport.Text = "Import"
        BtFirImport.UseVisualStyleBackColor = False
        Button364.Cursor = Cursors.Hand
        Button364.FlatAppearance.BorderColor = Color.White
        Button364.FlatStyle = FlatStyle.Flat
        Button364.ForeColor = Color.White
        Button364.Location = New Point(1150, 69)
        Button364.Name = "Button364"
        Button364.Size = New Size(70, 23)
        Button364.TabIndex = 255
        Button364.Text = "FIR"
        Button364.UseVisualStyleBackColor = True
        Button364.Visible = False
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(50), CByte(50), CByte(50))
        ClientSize = New Size(1008, 664)
        Controls.Add(BtTest)
        Controls.Add(Button364)
        Controls.Add(Button271)
        Controls.Add(Button270)
        Controls.Add(Button269)
        Controls.Add(Button268)
        Controls.Add(BtOutputD)
        Controls.Add(BtOutputC)
        Controls.Add(BtOutputB)
        Controls.Add(BtOutputA)
        Controls.Add(BtInputD)
        Controls.Add(BtInputC)
        Controls.Add(BtInputB)
        Controls.Add(BtInputA)
        Controls.Add(DeviceInfo)
        Controls.Add(BtVumeter)
        Controls.Add(BtDelay)
        Controls.Add(BtGain)
        Controls.Add(BtRoute)
        Controls.Add(BtSystemset)
        Controls.Add(BtPanel)
        Controls.Add(GroupBox1)
        Controls.Add(MenuStrip1)
        Controls.Add(Panel33)
        Controls.Add(GroupBoxSystem)
        Controls.Add(GroupBoxMatrix)
        Controls.Add(GroupBoxVumeter)
        Controls.Add(GroupBoxPanel)
        Controls.Add(GroupBoxGain)
        Controls.Add(GroupBoxDelay)
        Controls.Add(GroupBoxFir)
        Controls.Add(GroupBoxEq)
        Controls.Add(GroupBoxTest)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "LanveVel X Pro Series"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBoxMatrix.ResumeLayout(False)
        GroupBoxMatrix.PerformLayout()
        CType(NumericUpDown165, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown166, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown167, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown168, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown169, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown170, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown171, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown172, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown173, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown174, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown175, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown176, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown177, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown178, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown179, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown180, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown181, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown182, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown183, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown184, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown185, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown186, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown187, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown188, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown189, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown190, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown191, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown192, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown193, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown194, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown195, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown196, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown197, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown198, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown199, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown200, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown201, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown202, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown203, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown204, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown205, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown206, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown207, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown208, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown209, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown210, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown211, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown212, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown213, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown214, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown215, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown216, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown217, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown218, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown219, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown220, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown221, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown222, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown223, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown224, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown225, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown226, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown227, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown228, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown229, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown230, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown231, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown232, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown233, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown234, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown235, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown236, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown237, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown238, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown239, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown240, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown241, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown242, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown243, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown244, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown245, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown246, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown247, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown248, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown249, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown250, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown251, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown252, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown253, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown254, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown255, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown256, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown257, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown258, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown259, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown260, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown101, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown102, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown103, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown136, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown137, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown138, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown139, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown140, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown141, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown142, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown143, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown144, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown145, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown146, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown147, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown148, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown149, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown150, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown151, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown152, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown153, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown154, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown155, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown156, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown157, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown158, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown159, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown160, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown161, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown162, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown163, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown164, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown69, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown70, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown71, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown72, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown73, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown74, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown75, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown76, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown77, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown78, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown79, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown80, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown81, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown82, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown83, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown84, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown85, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown86, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown87, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown88, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown89, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown90, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown91, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown92, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown93, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown94, ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
