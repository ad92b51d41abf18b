Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.GroupBoxDelay.Controls.Add(Me.Label46)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown40)
        Me.GroupBoxDelay.Controls.Add(Me.Panel32)
        Me.GroupBoxDelay.Controls.Add(Me.Label48)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown41)
        Me.GroupBoxDelay.Controls.Add(Me.Panel35)
        Me.GroupBoxDelay.Controls.Add(Me.Label50)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown42)
        Me.GroupBoxDelay.Controls.Add(Me.Panel29)
        Me.GroupBoxDelay.Controls.Add(Me.Label42)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown38)
        Me.GroupBoxDelay.Controls.Add(Me.Panel28)
        Me.GroupBoxDelay.Controls.Add(Me.Label40)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown37)
        Me.GroupBoxDelay.Controls.Add(Me.Panel26)
        Me.GroupBoxDelay.Controls.Add(Me.Label38)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown36)
        Me.GroupBoxDelay.Controls.Add(Me.Panel24)
        Me.GroupBoxDelay.Controls.Add(Me.GroupBox55)
        Me.GroupBoxDelay.Controls.Add(Me.Label35)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown35)
        Me.GroupBoxDelay.Controls.Add(Me.DelayInToOut)
        Me.GroupBoxDelay.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxDelay.Name = "GroupBoxDelay"
        Me.GroupBoxDelay.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxDelay.TabIndex = 39
        Me.GroupBoxDelay.TabStop = False
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel78.Controls.Add(Me.Label607)
        Me.Panel78.Location = New System.Drawing.Point(904, 370)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(95, 20)
        Me.Panel78.TabIndex = 202
        Me.Panel78.Visible = False
        '
        'Label607
        '
        Me.Label607.BackColor = System.Drawing.Color.Transparent
        Me.Label607.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label607.ForeColor = System.Drawing.Color.White
        Me.Label607.Location = New System.Drawing.Point(1, 0)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(95, 20)
        Me.Label607.TabIndex = 28
        Me.Label607.Text = "Output CH12"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.BackColor = System.Drawing.Color.Transparent
        Me.Label608.ForeColor = System.Drawing.Color.White
        Me.Label608.Location = New System.Drawing.Point(1073, 375)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(41, 12)
        Me.Label608.TabIndex = 201
        Me.Label608.Text = "(毫秒)"
        Me.Label608.Visible = False
        '
        'NumericUpDown310
        '
        Me.NumericUpDown310.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown310.DecimalPlaces = 2
        Me.NumericUpDown310.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown310.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown310.Location = New System.Drawing.Point(1007, 370)
        Me.NumericUpDown310.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown310.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown310.Name = "NumericUpDown310"
        Me.NumericUpDown310.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown310.TabIndex = 200
        Me.NumericUpDown310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown310.Visible = False
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel79.Controls.Add(Me.Label609)
        Me.Panel79.Location = New System.Drawing.Point(904, 280)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(95, 20)
        Me.Panel79.TabIndex = 199
        Me.Panel79.Visible = False
        '
        'Label609
        '
        Me.Label609.BackColor = System.Drawing.Color.Transparent
        Me.Label609.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label609.ForeColor = System.Drawing.Color.White
        Me.Label609.Location = New System.Drawing.Point(1, 0)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(95, 20)
        Me.Label609.TabIndex = 28
        Me.Label609.Text = "Output CH11"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label610
        '
        Me.Label610.AutoSize = True
        Me.Label610.BackColor = System.Drawing.Color.Transparent
        Me.Label610.ForeColor = System.Drawing.Color.White
        Me.Label610.Location = New System.Drawing.Point(1073, 285)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(41, 12)
        Me.Label610.TabIndex = 198
        Me.Label610.Text = "(毫秒)"
        Me.Label610.Visible = False
        '
        'NumericUpDown311
        '
        Me.NumericUpDown311.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown311.DecimalPlaces = 2
        Me.NumericUpDown311.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown311.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown311.Location = New System.Drawing.Point(1007, 280)
        Me.NumericUpDown311.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown311.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown311.Name = "NumericUpDown311"
        Me.NumericUpDown311.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown311.TabIndex = 197
        Me.NumericUpDown311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown311.Visible = False
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Transparent
        Me.Panel80.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel80.Controls.Add(Me.Label611)
        Me.Panel80.Location = New System.Drawing.Point(904, 190)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(95, 20)
        Me.Panel80.TabIndex = 196
        Me.Panel80.Visible = False
        '
        'Label611
        '
        Me.Label611.BackColor = System.Drawing.Color.Transparent
        Me.Label611.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label611.ForeColor = System.Drawing.Color.White
        Me.Label611.Location = New System.Drawing.Point(1, 0)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(95, 20)
        Me.Label611.TabIndex = 28
        Me.Label611.Text = "Output CH10"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.BackColor = System.Drawing.Color.Transparent
        Me.Label612.ForeColor = System.Drawing.Color.White
        Me.Label612.Location = New System.Drawing.Point(1073, 195)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(41, 12)
        Me.Label612.TabIndex = 195
        Me.Label612.Text = "(毫秒)"
        Me.Label612.Visible = False
        '
        'NumericUpDown312
        '
        Me.NumericUpDown312.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown312.DecimalPlaces = 2
        Me.NumericUpDown312.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown312.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown312.Location = New System.Drawing.Point(1007, 190)
        Me.NumericUpDown312.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown312.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown312.Name = "NumericUpDown312"
        Me.NumericUpDown312.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown312.TabIndex = 194
        Me.NumericUpDown312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown312.Visible = False
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel81.Controls.Add(Me.Label613)
        Me.Panel81.Location = New System.Drawing.Point(904, 100)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(95, 20)
        Me.Panel81.TabIndex = 193
        Me.Panel81.Visible = False
        '
        'Label613
        '
        Me.Label613.BackColor = System.Drawing.Color.Transparent
        Me.Label613.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label613.ForeColor = System.Drawing.Color.White
        Me.Label613.Location = New System.Drawing.Point(1, 0)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(95, 20)
        Me.Label613.TabIndex = 28
        Me.Label613.Text = "Output CH9"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.BackColor = System.Drawing.Color.Transparent
        Me.Label614.ForeColor = System.Drawing.Color.White
        Me.Label614.Location = New System.Drawing.Point(1073, 105)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(41, 12)
        Me.Label614.TabIndex = 192
        Me.Label614.Text = "(毫秒)"
        Me.Label614.Visible = False
        '
        'NumericUpDown313
        '
        Me.NumericUpDown313.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown313.DecimalPlaces = 2
        Me.NumericUpDown313.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown313.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown313.Location = New System.Drawing.Point(1007, 100)
        Me.NumericUpDown313.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown313.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown313.Name = "NumericUpDown313"
        Me.NumericUpDown313.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown313.TabIndex = 191
        Me.NumericUpDown313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown313.Visible = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel30.Controls.Add(Me.Label43)
        Me.Panel30.Location = New System.Drawing.Point(535, 418)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(95, 20)
        Me.Panel30.TabIndex = 189
        Me.Panel30.Visible = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(1, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 20)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "Output CH8"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(704, 423)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 188
        Me.Label44.Text = "(毫秒)"
        Me.Label44.Visible = False
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown39.Location = New System.Drawing.Point(638, 418)
        Me.NumericUpDown39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown39.TabIndex = 187
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown39.Visible = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel31.Controls.Add(Me.Label45)
        Me.Panel31.Location = New System.Drawing.Point(535, 328)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(95, 20)
        Me.Panel31.TabIndex = 186
        Me.Panel31.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(1, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 20)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "Output CH7"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(704, 333)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 12)
        Me.Label46.TabIndex = 185
        Me.Label46.Text = "(毫秒)"
        Me.Label46.Visible = False
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown40.DecimalPlaces = 2
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown40.Location = New System.Drawing.Point(638, 328)
        Me.NumericUpDown40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown40.TabIndex = 184
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown40.Visible = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel32.Controls.Add(Me.Label47)
        Me.Panel32.Location = New System.Drawing.Point(535, 238)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(95, 20)
        Me.Panel32.TabIndex = 183
        Me.Panel32.Visible = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(1, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(95, 20)
        Me.Label47.TabIndex = 28
        Me.Label47.Text = "Output CH6"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(704, 243)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 12)
        Me.Label48.TabIndex = 182
        Me.Label48.Text = "(毫秒)"
        Me.Label48.Visible = False
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown41.Location = New System.Drawing.Point(638, 238)
        Me.NumericUpDown41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown41.TabIndex = 181
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown41.Visible = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel35.Controls.Add(Me.Label49)
        Me.Panel35.Location = New System.Drawing.Point(535, 190)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(95, 20)
        Me.Panel35.TabIndex = 180
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(1, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(95, 20)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "Out LF"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(704, 195)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 12)
        Me.Label50.TabIndex = 179
        Me.Label50.Text = "(毫秒)"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown42.DecimalPlaces = 2
        Me.NumericUpDown42.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown42.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown42.Location = New System.Drawing.Point(638, 190)
        Me.NumericUpDown42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown42.TabIndex = 178
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel29.Controls.Add(Me.Label41)
        Me.Panel29.Location = New System.Drawing.Point(535, 100)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(95, 20)
        Me.Panel29.TabIndex = 177
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(1, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(95, 20)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "Out HF"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(704, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 176
        Me.Label42.Text = "(毫秒)"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown38.Location = New System.Drawing.Point(638, 100)
        Me.NumericUpDown38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown38.TabIndex = 175
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel28.Controls.Add(Me.Label39)
        Me.Panel28.Location = New System.Drawing.Point(170, 280)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(95, 20)
        Me.Panel28.TabIndex = 174
        Me.Panel28.Visible = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(1, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 20)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "Output CH3"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(339, 285)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 173
        Me.Label40.Text = "(毫秒)"
        Me.Label40.Visible = False
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown37.Location = New System.Drawing.Point(273, 280)
        Me.NumericUpDown37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown37.TabIndex = 172
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown37.Visible = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel26.Controls.Add(Me.Label37)
        Me.Panel26.Location = New System.Drawing.Point(170, 190)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(95, 20)
        Me.Panel26.TabIndex = 171
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(1, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(95, 20)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Digital"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(339, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 12)
        Me.Label38.TabIndex = 170
        Me.Label38.Text = "(毫秒)"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown36.Location = New System.Drawing.Point(273, 190)
        Me.NumericUpDown36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown36.TabIndex = 169
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Controls.Add(Me.Label36)
        Me.Panel24.Location = New System.Drawing.Point(170, 100)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(95, 20)
        Me.Panel24.TabIndex = 168
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(1, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 20)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Analog"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Panel7)
        Me.GroupBox55.Controls.Add(Me.sysDelayUnit)
        Me.GroupBox55.Location = New System.Drawing.Point(835, 30)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox55.TabIndex = 167
        Me.GroupBox55.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Label564)
        Me.Panel7.Location = New System.Drawing.Point(6, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(95, 20)
        Me.Panel7.TabIndex = 150
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.White
        Me.Label564.Location = New System.Drawing.Point(1, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(95, 20)
        Me.Label564.TabIndex = 28
        Me.Label564.Text = "延时单位"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sysDelayUnit
        '
        Me.sysDelayUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sysDelayUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sysDelayUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysDelayUnit.ForeColor = System.Drawing.Color.White
        Me.sysDelayUnit.FormattingEnabled = True
        Me.sysDelayUnit.Items.AddRange(New Object() {"时间(毫秒)", "距离(米)", "距离(英尺)"})
        Me.sysDelayUnit.Location = New System.Drawing.Point(7, 32)
        Me.sysDelayUnit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysDelayUnit.Name = "sysDelayUnit"
        Me.sysDelayUnit.Size = New System.Drawing.Size(93, 20)
        Me.sysDelayUnit.TabIndex = 63
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(339, 105)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 102
        Me.Label35.Text = "(毫秒)"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown35.Location = New System.Drawing.Point(273, 100)
        Me.NumericUpDown35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown35.TabIndex = 101
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DelayInToOut
        '
        Me.DelayInToOut.BackColor = System.Drawing.Color.Transparent
        Me.DelayInToOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelayInToOut.Location = New System.Drawing.Point(381, 100)
        Me.DelayInToOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInToOut.Name = "DelayInToOut"
        Me.DelayInToOut.Size = New System.Drawing.Size(150, 290)
        Me.DelayInToOut.TabIndex = 190
        Me.DelayInToOut.Visible = False
        '
        'GroupBoxPanel
        '
        Me.GroupBoxPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxPanel.Controls.Add(Me.GroupBox48)
        Me.GroupBoxPanel.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxPanel.Name = "GroupBoxPanel"
        Me.GroupBoxPanel.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxPanel.TabIndex = 40
        Me.GroupBoxPanel.TabStop = False
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Label701)
        Me.GroupBox48.Controls.Add(Me.Label700)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown332)
        Me.GroupBox48.Controls.Add(Me.Label699)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown330)
        Me.GroupBox48.Controls.Add(Me.Label698)
        Me.GroupBox48.ForeColor = System.Drawing.Color.White
        Me.GroupBox48.Location = New System.Drawing.Point(246, 121)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(169, 104)
        Me.GroupBox48.TabIndex = 4
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "高音/低音音量"
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.ForeColor = System.Drawing.Color.White
        Me.Label701.Location = New System.Drawing.Point(131, 68)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(17, 12)
        Me.Label701.TabIndex = 5
        Me.Label701.Text = "dB"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.ForeColor = System.Drawing.Color.White
        Me.Label700.Location = New System.Drawing.Point(131, 29)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(17, 12)
        Me.Label700.TabIndex = 4
        Me.Label700.Text = "dB"
        '
        'NumericUpDown332
        '
        Me.NumericUpDown332.DecimalPlaces = 1
        Me.NumericUpDown332.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown332.Location = New System.Drawing.Point(67, 63)
        Me.NumericUpDown332.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NumericUpDown332.Minimum = New Decimal(New Integer() {138, 0, 0, -2147483648})
        Me.NumericUpDown332.Name = "NumericUpDown332"
        Me.NumericUpDown332.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDown332.TabIndex = 2
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.ForeColor = System.Drawing.Color.White
        Me.Label699.Location = New System.Drawing.Point(36, 68)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(17, 12)
        Me.Label699.TabIndex = 3
        Me.Label699.Text = "LF"
        '
        'NumericUpDown330
        '
        Me.NumericUpDown330.DecimalPlaces = 1
        Me.NumericUpDown330.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown330.Location = New System.Drawing.Point(67, 24)
        Me.NumericUpDown330.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NumericUpDown330.Minimum = New Decimal(New Integer() {138, 0, 0, -2147483648})
        Me.NumericUpDown330.Name = "NumericUpDown330"
        Me.NumericUpDown330.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDown330.TabIndex = 0
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.ForeColor = System.Drawing.Color.White
        Me.Label698.Location = New System.Drawing.Point(36, 29)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(17, 12)
        Me.Label698.TabIndex = 1
        Me.Label698.Text = "HF"
        '
        'BtVumeter
        '
        Me.BtVumeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtVumeter.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtVumeter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtVumeter.ForeColor = System.Drawing.Color.White
        Me.BtVumeter.Location = New System.Drawing.Point(258, 69)
        Me.BtVumeter.Name = "BtVumeter"
        Me.BtVumeter.Size = New System.Drawing.Size(65, 23)
        Me.BtVumeter.TabIndex = 41
        Me.BtVumeter.Text = "电平监控"
        Me.BtVumeter.UseVisualStyleBackColor = True
        '
        'GroupBoxVumeter
        '
        Me.GroupBoxVumeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxVumeter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxVumeter.Controls.Add(Me.TabPageVmeterGroupBoxInput)
        Me.GroupBoxVumeter.Controls.Add(Me.GroupBox15)
        Me.GroupBoxVumeter.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxVumeter.Name = "GroupBoxVumeter"
        Me.GroupBoxVumeter.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxVumeter.TabIndex = 42
        Me.GroupBoxVumeter.TabStop = False
        '
        'TabPageVmeterGroupBoxInput
        '
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label550)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label561)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label559)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label432)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label557)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label433)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label555)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label435)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label436)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label553)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label438)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label551)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label439)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label549)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label548)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label441)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label547)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label442)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label546)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label443)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label470)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label445)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label469)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label447)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label463)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label448)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label461)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label450)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label460)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label451)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label459)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label452)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label457)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label454)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label456)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label490)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label501)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label499)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label497)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label208)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label495)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label209)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label493)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label211)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label212)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label491)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label489)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label214)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label488)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label215)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label487)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label486)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label217)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label218)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label242)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label219)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label241)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label221)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label239)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label223)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label237)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label224)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label236)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label235)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label226)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label227)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label233)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label228)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label232)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label230)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label394)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label61)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label502)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label507)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label570)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label568)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label567)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label500)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label132)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label133)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label498)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label134)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label571)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label135)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label496)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label136)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label137)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label138)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label139)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label494)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label140)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label210)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label141)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label142)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label143)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label492)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label144)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label145)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label146)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label213)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label147)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label148)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label149)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label150)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label151)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label152)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label216)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label153)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label154)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label155)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label243)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label156)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label157)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label158)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label159)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label160)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label220)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label161)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label240)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label162)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label163)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label164)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label222)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label165)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label238)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label166)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label167)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label129)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label130)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label131)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label225)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label126)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label127)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label128)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label234)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label108)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label109)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label110)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label111)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label112)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label229)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label113)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label231)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label114)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label115)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label116)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label117)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label118)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label119)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label120)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label121)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label122)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label123)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label124)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label125)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label99)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label100)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label101)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label102)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label103)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label104)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label105)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label106)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label107)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label96)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label97)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label98)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label390)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label391)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label392)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label393)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label395)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label396)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label397)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label398)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label399)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label400)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label401)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label402)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label403)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label404)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label405)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label406)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label511)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label510)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label509)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label508)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label388)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label389)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label386)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label387)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label384)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label385)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label382)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label383)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label380)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label381)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label379)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label378)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label58)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label59)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label566)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label562)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label560)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label558)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label556)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label434)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label554)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label437)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label552)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label440)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label471)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label444)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label446)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label464)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label462)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label449)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label458)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label453)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label455)
        Me.TabPageVmeterGroupBoxInput.Location = New System.Drawing.Point(102, 34)
        Me.TabPageVmeterGroupBoxInput.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Name = "TabPageVmeterGroupBoxInput"
        Me.TabPageVmeterGroupBoxInput.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Size = New System.Drawing.Size(700, 492)
        Me.TabPageVmeterGroupBoxInput.TabIndex = 42
        Me.TabPageVmeterGroupBoxInput.TabStop = False
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label550.Location = New System.Drawing.Point(601, 56)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(28, 8)
        Me.Label550.TabIndex = 70
        '
        'Label561
        '
        Me.Label561.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label561.Location = New System.Drawing.Point(601, 43)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(28, 8)
        Me.Label561.TabIndex = 35
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label559.Location = New System.Drawing.Point(601, 68)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(28, 8)
        Me.Label559.TabIndex = 37
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label432.Location = New System.Drawing.Point(601, 441)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(28, 8)
        Me.Label432.TabIndex = 164
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label557.Location = New System.Drawing.Point(601, 92)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(28, 8)
        Me.Label557.TabIndex = 39
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label433.Location = New System.Drawing.Point(601, 453)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(28, 8)
        Me.Label433.TabIndex = 163
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label555.Location = New System.Drawing.Point(601, 116)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(28, 8)
        Me.Label555.TabIndex = 41
        '
        'Label435
        '
        Me.Label435.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label435.Location = New System.Drawing.Point(601, 417)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(28, 8)
        Me.Label435.TabIndex = 161
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label436.Location = New System.Drawing.Point(601, 429)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(28, 8)
        Me.Label436.TabIndex = 160
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label553.Location = New System.Drawing.Point(601, 140)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(28, 8)
        Me.Label553.TabIndex = 43
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label438.Location = New System.Drawing.Point(601, 393)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(28, 8)
        Me.Label438.TabIndex = 158
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label551.Location = New System.Drawing.Point(601, 164)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(28, 8)
        Me.Label551.TabIndex = 45
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label439.Location = New System.Drawing.Point(601, 405)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(28, 8)
        Me.Label439.TabIndex = 157
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label549.Location = New System.Drawing.Point(601, 80)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(28, 8)
        Me.Label549.TabIndex = 71
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label548.Location = New System.Drawing.Point(601, 104)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(28, 8)
        Me.Label548.TabIndex = 72
        '
        'Label441
        '
        Me.Label441.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label441.Location = New System.Drawing.Point(601, 369)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(28, 8)
        Me.Label441.TabIndex = 155
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label547.Location = New System.Drawing.Point(601, 128)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(28, 8)
        Me.Label547.TabIndex = 73
        '
        'Label442
        '
        Me.Label442.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label442.Location = New System.Drawing.Point(601, 345)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(28, 8)
        Me.Label442.TabIndex = 154
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label546.Location = New System.Drawing.Point(601, 152)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(28, 8)
        Me.Label546.TabIndex = 74
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label443.Location = New System.Drawing.Point(601, 381)
    End Sub
End Class
