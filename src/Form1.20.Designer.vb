Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        '
        'Label443
        '
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(28, 8)
        Me.Label443.TabIndex = 153
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label470.Location = New System.Drawing.Point(601, 188)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(28, 8)
        Me.Label470.TabIndex = 130
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label445.Location = New System.Drawing.Point(601, 357)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(28, 8)
        Me.Label445.TabIndex = 151
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label469.Location = New System.Drawing.Point(601, 176)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(28, 8)
        Me.Label469.TabIndex = 131
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label447.Location = New System.Drawing.Point(601, 321)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(28, 8)
        Me.Label447.TabIndex = 149
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label463.Location = New System.Drawing.Point(601, 212)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(28, 8)
        Me.Label463.TabIndex = 133
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label448.Location = New System.Drawing.Point(601, 333)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(28, 8)
        Me.Label448.TabIndex = 148
        '
        'Label461
        '
        Me.Label461.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label461.Location = New System.Drawing.Point(601, 236)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(28, 8)
        Me.Label461.TabIndex = 135
        '
        'Label450
        '
        Me.Label450.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label450.Location = New System.Drawing.Point(601, 297)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(28, 8)
        Me.Label450.TabIndex = 146
        '
        'Label460
        '
        Me.Label460.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label460.Location = New System.Drawing.Point(601, 200)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(28, 8)
        Me.Label460.TabIndex = 136
        '
        'Label451
        '
        Me.Label451.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label451.Location = New System.Drawing.Point(601, 273)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(28, 8)
        Me.Label451.TabIndex = 145
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label459.Location = New System.Drawing.Point(601, 224)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(28, 8)
        Me.Label459.TabIndex = 137
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label452.Location = New System.Drawing.Point(601, 309)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(28, 8)
        Me.Label452.TabIndex = 144
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label457.Location = New System.Drawing.Point(601, 260)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(28, 8)
        Me.Label457.TabIndex = 139
        '
        'Label454
        '
        Me.Label454.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label454.Location = New System.Drawing.Point(601, 285)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(28, 8)
        Me.Label454.TabIndex = 142
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label456.Location = New System.Drawing.Point(601, 248)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(28, 8)
        Me.Label456.TabIndex = 140
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label490.Location = New System.Drawing.Point(441, 56)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(28, 8)
        Me.Label490.TabIndex = 124
        '
        'Label501
        '
        Me.Label501.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label501.Location = New System.Drawing.Point(441, 43)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(28, 8)
        Me.Label501.TabIndex = 113
        '
        'Label499
        '
        Me.Label499.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label499.Location = New System.Drawing.Point(441, 68)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(28, 8)
        Me.Label499.TabIndex = 115
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label497.Location = New System.Drawing.Point(441, 92)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(28, 8)
        Me.Label497.TabIndex = 117
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label208.Location = New System.Drawing.Point(441, 441)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(28, 8)
        Me.Label208.TabIndex = 272
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label495.Location = New System.Drawing.Point(441, 116)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(28, 8)
        Me.Label495.TabIndex = 119
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label209.Location = New System.Drawing.Point(441, 453)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(28, 8)
        Me.Label209.TabIndex = 271
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label493.Location = New System.Drawing.Point(441, 140)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(28, 8)
        Me.Label493.TabIndex = 121
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label211.Location = New System.Drawing.Point(441, 417)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(28, 8)
        Me.Label211.TabIndex = 269
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label212.Location = New System.Drawing.Point(441, 429)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(28, 8)
        Me.Label212.TabIndex = 268
        '
        'Label491
        '
        Me.Label491.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label491.Location = New System.Drawing.Point(441, 164)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(28, 8)
        Me.Label491.TabIndex = 123
        '
        'Label489
        '
        Me.Label489.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label489.Location = New System.Drawing.Point(441, 80)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(28, 8)
        Me.Label489.TabIndex = 125
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label214.Location = New System.Drawing.Point(441, 393)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(28, 8)
        Me.Label214.TabIndex = 266
        '
        'Label488
        '
        Me.Label488.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label488.Location = New System.Drawing.Point(441, 104)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(28, 8)
        Me.Label488.TabIndex = 126
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label215.Location = New System.Drawing.Point(441, 405)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(28, 8)
        Me.Label215.TabIndex = 265
        '
        'Label487
        '
        Me.Label487.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label487.Location = New System.Drawing.Point(441, 128)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(28, 8)
        Me.Label487.TabIndex = 127
        '
        'Label486
        '
        Me.Label486.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label486.Location = New System.Drawing.Point(441, 152)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(28, 8)
        Me.Label486.TabIndex = 128
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label217.Location = New System.Drawing.Point(441, 369)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(28, 8)
        Me.Label217.TabIndex = 263
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label218.Location = New System.Drawing.Point(441, 345)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(28, 8)
        Me.Label218.TabIndex = 262
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label242.Location = New System.Drawing.Point(441, 188)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(28, 8)
        Me.Label242.TabIndex = 238
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label219.Location = New System.Drawing.Point(441, 381)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(28, 8)
        Me.Label219.TabIndex = 261
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label241.Location = New System.Drawing.Point(441, 176)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(28, 8)
        Me.Label241.TabIndex = 239
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label221.Location = New System.Drawing.Point(441, 357)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(28, 8)
        Me.Label221.TabIndex = 259
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label239.Location = New System.Drawing.Point(441, 212)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(28, 8)
        Me.Label239.TabIndex = 241
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label223.Location = New System.Drawing.Point(441, 321)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(28, 8)
        Me.Label223.TabIndex = 257
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label237.Location = New System.Drawing.Point(441, 236)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(28, 8)
        Me.Label237.TabIndex = 243
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label224.Location = New System.Drawing.Point(441, 333)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(28, 8)
        Me.Label224.TabIndex = 256
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label236.Location = New System.Drawing.Point(441, 200)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(28, 8)
        Me.Label236.TabIndex = 244
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label235.Location = New System.Drawing.Point(441, 224)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(28, 8)
        Me.Label235.TabIndex = 245
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label226.Location = New System.Drawing.Point(441, 297)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(28, 8)
        Me.Label226.TabIndex = 254
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label227.Location = New System.Drawing.Point(441, 273)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(28, 8)
        Me.Label227.TabIndex = 253
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label233.Location = New System.Drawing.Point(441, 260)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(28, 8)
        Me.Label233.TabIndex = 247
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label228.Location = New System.Drawing.Point(441, 309)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(28, 8)
        Me.Label228.TabIndex = 252
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label232.Location = New System.Drawing.Point(441, 248)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(28, 8)
        Me.Label232.TabIndex = 248
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label230.Location = New System.Drawing.Point(441, 285)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(28, 8)
        Me.Label230.TabIndex = 250
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label394.Location = New System.Drawing.Point(227, 56)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(28, 8)
        Me.Label394.TabIndex = 87
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(407, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 14)
        Me.Label61.TabIndex = 110
        Me.Label61.Text = "Out HF"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label502.ForeColor = System.Drawing.Color.White
        Me.Label502.Location = New System.Drawing.Point(409, 38)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(35, 17)
        Me.Label502.TabIndex = 112
        Me.Label502.Text = "CLIP"
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label507.Location = New System.Drawing.Point(77, 56)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(28, 8)
        Me.Label507.TabIndex = 70
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.White
        Me.Label570.Location = New System.Drawing.Point(413, 51)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(31, 17)
        Me.Label570.TabIndex = 276
        Me.Label570.Text = "0dB"
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.White
        Me.Label568.Location = New System.Drawing.Point(198, 51)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(31, 17)
        Me.Label568.TabIndex = 274
        Me.Label568.Text = "0dB"
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.White
        Me.Label567.Location = New System.Drawing.Point(49, 51)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(31, 17)
        Me.Label567.TabIndex = 273
        Me.Label567.Text = "0dB"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label500.ForeColor = System.Drawing.Color.White
        Me.Label500.Location = New System.Drawing.Point(408, 64)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(36, 17)
        Me.Label500.TabIndex = 114
        Me.Label500.Text = "-3dB"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label132.Location = New System.Drawing.Point(227, 441)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(28, 8)
        Me.Label132.TabIndex = 200
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label133.Location = New System.Drawing.Point(227, 453)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(28, 8)
        Me.Label133.TabIndex = 199
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.White
        Me.Label498.Location = New System.Drawing.Point(408, 87)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(36, 17)
        Me.Label498.TabIndex = 116
        Me.Label498.Text = "-6dB"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(202, 448)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(28, 17)
        Me.Label134.TabIndex = 198
        Me.Label134.Text = "SIG"
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label571.ForeColor = System.Drawing.Color.White
        Me.Label571.Location = New System.Drawing.Point(572, 51)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(31, 17)
        Me.Label571.TabIndex = 275
        Me.Label571.Text = "0dB"
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label135.Location = New System.Drawing.Point(227, 417)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(28, 8)
        Me.Label135.TabIndex = 197
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label496.ForeColor = System.Drawing.Color.White
        Me.Label496.Location = New System.Drawing.Point(408, 111)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(36, 17)
        Me.Label496.TabIndex = 118
        Me.Label496.Text = "-9dB"
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label136.Location = New System.Drawing.Point(227, 429)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(28, 8)
        Me.Label136.TabIndex = 196
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(187, 424)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(43, 17)
        Me.Label137.TabIndex = 195
        Me.Label137.Text = "-48dB"
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label138.Location = New System.Drawing.Point(227, 393)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(28, 8)
        Me.Label138.TabIndex = 194
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label139.Location = New System.Drawing.Point(227, 405)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(28, 8)
        Me.Label139.TabIndex = 193
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.White
        Me.Label494.Location = New System.Drawing.Point(401, 135)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(43, 17)
        Me.Label494.TabIndex = 120
        Me.Label494.Text = "-12dB"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(187, 400)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(43, 17)
        Me.Label140.TabIndex = 192
        Me.Label140.Text = "-45dB"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(416, 448)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(28, 17)
        Me.Label210.TabIndex = 270
        Me.Label210.Text = "SIG"
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label141.Location = New System.Drawing.Point(227, 369)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(28, 8)
        Me.Label141.TabIndex = 191
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label142.Location = New System.Drawing.Point(227, 345)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(28, 8)
        Me.Label142.TabIndex = 190
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label143.Location = New System.Drawing.Point(227, 381)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(28, 8)
        Me.Label143.TabIndex = 189
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label492.ForeColor = System.Drawing.Color.White
        Me.Label492.Location = New System.Drawing.Point(401, 159)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(43, 17)
        Me.Label492.TabIndex = 122
        Me.Label492.Text = "-15dB"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(187, 376)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(43, 17)
        Me.Label144.TabIndex = 188
        Me.Label144.Text = "-42dB"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label145.Location = New System.Drawing.Point(227, 357)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(28, 8)
        Me.Label145.TabIndex = 187
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(187, 352)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(43, 17)
        Me.Label146.TabIndex = 186
        Me.Label146.Text = "-39dB"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(401, 424)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(43, 17)
        Me.Label213.TabIndex = 267
        Me.Label213.Text = "-48dB"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label147.Location = New System.Drawing.Point(227, 321)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(28, 8)
        Me.Label147.TabIndex = 185
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label148.Location = New System.Drawing.Point(227, 333)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(28, 8)
        Me.Label148.TabIndex = 184
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(187, 328)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(43, 17)
        Me.Label149.TabIndex = 183
        Me.Label149.Text = "-36dB"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label150.Location = New System.Drawing.Point(227, 297)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(28, 8)
        Me.Label150.TabIndex = 182
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label151.Location = New System.Drawing.Point(227, 273)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(28, 8)
        Me.Label151.TabIndex = 181
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label152.Location = New System.Drawing.Point(227, 309)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(28, 8)
        Me.Label152.TabIndex = 180
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(401, 400)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(43, 17)
        Me.Label216.TabIndex = 264
        Me.Label216.Text = "-45dB"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(187, 304)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(43, 17)
        Me.Label153.TabIndex = 179
        Me.Label153.Text = "-33dB"
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label154.Location = New System.Drawing.Point(227, 285)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(28, 8)
        Me.Label154.TabIndex = 178
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(187, 280)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(43, 17)
        Me.Label155.TabIndex = 177
        Me.Label155.Text = "-30dB"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(401, 183)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(43, 17)
        Me.Label243.TabIndex = 237
        Me.Label243.Text = "-18dB"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label156.Location = New System.Drawing.Point(227, 248)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(28, 8)
        Me.Label156.TabIndex = 176
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label157.Location = New System.Drawing.Point(227, 260)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(28, 8)
        Me.Label157.TabIndex = 175
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(187, 255)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(43, 17)
        Me.Label158.TabIndex = 174
        Me.Label158.Text = "-27dB"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label159.Location = New System.Drawing.Point(227, 224)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(28, 8)
        Me.Label159.TabIndex = 173
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label160.Location = New System.Drawing.Point(227, 200)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(28, 8)
        Me.Label160.TabIndex = 172
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(401, 376)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(43, 17)
        Me.Label220.TabIndex = 260
        Me.Label220.Text = "-42dB"
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label161.Location = New System.Drawing.Point(227, 236)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(28, 8)
        Me.Label161.TabIndex = 171
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(401, 207)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(43, 17)
        Me.Label240.TabIndex = 240
        Me.Label240.Text = "-21dB"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(187, 231)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(43, 17)
        Me.Label162.TabIndex = 170
        Me.Label162.Text = "-24dB"
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label163.Location = New System.Drawing.Point(227, 212)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(28, 8)
        Me.Label163.TabIndex = 169
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(187, 207)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(43, 17)
        Me.Label164.TabIndex = 168
        Me.Label164.Text = "-21dB"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(401, 352)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(43, 17)
        Me.Label222.TabIndex = 258
        Me.Label222.Text = "-39dB"
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label165.Location = New System.Drawing.Point(227, 176)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(28, 8)
        Me.Label165.TabIndex = 167
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(401, 231)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(43, 17)
        Me.Label238.TabIndex = 242
        Me.Label238.Text = "-24dB"
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label166.Location = New System.Drawing.Point(227, 188)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(28, 8)
        Me.Label166.TabIndex = 166
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(187, 183)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(43, 17)
        Me.Label167.TabIndex = 165
        Me.Label167.Text = "-18dB"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label129.Location = New System.Drawing.Point(77, 441)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(28, 8)
        Me.Label129.TabIndex = 164
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label130.Location = New System.Drawing.Point(77, 453)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(28, 8)
        Me.Label130.TabIndex = 163
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(52, 448)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(28, 17)
        Me.Label131.TabIndex = 162
        Me.Label131.Text = "SIG"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(401, 328)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(43, 17)
        Me.Label225.TabIndex = 255
        Me.Label225.Text = "-36dB"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label126.Location = New System.Drawing.Point(77, 417)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(28, 8)
        Me.Label126.TabIndex = 161
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label127.Location = New System.Drawing.Point(77, 429)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(28, 8)
        Me.Label127.TabIndex = 160
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(37, 424)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(43, 17)
        Me.Label128.TabIndex = 159
        Me.Label128.Text = "-48dB"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(401, 255)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(43, 17)
        Me.Label234.TabIndex = 246
        Me.Label234.Text = "-27dB"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label108.Location = New System.Drawing.Point(77, 393)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(28, 8)
        Me.Label108.TabIndex = 158
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label109.Location = New System.Drawing.Point(77, 405)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(28, 8)
        Me.Label109.TabIndex = 157
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(37, 400)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 17)
        Me.Label110.TabIndex = 156
        Me.Label110.Text = "-45dB"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label111.Location = New System.Drawing.Point(77, 369)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(28, 8)
        Me.Label111.TabIndex = 155
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label112.Location = New System.Drawing.Point(77, 345)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 8)
        Me.Label112.TabIndex = 154
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(401, 304)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(43, 17)
        Me.Label229.TabIndex = 251
        Me.Label229.Text = "-33dB"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label113.Location = New System.Drawing.Point(77, 381)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(28, 8)
        Me.Label113.TabIndex = 153
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(401, 280)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(43, 17)
        Me.Label231.TabIndex = 249
        Me.Label231.Text = "-30dB"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(37, 376)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(43, 17)
        Me.Label114.TabIndex = 152
        Me.Label114.Text = "-42dB"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label115.Location = New System.Drawing.Point(77, 357)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(28, 8)
        Me.Label115.TabIndex = 151
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(37, 352)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(43, 17)
        Me.Label116.TabIndex = 150
        Me.Label116.Text = "-39dB"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label117.Location = New System.Drawing.Point(77, 321)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(28, 8)
        Me.Label117.TabIndex = 149
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label118.Location = New System.Drawing.Point(77, 333)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(28, 8)
        Me.Label118.TabIndex = 148
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(37, 328)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(43, 17)
        Me.Label119.TabIndex = 147
        Me.Label119.Text = "-36dB"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label120.Location = New System.Drawing.Point(77, 297)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 8)
        Me.Label120.TabIndex = 146
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label121.Location = New System.Drawing.Point(77, 273)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(28, 8)
        Me.Label121.TabIndex = 145
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label122.Location = New System.Drawing.Point(77, 309)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(28, 8)
        Me.Label122.TabIndex = 144
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(37, 304)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(43, 17)
        Me.Label123.TabIndex = 143
        Me.Label123.Text = "-33dB"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label124.Location = New System.Drawing.Point(77, 285)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(28, 8)
        Me.Label124.TabIndex = 142
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(37, 280)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(43, 17)
        Me.Label125.TabIndex = 141
        Me.Label125.Text = "-30dB"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label99.Location = New System.Drawing.Point(77, 248)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(28, 8)
        Me.Label99.TabIndex = 140
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label100.Location = New System.Drawing.Point(77, 260)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(28, 8)
        Me.Label100.TabIndex = 139
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(37, 255)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(43, 17)
        Me.Label101.TabIndex = 138
        Me.Label101.Text = "-27dB"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label102.Location = New System.Drawing.Point(77, 224)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(28, 8)
        Me.Label102.TabIndex = 137
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label103.Location = New System.Drawing.Point(77, 200)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(28, 8)
        Me.Label103.TabIndex = 136
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label104.Location = New System.Drawing.Point(77, 236)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(28, 8)
        Me.Label104.TabIndex = 135
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(37, 231)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(43, 17)
        Me.Label105.TabIndex = 134
        Me.Label105.Text = "-24dB"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label106.Location = New System.Drawing.Point(77, 212)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(28, 8)
        Me.Label106.TabIndex = 133
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(37, 207)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(43, 17)
        Me.Label107.TabIndex = 132
        Me.Label107.Text = "-21dB"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label96.Location = New System.Drawing.Point(77, 176)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(28, 8)
        Me.Label96.TabIndex = 131
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label97.Location = New System.Drawing.Point(77, 188)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(28, 8)
        Me.Label97.TabIndex = 130
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(37, 183)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(43, 17)
        Me.Label98.TabIndex = 129
        Me.Label98.Text = "-18dB"
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label390.Location = New System.Drawing.Point(227, 152)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(28, 8)
        Me.Label390.TabIndex = 91
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label391.Location = New System.Drawing.Point(227, 128)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(28, 8)
        Me.Label391.TabIndex = 90
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label392.Location = New System.Drawing.Point(227, 104)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(28, 8)
        Me.Label392.TabIndex = 89
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label393.Location = New System.Drawing.Point(227, 80)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(28, 8)
        Me.Label393.TabIndex = 88
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label395.Location = New System.Drawing.Point(227, 164)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(28, 8)
        Me.Label395.TabIndex = 86
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.White
        Me.Label396.Location = New System.Drawing.Point(187, 159)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(43, 17)
        Me.Label396.TabIndex = 85
        Me.Label396.Text = "-15dB"
        '
        'Label397
        '
        Me.Label397.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label397.Location = New System.Drawing.Point(227, 140)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(28, 8)
        Me.Label397.TabIndex = 84
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.White
        Me.Label398.Location = New System.Drawing.Point(187, 135)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(43, 17)
        Me.Label398.TabIndex = 83
        Me.Label398.Text = "-12dB"
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label399.Location = New System.Drawing.Point(227, 116)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(28, 8)
        Me.Label399.TabIndex = 82
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label400.ForeColor = System.Drawing.Color.White
        Me.Label400.Location = New System.Drawing.Point(194, 111)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(36, 17)
        Me.Label400.TabIndex = 81
        Me.Label400.Text = "-9dB"
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label401.Location = New System.Drawing.Point(227, 92)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(28, 8)
        Me.Label401.TabIndex = 80
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.White
        Me.Label402.Location = New System.Drawing.Point(194, 87)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(36, 17)
        Me.Label402.TabIndex = 79
        Me.Label402.Text = "-6dB"
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label403.Location = New System.Drawing.Point(227, 68)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(28, 8)
        Me.Label403.TabIndex = 78
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.White
        Me.Label404.Location = New System.Drawing.Point(194, 64)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(36, 17)
        Me.Label404.TabIndex = 77
        Me.Label404.Text = "-3dB"
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label405.Location = New System.Drawing.Point(227, 43)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(28, 8)
        Me.Label405.TabIndex = 76
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.White
        Me.Label406.Location = New System.Drawing.Point(195, 38)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(35, 17)
        Me.Label406.TabIndex = 75
        Me.Label406.Text = "CLIP"
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label511.Location = New System.Drawing.Point(77, 152)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(28, 8)
        Me.Label511.TabIndex = 74
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label510.Location = New System.Drawing.Point(77, 128)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(28, 8)
        Me.Label510.TabIndex = 73
        '
        'Label509
        '
        Me.Label509.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label509.Location = New System.Drawing.Point(77, 104)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(28, 8)
        Me.Label509.TabIndex = 72
        '
        'Label508
        '
        Me.Label508.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label508.Location = New System.Drawing.Point(77, 80)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(28, 8)
        Me.Label508.TabIndex = 71
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label388.Location = New System.Drawing.Point(77, 164)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(28, 8)
        Me.Label388.TabIndex = 45
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.White
        Me.Label389.Location = New System.Drawing.Point(37, 159)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(43, 17)
        Me.Label389.TabIndex = 44
        Me.Label389.Text = "-15dB"
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label386.Location = New System.Drawing.Point(77, 140)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(28, 8)
        Me.Label386.TabIndex = 43
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.White
        Me.Label387.Location = New System.Drawing.Point(37, 135)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(43, 17)
        Me.Label387.TabIndex = 42
        Me.Label387.Text = "-12dB"
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label384.Location = New System.Drawing.Point(77, 116)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(28, 8)
        Me.Label384.TabIndex = 41
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.White
        Me.Label385.Location = New System.Drawing.Point(44, 111)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(36, 17)
        Me.Label385.TabIndex = 40
        Me.Label385.Text = "-9dB"
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label382.Location = New System.Drawing.Point(77, 92)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(28, 8)
        Me.Label382.TabIndex = 39
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.White
        Me.Label383.Location = New System.Drawing.Point(44, 87)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(36, 17)
        Me.Label383.TabIndex = 38
        Me.Label383.Text = "-6dB"
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label380.Location = New System.Drawing.Point(77, 68)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(28, 8)
        Me.Label380.TabIndex = 37
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.White
        Me.Label381.Location = New System.Drawing.Point(44, 64)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(36, 17)
        Me.Label381.TabIndex = 36
        Me.Label381.Text = "-3dB"
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label379.Location = New System.Drawing.Point(77, 43)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(28, 8)
        Me.Label379.TabIndex = 35
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.White
        Me.Label378.Location = New System.Drawing.Point(45, 38)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(35, 17)
        Me.Label378.TabIndex = 34
        Me.Label378.Text = "CLIP"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(196, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 14)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "Digital"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(46, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 14)
        Me.Label59.TabIndex = 28
        Me.Label59.Text = "Analog"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label566
        '
        Me.Label566.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label566.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label566.ForeColor = System.Drawing.Color.White
        Me.Label566.Location = New System.Drawing.Point(563, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(90, 14)
        Me.Label566.TabIndex = 28
        Me.Label566.Text = "Out LF"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.White
        Me.Label562.Location = New System.Drawing.Point(569, 38)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(35, 17)
        Me.Label562.TabIndex = 34
        Me.Label562.Text = "CLIP"
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.White
    End Sub

End Class
