Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        GroupBoxMatrix.Controls.Add(Button248)
        GroupBoxMatrix.Controls.Add(Button249)
        GroupBoxMatrix.Controls.Add(Button250)
        GroupBoxMatrix.Controls.Add(NumericUpDown244)
        GroupBoxMatrix.Controls.Add(Button251)
        GroupBoxMatrix.Controls.Add(Button252)
        GroupBoxMatrix.Controls.Add(Button253)
        GroupBoxMatrix.Controls.Add(Button254)
        GroupBoxMatrix.Controls.Add(NumericUpDown245)
        GroupBoxMatrix.Controls.Add(Button255)
        GroupBoxMatrix.Controls.Add(NumericUpDown246)
        GroupBoxMatrix.Controls.Add(NumericUpDown247)
        GroupBoxMatrix.Controls.Add(NumericUpDown248)
        GroupBoxMatrix.Controls.Add(NumericUpDown249)
        GroupBoxMatrix.Controls.Add(NumericUpDown250)
        GroupBoxMatrix.Controls.Add(NumericUpDown251)
        GroupBoxMatrix.Controls.Add(NumericUpDown252)
        GroupBoxMatrix.Controls.Add(NumericUpDown253)
        GroupBoxMatrix.Controls.Add(NumericUpDown254)
        GroupBoxMatrix.Controls.Add(NumericUpDown255)
        GroupBoxMatrix.Controls.Add(NumericUpDown256)
        GroupBoxMatrix.Controls.Add(NumericUpDown257)
        GroupBoxMatrix.Controls.Add(NumericUpDown258)
        GroupBoxMatrix.Controls.Add(NumericUpDown259)
        GroupBoxMatrix.Controls.Add(Button256)
        GroupBoxMatrix.Controls.Add(Button257)
        GroupBoxMatrix.Controls.Add(Button258)
        GroupBoxMatrix.Controls.Add(Button259)
        GroupBoxMatrix.Controls.Add(Button260)
        GroupBoxMatrix.Controls.Add(Button261)
        GroupBoxMatrix.Controls.Add(Button262)
        GroupBoxMatrix.Controls.Add(Button263)
        GroupBoxMatrix.Controls.Add(Button264)
        GroupBoxMatrix.Controls.Add(Button265)
        GroupBoxMatrix.Controls.Add(Button266)
        GroupBoxMatrix.Controls.Add(NumericUpDown260)
        GroupBoxMatrix.Controls.Add(Button267)
        GroupBoxMatrix.Controls.Add(Panel59)
        GroupBoxMatrix.Controls.Add(Panel60)
        GroupBoxMatrix.Controls.Add(Panel61)
        GroupBoxMatrix.Controls.Add(Panel62)
        GroupBoxMatrix.Controls.Add(Panel63)
        GroupBoxMatrix.Controls.Add(Panel64)
        GroupBoxMatrix.Controls.Add(Panel65)
        GroupBoxMatrix.Controls.Add(Panel66)
        GroupBoxMatrix.Controls.Add(Panel67)
        GroupBoxMatrix.Controls.Add(Panel68)
        GroupBoxMatrix.Controls.Add(Panel69)
        GroupBoxMatrix.Controls.Add(Panel70)
        GroupBoxMatrix.Controls.Add(Panel71)
        GroupBoxMatrix.Controls.Add(Panel72)
        GroupBoxMatrix.Controls.Add(Panel73)
        GroupBoxMatrix.Controls.Add(Panel74)
        GroupBoxMatrix.Controls.Add(Button140)
        GroupBoxMatrix.Controls.Add(Button141)
        GroupBoxMatrix.Controls.Add(Button142)
        GroupBoxMatrix.Controls.Add(NumericUpDown101)
        GroupBoxMatrix.Controls.Add(Button143)
        GroupBoxMatrix.Controls.Add(NumericUpDown102)
        GroupBoxMatrix.Controls.Add(NumericUpDown103)
        GroupBoxMatrix.Controls.Add(NumericUpDown136)
        GroupBoxMatrix.Controls.Add(NumericUpDown137)
        GroupBoxMatrix.Controls.Add(NumericUpDown138)
        GroupBoxMatrix.Controls.Add(NumericUpDown139)
        GroupBoxMatrix.Controls.Add(NumericUpDown140)
        GroupBoxMatrix.Controls.Add(NumericUpDown141)
        GroupBoxMatrix.Controls.Add(NumericUpDown142)
        GroupBoxMatrix.Controls.Add(NumericUpDown143)
        GroupBoxMatrix.Controls.Add(NumericUpDown144)
        GroupBoxMatrix.Controls.Add(NumericUpDown145)
        GroupBoxMatrix.Controls.Add(NumericUpDown146)
        GroupBoxMatrix.Controls.Add(NumericUpDown147)
        GroupBoxMatrix.Controls.Add(Button144)
        GroupBoxMatrix.Controls.Add(Button145)
        GroupBoxMatrix.Controls.Add(Button146)
        GroupBoxMatrix.Controls.Add(Button147)
        GroupBoxMatrix.Controls.Add(Button148)
        GroupBoxMatrix.Controls.Add(Button149)
        GroupBoxMatrix.Controls.Add(Button150)
        GroupBoxMatrix.Controls.Add(Button151)
        GroupBoxMatrix.Controls.Add(Button152)
        GroupBoxMatrix.Controls.Add(Button153)
        GroupBoxMatrix.Controls.Add(Button154)
        GroupBoxMatrix.Controls.Add(NumericUpDown148)
        GroupBoxMatrix.Controls.Add(Button155)
        GroupBoxMatrix.Controls.Add(Label74)
        GroupBoxMatrix.Controls.Add(Label75)
        GroupBoxMatrix.Controls.Add(Label76)
        GroupBoxMatrix.Controls.Add(Label77)
        GroupBoxMatrix.Controls.Add(Button156)
        GroupBoxMatrix.Controls.Add(Button157)
        GroupBoxMatrix.Controls.Add(Button158)
        GroupBoxMatrix.Controls.Add(NumericUpDown149)
        GroupBoxMatrix.Controls.Add(Button159)
        GroupBoxMatrix.Controls.Add(NumericUpDown150)
        GroupBoxMatrix.Controls.Add(NumericUpDown151)
        GroupBoxMatrix.Controls.Add(NumericUpDown152)
        GroupBoxMatrix.Controls.Add(NumericUpDown153)
        GroupBoxMatrix.Controls.Add(NumericUpDown154)
        GroupBoxMatrix.Controls.Add(NumericUpDown155)
        GroupBoxMatrix.Controls.Add(NumericUpDown156)
        GroupBoxMatrix.Controls.Add(NumericUpDown157)
        GroupBoxMatrix.Controls.Add(NumericUpDown158)
        GroupBoxMatrix.Controls.Add(NumericUpDown159)
        GroupBoxMatrix.Controls.Add(NumericUpDown160)
        GroupBoxMatrix.Controls.Add(NumericUpDown161)
        GroupBoxMatrix.Controls.Add(NumericUpDown162)
        GroupBoxMatrix.Controls.Add(NumericUpDown163)
        GroupBoxMatrix.Controls.Add(Button160)
        GroupBoxMatrix.Controls.Add(Button161)
        GroupBoxMatrix.Controls.Add(Button162)
        GroupBoxMatrix.Controls.Add(Button163)
        GroupBoxMatrix.Controls.Add(Button164)
        GroupBoxMatrix.Controls.Add(Button165)
        GroupBoxMatrix.Controls.Add(Button166)
        GroupBoxMatrix.Controls.Add(Button167)
        GroupBoxMatrix.Controls.Add(Button168)
        GroupBoxMatrix.Controls.Add(Button169)
        GroupBoxMatrix.Controls.Add(Button170)
        GroupBoxMatrix.Controls.Add(NumericUpDown164)
        GroupBoxMatrix.Controls.Add(Button171)
        GroupBoxMatrix.Controls.Add(Panel51)
        GroupBoxMatrix.Controls.Add(Panel52)
        GroupBoxMatrix.Controls.Add(Panel53)
        GroupBoxMatrix.Controls.Add(Panel54)
        GroupBoxMatrix.Controls.Add(Label63)
        GroupBoxMatrix.Controls.Add(Label64)
        GroupBoxMatrix.Controls.Add(Label65)
        GroupBoxMatrix.Controls.Add(Label66)
        GroupBoxMatrix.Controls.Add(Label67)
        GroupBoxMatrix.Controls.Add(Label69)
        GroupBoxMatrix.Controls.Add(Label70)
        GroupBoxMatrix.Controls.Add(Label71)
        GroupBoxMatrix.Controls.Add(Button108)
        GroupBoxMatrix.Controls.Add(Button109)
        GroupBoxMatrix.Controls.Add(Button110)
        GroupBoxMatrix.Controls.Add(NumericUpDown69)
        GroupBoxMatrix.Controls.Add(Button111)
        GroupBoxMatrix.Controls.Add(NumericUpDown70)
        GroupBoxMatrix.Controls.Add(NumericUpDown71)
        GroupBoxMatrix.Controls.Add(NumericUpDown72)
        GroupBoxMatrix.Controls.Add(NumericUpDown73)
        GroupBoxMatrix.Controls.Add(NumericUpDown74)
        GroupBoxMatrix.Controls.Add(NumericUpDown75)
        GroupBoxMatrix.Controls.Add(NumericUpDown76)
        GroupBoxMatrix.Controls.Add(NumericUpDown77)
        GroupBoxMatrix.Controls.Add(NumericUpDown78)
        GroupBoxMatrix.Controls.Add(NumericUpDown79)
        GroupBoxMatrix.Controls.Add(NumericUpDown80)
        GroupBoxMatrix.Controls.Add(NumericUpDown81)
        GroupBoxMatrix.Controls.Add(NumericUpDown82)
        GroupBoxMatrix.Controls.Add(NumericUpDown83)
        GroupBoxMatrix.Controls.Add(Button112)
        GroupBoxMatrix.Controls.Add(Button113)
        GroupBoxMatrix.Controls.Add(Button114)
        GroupBoxMatrix.Controls.Add(Button115)
        GroupBoxMatrix.Controls.Add(Button116)
        GroupBoxMatrix.Controls.Add(Button117)
        GroupBoxMatrix.Controls.Add(Button118)
        GroupBoxMatrix.Controls.Add(Button119)
        GroupBoxMatrix.Controls.Add(Button120)
        GroupBoxMatrix.Controls.Add(Button121)
        GroupBoxMatrix.Controls.Add(Button122)
        GroupBoxMatrix.Controls.Add(NumericUpDown84)
        GroupBoxMatrix.Controls.Add(Button123)
        GroupBoxMatrix.Controls.Add(Button124)
        GroupBoxMatrix.Controls.Add(Button125)
        GroupBoxMatrix.Controls.Add(Button126)
        GroupBoxMatrix.Controls.Add(NumericUpDown85)
        GroupBoxMatrix.Controls.Add(Button127)
        GroupBoxMatrix.Controls.Add(NumericUpDown86)
        GroupBoxMatrix.Controls.Add(NumericUpDown87)
        GroupBoxMatrix.Controls.Add(NumericUpDown88)
        GroupBoxMatrix.Controls.Add(NumericUpDown89)
        GroupBoxMatrix.Controls.Add(NumericUpDown90)
        GroupBoxMatrix.Controls.Add(NumericUpDown91)
        GroupBoxMatrix.Controls.Add(NumericUpDown92)
        GroupBoxMatrix.Controls.Add(NumericUpDown93)
        GroupBoxMatrix.Controls.Add(NumericUpDown94)
        GroupBoxMatrix.Controls.Add(NumericUpDown95)
        GroupBoxMatrix.Controls.Add(NumericUpDown96)
        GroupBoxMatrix.Controls.Add(NumericUpDown97)
        GroupBoxMatrix.Controls.Add(NumericUpDown98)
        GroupBoxMatrix.Controls.Add(NumericUpDown99)
        GroupBoxMatrix.Controls.Add(Button128)
        GroupBoxMatrix.Controls.Add(Button129)
        GroupBoxMatrix.Controls.Add(Button130)
        GroupBoxMatrix.Controls.Add(Button131)
        GroupBoxMatrix.Controls.Add(Button132)
        GroupBoxMatrix.Controls.Add(Button133)
        GroupBoxMatrix.Controls.Add(Button134)
        GroupBoxMatrix.Controls.Add(Button135)
        GroupBoxMatrix.Controls.Add(Button136)
        GroupBoxMatrix.Controls.Add(Button137)
        GroupBoxMatrix.Controls.Add(Button138)
        GroupBoxMatrix.Controls.Add(NumericUpDown100)
        GroupBoxMatrix.Controls.Add(Button139)
        GroupBoxMatrix.Controls.Add(Label1)
        GroupBoxMatrix.Controls.Add(Label4)
        GroupBoxMatrix.Controls.Add(Label6)
        GroupBoxMatrix.Controls.Add(Label8)
        GroupBoxMatrix.Controls.Add(Button90)
        GroupBoxMatrix.Controls.Add(Button91)
        GroupBoxMatrix.Controls.Add(Button92)
        GroupBoxMatrix.Controls.Add(NumericUpDown53)
        GroupBoxMatrix.Controls.Add(Button93)
        GroupBoxMatrix.Controls.Add(NumericUpDown54)
        GroupBoxMatrix.Controls.Add(NumericUpDown55)
        GroupBoxMatrix.Controls.Add(NumericUpDown56)
        GroupBoxMatrix.Controls.Add(NumericUpDown57)
        GroupBoxMatrix.Controls.Add(NumericUpDown58)
        GroupBoxMatrix.Controls.Add(NumericUpDown59)
        GroupBoxMatrix.Controls.Add(NumericUpDown60)
        GroupBoxMatrix.Controls.Add(NumericUpDown61)
        GroupBoxMatrix.Controls.Add(NumericUpDown62)
        GroupBoxMatrix.Controls.Add(NumericUpDown63)
        GroupBoxMatrix.Controls.Add(NumericUpDown64)
        GroupBoxMatrix.Controls.Add(NumericUpDown65)
        GroupBoxMatrix.Controls.Add(NumericUpDown66)
        GroupBoxMatrix.Controls.Add(NumericUpDown67)
        GroupBoxMatrix.Controls.Add(Button94)
        GroupBoxMatrix.Controls.Add(Button95)
        GroupBoxMatrix.Controls.Add(Button96)
        GroupBoxMatrix.Controls.Add(Button97)
        GroupBoxMatrix.Controls.Add(Button98)
        GroupBoxMatrix.Controls.Add(Button99)
        GroupBoxMatrix.Controls.Add(Button100)
        GroupBoxMatrix.Controls.Add(Button101)
        GroupBoxMatrix.Controls.Add(Button102)
        GroupBoxMatrix.Controls.Add(Button103)
        GroupBoxMatrix.Controls.Add(Button106)
        GroupBoxMatrix.Controls.Add(NumericUpDown68)
        GroupBoxMatrix.Controls.Add(Button107)
        GroupBoxMatrix.Controls.Add(Button1)
        GroupBoxMatrix.Controls.Add(ButtonCDbridge)
        GroupBoxMatrix.Controls.Add(Button6)
        GroupBoxMatrix.Controls.Add(ButtonABbridge)
        GroupBoxMatrix.Controls.Add(Button10)
        GroupBoxMatrix.Controls.Add(NumericUpDown31)
        GroupBoxMatrix.Controls.Add(Button14)
        GroupBoxMatrix.Controls.Add(NumericUpDown27)
        GroupBoxMatrix.Controls.Add(NumericUpDown20)
        GroupBoxMatrix.Controls.Add(NumericUpDown23)
        GroupBoxMatrix.Controls.Add(NumericUpDown25)
        GroupBoxMatrix.Controls.Add(NumericUpDown24)
        GroupBoxMatrix.Controls.Add(NumericUpDown29)
        GroupBoxMatrix.Controls.Add(NumericUpDown28)
        GroupBoxMatrix.Controls.Add(NumericUpDown33)
        GroupBoxMatrix.Controls.Add(NumericUpDown32)
        GroupBoxMatrix.Controls.Add(NumericUpDown26)
        GroupBoxMatrix.Controls.Add(NumericUpDown30)
        GroupBoxMatrix.Controls.Add(NumericUpDown34)
        GroupBoxMatrix.Controls.Add(NumericUpDown22)
        GroupBoxMatrix.Controls.Add(NumericUpDown19)
        GroupBoxMatrix.Controls.Add(Button80)
        GroupBoxMatrix.Controls.Add(Button79)
        GroupBoxMatrix.Controls.Add(Button78)
        GroupBoxMatrix.Controls.Add(Button77)
        GroupBoxMatrix.Controls.Add(Button76)
        GroupBoxMatrix.Controls.Add(Button75)
        GroupBoxMatrix.Controls.Add(Button12)
        GroupBoxMatrix.Controls.Add(Button13)
        GroupBoxMatrix.Controls.Add(Button15)
        GroupBoxMatrix.Controls.Add(Button8)
        GroupBoxMatrix.Controls.Add(Button9)
        GroupBoxMatrix.Controls.Add(Button11)
        GroupBoxMatrix.Controls.Add(Button4)
        GroupBoxMatrix.Controls.Add(Button5)
        GroupBoxMatrix.Controls.Add(Button7)
        GroupBoxMatrix.Controls.Add(Button3)
        GroupBoxMatrix.Controls.Add(Button2)
        GroupBoxMatrix.Controls.Add(NumericUpDown21)
        GroupBoxMatrix.Controls.Add(Button0)
        GroupBoxMatrix.Controls.Add(Label7)
        GroupBoxMatrix.Controls.Add(Label5)
        GroupBoxMatrix.Controls.Add(Label3)
        GroupBoxMatrix.Controls.Add(Label2)
        GroupBoxMatrix.Controls.Add(Panel3)
        GroupBoxMatrix.Controls.Add(Panel8)
        GroupBoxMatrix.Controls.Add(Panel40)
        GroupBoxMatrix.Controls.Add(Panel13)
        GroupBoxMatrix.Controls.Add(Panel12)
        GroupBoxMatrix.Controls.Add(Panel11)
        GroupBoxMatrix.Controls.Add(Panel10)
        GroupBoxMatrix.Controls.Add(Panel9)
        GroupBoxMatrix.Controls.Add(Panel50)
        GroupBoxMatrix.Controls.Add(Panel49)
        GroupBoxMatrix.Controls.Add(Panel47)
        GroupBoxMatrix.Controls.Add(Panel46)
        GroupBoxMatrix.Controls.Add(Panel45)
        GroupBoxMatrix.Controls.Add(Panel44)
        GroupBoxMatrix.Controls.Add(Panel43)
        GroupBoxMatrix.Controls.Add(Panel5)
        GroupBoxMatrix.Location = New System.Drawing.Point(2, 90)
        GroupBoxMatrix.Name = "GroupBoxMatrix"
        GroupBoxMatrix.Size = New System.Drawing.Size(1004, 552)
        GroupBoxMatrix.TabIndex = 18
        GroupBoxMatrix.TabStop = False
        '
        'Button172
        '
        Button172.BackColor = System.Drawing.SystemColors.Highlight
        Button172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button172.Cursor = System.Windows.Forms.Cursors.Hand
        Button172.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button172.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button172.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button172.ForeColor = System.Drawing.Color.White
        Button172.Location = New System.Drawing.Point(1011, 416)
        Button172.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button172.Name = "Button172"
        Button172.Size = New System.Drawing.Size(36, 23)
        Button172.TabIndex = 543
        Button172.Text = "关"
        Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Button173.BackColor = System.Drawing.SystemColors.Highlight
        Button173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button173.Cursor = System.Windows.Forms.Cursors.Hand
        Button173.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button173.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button173.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button173.ForeColor = System.Drawing.Color.White
        Button173.Location = New System.Drawing.Point(1011, 446)
        Button173.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button173.Name = "Button173"
        Button173.Size = New System.Drawing.Size(36, 23)
        Button173.TabIndex = 551
        Button173.Text = "关"
        Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Button174.BackColor = System.Drawing.SystemColors.Highlight
        Button174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button174.Cursor = System.Windows.Forms.Cursors.Hand
        Button174.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button174.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button174.ForeColor = System.Drawing.Color.White
        Button174.Location = New System.Drawing.Point(1011, 476)
        Button174.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button174.Name = "Button174"
        Button174.Size = New System.Drawing.Size(36, 23)
        Button174.TabIndex = 559
        Button174.Text = "关"
        Button174.UseVisualStyleBackColor = False
        '
        'NumericUpDown165
        '
        NumericUpDown165.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown165.DecimalPlaces = 1
        NumericUpDown165.ForeColor = System.Drawing.Color.White
        NumericUpDown165.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown165.Location = New System.Drawing.Point(1251, 507)
        NumericUpDown165.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown165.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown165.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown165.Name = "NumericUpDown165"
        NumericUpDown165.Size = New System.Drawing.Size(56, 21)
        NumericUpDown165.TabIndex = 570
        NumericUpDown165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button175
        '
        Button175.BackColor = System.Drawing.SystemColors.Highlight
        Button175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button175.Cursor = System.Windows.Forms.Cursors.Hand
        Button175.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button175.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button175.ForeColor = System.Drawing.Color.White
        Button175.Location = New System.Drawing.Point(1011, 506)
        Button175.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button175.Name = "Button175"
        Button175.Size = New System.Drawing.Size(36, 23)
        Button175.TabIndex = 567
        Button175.Text = "关"
        Button175.UseVisualStyleBackColor = False
        '
        'NumericUpDown166
        '
        NumericUpDown166.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown166.DecimalPlaces = 1
        NumericUpDown166.ForeColor = System.Drawing.Color.White
        NumericUpDown166.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown166.Location = New System.Drawing.Point(1251, 477)
        NumericUpDown166.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown166.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown166.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown166.Name = "NumericUpDown166"
        NumericUpDown166.Size = New System.Drawing.Size(56, 21)
        NumericUpDown166.TabIndex = 562
        NumericUpDown166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown167
        '
        NumericUpDown167.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown167.DecimalPlaces = 1
        NumericUpDown167.ForeColor = System.Drawing.Color.White
        NumericUpDown167.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown167.Location = New System.Drawing.Point(1049, 417)
        NumericUpDown167.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown167.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown167.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown167.Name = "NumericUpDown167"
        NumericUpDown167.Size = New System.Drawing.Size(56, 21)
        NumericUpDown167.TabIndex = 542
        NumericUpDown167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown168
        '
        NumericUpDown168.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown168.DecimalPlaces = 1
        NumericUpDown168.ForeColor = System.Drawing.Color.White
        NumericUpDown168.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown168.Location = New System.Drawing.Point(1251, 447)
        NumericUpDown168.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown168.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown168.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown168.Name = "NumericUpDown168"
        NumericUpDown168.Size = New System.Drawing.Size(56, 21)
        NumericUpDown168.TabIndex = 554
        NumericUpDown168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown169
        '
        NumericUpDown169.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown169.DecimalPlaces = 1
        NumericUpDown169.ForeColor = System.Drawing.Color.White
        NumericUpDown169.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown169.Location = New System.Drawing.Point(1049, 447)
        NumericUpDown169.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown169.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown169.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown169.Name = "NumericUpDown169"
        NumericUpDown169.Size = New System.Drawing.Size(56, 21)
        NumericUpDown169.TabIndex = 550
        NumericUpDown169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown170
        '
        NumericUpDown170.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown170.DecimalPlaces = 1
        NumericUpDown170.ForeColor = System.Drawing.Color.White
        NumericUpDown170.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown170.Location = New System.Drawing.Point(1150, 447)
        NumericUpDown170.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown170.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown170.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown170.Name = "NumericUpDown170"
        NumericUpDown170.Size = New System.Drawing.Size(56, 21)
        NumericUpDown170.TabIndex = 552
        NumericUpDown170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown171
        '
        NumericUpDown171.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown171.DecimalPlaces = 1
        NumericUpDown171.ForeColor = System.Drawing.Color.White
        NumericUpDown171.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown171.Location = New System.Drawing.Point(1049, 477)
        NumericUpDown171.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown171.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown171.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown171.Name = "NumericUpDown171"
        NumericUpDown171.Size = New System.Drawing.Size(56, 21)
        NumericUpDown171.TabIndex = 558
        NumericUpDown171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown172
        '
        NumericUpDown172.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown172.DecimalPlaces = 1
        NumericUpDown172.ForeColor = System.Drawing.Color.White
        NumericUpDown172.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown172.Location = New System.Drawing.Point(1150, 477)
        NumericUpDown172.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown172.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown172.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown172.Name = "NumericUpDown172"
        NumericUpDown172.Size = New System.Drawing.Size(56, 21)
        NumericUpDown172.TabIndex = 560
        NumericUpDown172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown173
        '
        NumericUpDown173.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown173.DecimalPlaces = 1
        NumericUpDown173.ForeColor = System.Drawing.Color.White
        NumericUpDown173.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown173.Location = New System.Drawing.Point(1049, 507)
        NumericUpDown173.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown173.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown173.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown173.Name = "NumericUpDown173"
        NumericUpDown173.Size = New System.Drawing.Size(56, 21)
        NumericUpDown173.TabIndex = 566
        NumericUpDown173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown174
        '
        NumericUpDown174.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown174.DecimalPlaces = 1
        NumericUpDown174.ForeColor = System.Drawing.Color.White
        NumericUpDown174.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown174.Location = New System.Drawing.Point(1150, 507)
        NumericUpDown174.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown174.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown174.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown174.Name = "NumericUpDown174"
        NumericUpDown174.Size = New System.Drawing.Size(56, 21)
        NumericUpDown174.TabIndex = 568
        NumericUpDown174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown175
        '
        NumericUpDown175.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown175.DecimalPlaces = 1
        NumericUpDown175.ForeColor = System.Drawing.Color.White
        NumericUpDown175.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown175.Location = New System.Drawing.Point(948, 447)
        NumericUpDown175.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown175.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown175.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown175.Name = "NumericUpDown175"
        NumericUpDown175.Size = New System.Drawing.Size(56, 21)
        NumericUpDown175.TabIndex = 548
        NumericUpDown175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown176
        '
        NumericUpDown176.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown176.DecimalPlaces = 1
        NumericUpDown176.ForeColor = System.Drawing.Color.White
        NumericUpDown176.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown176.Location = New System.Drawing.Point(948, 477)
        NumericUpDown176.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown176.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown176.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown176.Name = "NumericUpDown176"
        NumericUpDown176.Size = New System.Drawing.Size(56, 21)
        NumericUpDown176.TabIndex = 556
        NumericUpDown176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown177
        '
        NumericUpDown177.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown177.DecimalPlaces = 1
        NumericUpDown177.ForeColor = System.Drawing.Color.White
        NumericUpDown177.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown177.Location = New System.Drawing.Point(948, 507)
        NumericUpDown177.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown177.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown177.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown177.Name = "NumericUpDown177"
        NumericUpDown177.Size = New System.Drawing.Size(56, 21)
        NumericUpDown177.TabIndex = 564
        NumericUpDown177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown178
        '
        NumericUpDown178.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown178.DecimalPlaces = 1
        NumericUpDown178.ForeColor = System.Drawing.Color.White
        NumericUpDown178.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown178.Location = New System.Drawing.Point(1251, 417)
        NumericUpDown178.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown178.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown178.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown178.Name = "NumericUpDown178"
        NumericUpDown178.Size = New System.Drawing.Size(56, 21)
        NumericUpDown178.TabIndex = 546
        NumericUpDown178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown179
        '
        NumericUpDown179.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown179.DecimalPlaces = 1
        NumericUpDown179.ForeColor = System.Drawing.Color.White
        NumericUpDown179.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown179.Location = New System.Drawing.Point(948, 417)
        NumericUpDown179.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown179.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown179.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        NumericUpDown179.Name = "NumericUpDown179"
        NumericUpDown179.Size = New System.Drawing.Size(56, 21)
        NumericUpDown179.TabIndex = 540
        NumericUpDown179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button176
        '
        Button176.BackColor = System.Drawing.SystemColors.Highlight
        Button176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button176.Cursor = System.Windows.Forms.Cursors.Hand
        Button176.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button176.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button176.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button176.ForeColor = System.Drawing.Color.White
        Button176.Location = New System.Drawing.Point(1213, 506)
        Button176.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button176.Name = "Button176"
        Button176.Size = New System.Drawing.Size(36, 23)
        Button176.TabIndex = 571
        Button176.Text = "关"
        Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Button177.BackColor = System.Drawing.SystemColors.Highlight
        Button177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button177.Cursor = System.Windows.Forms.Cursors.Hand
        Button177.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button177.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button177.ForeColor = System.Drawing.Color.White
        Button177.Location = New System.Drawing.Point(1112, 506)
        Button177.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button177.Name = "Button177"
        Button177.Size = New System.Drawing.Size(36, 23)
        Button177.TabIndex = 569
        Button177.Text = "关"
        Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Button178.BackColor = System.Drawing.SystemColors.Highlight
        Button178.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button178.Cursor = System.Windows.Forms.Cursors.Hand
        Button178.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button178.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button178.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button178.ForeColor = System.Drawing.Color.White
        Button178.Location = New System.Drawing.Point(910, 506)
        Button178.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button178.Name = "Button178"
        Button178.Size = New System.Drawing.Size(36, 23)
        Button178.TabIndex = 565
        Button178.Text = "关"
        Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Button179.BackColor = System.Drawing.SystemColors.Highlight
        Button179.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button179.Cursor = System.Windows.Forms.Cursors.Hand
        Button179.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button179.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button179.ForeColor = System.Drawing.Color.White
        Button179.Location = New System.Drawing.Point(1213, 476)
        Button179.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button179.Name = "Button179"
        Button179.Size = New System.Drawing.Size(36, 23)
        Button179.TabIndex = 563
        Button179.Text = "关"
        Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Button180.BackColor = System.Drawing.SystemColors.Highlight
        Button180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button180.Cursor = System.Windows.Forms.Cursors.Hand
        Button180.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button180.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button180.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button180.ForeColor = System.Drawing.Color.White
        Button180.Location = New System.Drawing.Point(1112, 476)
        Button180.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button180.Name = "Button180"
        Button180.Size = New System.Drawing.Size(36, 23)
        Button180.TabIndex = 561
        Button180.Text = "关"
        Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Button181.BackColor = System.Drawing.SystemColors.Highlight
        Button181.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button181.Cursor = System.Windows.Forms.Cursors.Hand
        Button181.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button181.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button181.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button181.ForeColor = System.Drawing.Color.White
        Button181.Location = New System.Drawing.Point(910, 476)
        Button181.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button181.Name = "Button181"
        Button181.Size = New System.Drawing.Size(36, 23)
        Button181.TabIndex = 557
        Button181.Text = "关"
        Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Button182.BackColor = System.Drawing.SystemColors.Highlight
        Button182.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button182.Cursor = System.Windows.Forms.Cursors.Hand
        Button182.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button182.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button182.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button182.ForeColor = System.Drawing.Color.White
        Button182.Location = New System.Drawing.Point(1213, 446)
        Button182.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button182.Name = "Button182"
        Button182.Size = New System.Drawing.Size(36, 23)
        Button182.TabIndex = 555
        Button182.Text = "关"
        Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Button183.BackColor = System.Drawing.SystemColors.Highlight
        Button183.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button183.Cursor = System.Windows.Forms.Cursors.Hand
        Button183.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button183.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button183.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button183.ForeColor = System.Drawing.Color.White
        Button183.Location = New System.Drawing.Point(1112, 446)
        Button183.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button183.Name = "Button183"
        Button183.Size = New System.Drawing.Size(36, 23)
        Button183.TabIndex = 553
        Button183.Text = "关"
        Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Button184.BackColor = System.Drawing.SystemColors.Highlight
        Button184.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button184.Cursor = System.Windows.Forms.Cursors.Hand
        Button184.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button184.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button184.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button184.ForeColor = System.Drawing.Color.White
        Button184.Location = New System.Drawing.Point(910, 446)
        Button184.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button184.Name = "Button184"
        Button184.Size = New System.Drawing.Size(36, 23)
        Button184.TabIndex = 549
        Button184.Text = "关"
        Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Button185.BackColor = System.Drawing.SystemColors.Highlight
        Button185.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button185.Cursor = System.Windows.Forms.Cursors.Hand
        Button185.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button185.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button185.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button185.ForeColor = System.Drawing.Color.White
        Button185.Location = New System.Drawing.Point(1213, 416)
        Button185.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button185.Name = "Button185"
        Button185.Size = New System.Drawing.Size(36, 23)
        Button185.TabIndex = 547
        Button185.Text = "关"
        Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Button186.BackColor = System.Drawing.SystemColors.Highlight
        Button186.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button186.Cursor = System.Windows.Forms.Cursors.Hand
        Button186.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button186.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button186.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button186.ForeColor = System.Drawing.Color.White
        Button186.Location = New System.Drawing.Point(1112, 416)
        Button186.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button186.Name = "Button186"
        Button186.Size = New System.Drawing.Size(36, 23)
        Button186.TabIndex = 545
        Button186.Text = "关"
        Button186.UseVisualStyleBackColor = False
        '
        'NumericUpDown180
        '
        NumericUpDown180.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown180.DecimalPlaces = 1
        NumericUpDown180.ForeColor = System.Drawing.Color.White
        NumericUpDown180.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown180.Location = New System.Drawing.Point(1150, 417)
        NumericUpDown180.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown180.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown180.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown180.Name = "NumericUpDown180"
        NumericUpDown180.Size = New System.Drawing.Size(56, 21)
        NumericUpDown180.TabIndex = 544
        NumericUpDown180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button187
        '
        Button187.BackColor = System.Drawing.SystemColors.Highlight
        Button187.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button187.Cursor = System.Windows.Forms.Cursors.Hand
        Button187.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button187.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button187.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button187.ForeColor = System.Drawing.Color.White
        Button187.Location = New System.Drawing.Point(910, 415)
        Button187.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button187.Name = "Button187"
        Button187.Size = New System.Drawing.Size(36, 23)
        Button187.TabIndex = 541
        Button187.Text = "OFF"
        Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Button188.BackColor = System.Drawing.SystemColors.Highlight
        Button188.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button188.Cursor = System.Windows.Forms.Cursors.Hand
        Button188.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button188.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button188.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button188.ForeColor = System.Drawing.Color.White
        Button188.Location = New System.Drawing.Point(1011, 295)
        Button188.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button188.Name = "Button188"
        Button188.Size = New System.Drawing.Size(36, 23)
        Button188.TabIndex = 511
        Button188.Text = "关"
        Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Button189.BackColor = System.Drawing.SystemColors.Highlight
        Button189.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button189.Cursor = System.Windows.Forms.Cursors.Hand
        Button189.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button189.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button189.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button189.ForeColor = System.Drawing.Color.White
        Button189.Location = New System.Drawing.Point(1011, 326)
        Button189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button189.Name = "Button189"
        Button189.Size = New System.Drawing.Size(36, 23)
        Button189.TabIndex = 519
        Button189.Text = "关"
        Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Button190.BackColor = System.Drawing.SystemColors.Highlight
        Button190.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button190.Cursor = System.Windows.Forms.Cursors.Hand
        Button190.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button190.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button190.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button190.ForeColor = System.Drawing.Color.White
        Button190.Location = New System.Drawing.Point(1011, 356)
        Button190.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button190.Name = "Button190"
        Button190.Size = New System.Drawing.Size(36, 23)
        Button190.TabIndex = 527
        Button190.Text = "关"
        Button190.UseVisualStyleBackColor = False
        '
        'NumericUpDown181
        '
        NumericUpDown181.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown181.DecimalPlaces = 1
        NumericUpDown181.ForeColor = System.Drawing.Color.White
        NumericUpDown181.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown181.Location = New System.Drawing.Point(1251, 387)
        NumericUpDown181.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown181.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown181.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown181.Name = "NumericUpDown181"
        NumericUpDown181.Size = New System.Drawing.Size(56, 21)
        NumericUpDown181.TabIndex = 538
        NumericUpDown181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button191
        '
        Button191.BackColor = System.Drawing.SystemColors.Highlight
        Button191.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button191.Cursor = System.Windows.Forms.Cursors.Hand
        Button191.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button191.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button191.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button191.ForeColor = System.Drawing.Color.White
        Button191.Location = New System.Drawing.Point(1011, 386)
        Button191.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Button191.Name = "Button191"
        Button191.Size = New System.Drawing.Size(36, 23)
        Button191.TabIndex = 535
        Button191.Text = "关"
        Button191.UseVisualStyleBackColor = False
        '
        'NumericUpDown182
        '
        NumericUpDown182.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown182.DecimalPlaces = 1
        NumericUpDown182.ForeColor = System.Drawing.Color.White
        NumericUpDown182.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown182.Location = New System.Drawing.Point(1251, 357)
        NumericUpDown182.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown182.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown182.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown182.Name = "NumericUpDown182"
        NumericUpDown182.Size = New System.Drawing.Size(56, 21)
        NumericUpDown182.TabIndex = 530
        NumericUpDown182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown183
        '
        NumericUpDown183.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown183.DecimalPlaces = 1
        NumericUpDown183.ForeColor = System.Drawing.Color.White
        NumericUpDown183.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown183.Location = New System.Drawing.Point(1049, 297)
        NumericUpDown183.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown183.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown183.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown183.Name = "NumericUpDown183"
        NumericUpDown183.Size = New System.Drawing.Size(56, 21)
        NumericUpDown183.TabIndex = 510
        NumericUpDown183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown184
        '
        NumericUpDown184.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown184.DecimalPlaces = 1
        NumericUpDown184.ForeColor = System.Drawing.Color.White
        NumericUpDown184.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown184.Location = New System.Drawing.Point(1251, 327)
        NumericUpDown184.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown184.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown184.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown184.Name = "NumericUpDown184"
        NumericUpDown184.Size = New System.Drawing.Size(56, 21)
        NumericUpDown184.TabIndex = 522
        NumericUpDown184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown185
        '
        NumericUpDown185.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown185.DecimalPlaces = 1
        NumericUpDown185.ForeColor = System.Drawing.Color.White
        NumericUpDown185.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown185.Location = New System.Drawing.Point(1049, 327)
        NumericUpDown185.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown185.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown185.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown185.Name = "NumericUpDown185"
        NumericUpDown185.Size = New System.Drawing.Size(56, 21)
        NumericUpDown185.TabIndex = 518
        NumericUpDown185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown186
        '
        NumericUpDown186.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown186.DecimalPlaces = 1
        NumericUpDown186.ForeColor = System.Drawing.Color.White
        NumericUpDown186.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown186.Location = New System.Drawing.Point(1150, 327)
        NumericUpDown186.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown186.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown186.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown186.Name = "NumericUpDown186"
        NumericUpDown186.Size = New System.Drawing.Size(56, 21)
        NumericUpDown186.TabIndex = 520
        NumericUpDown186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown187
        '
        NumericUpDown187.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown187.DecimalPlaces = 1
        NumericUpDown187.ForeColor = System.Drawing.Color.White
        NumericUpDown187.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown187.Location = New System.Drawing.Point(1049, 357)
        NumericUpDown187.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown187.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown187.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown187.Name = "NumericUpDown187"
        NumericUpDown187.Size = New System.Drawing.Size(56, 21)
        NumericUpDown187.TabIndex = 526
        NumericUpDown187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown188
        '
        NumericUpDown188.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown188.DecimalPlaces = 1
        NumericUpDown188.ForeColor = System.Drawing.Color.White
        NumericUpDown188.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown188.Location = New System.Drawing.Point(1150, 357)
        NumericUpDown188.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        NumericUpDown188.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        NumericUpDown188.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        NumericUpDown188.Name = "NumericUpDown188"
        NumericUpDown188.Size = New System.Drawing.Size(56, 21)
        NumericUpDown188.TabIndex = 528
        NumericUpDown188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown189
        '
        NumericUpDown189.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        NumericUpDown189.DecimalPlaces = 1
        NumericUpDown189.ForeColor = System.Drawing.Color.White
        NumericUpDown189.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    End Sub

End Class
