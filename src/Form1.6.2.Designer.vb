Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Button98
        '
        Me.Button98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.FlatAppearance.BorderSize = 0
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button98.Location = New System.Drawing.Point(48, 39)
        Me.Button98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(18, 17)
        Me.Button98.TabIndex = 4
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Transparent
        Me.Button99.BackgroundImage = CType(resources.GetObject("Button99.BackgroundImage"), System.Drawing.Image)
        Me.Button99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button99.FlatAppearance.BorderSize = 0
        Me.Button99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button99.Location = New System.Drawing.Point(24, 39)
        Me.Button99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(18, 17)
        Me.Button99.TabIndex = 3
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Transparent
        Me.Button100.BackgroundImage = CType(resources.GetObject("Button100.BackgroundImage"), System.Drawing.Image)
        Me.Button100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.FlatAppearance.BorderSize = 0
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button100.Location = New System.Drawing.Point(7, 39)
        Me.Button100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(18, 17)
        Me.Button100.TabIndex = 2
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(86, 16)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(41, 12)
        Me.Label220.TabIndex = 1
        Me.Label220.Text = "(毫秒)"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox50.ForeColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(6, 12)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(76, 21)
        Me.TextBox50.TabIndex = 0
        Me.TextBox50.Text = "0.00"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label219.ForeColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(19, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(50, 20)
        Me.Label219.TabIndex = 28
        Me.Label219.Text = "延时"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label219.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button78)
        Me.GroupBox4.Controls.Add(Me.Button79)
        Me.GroupBox4.Controls.Add(Me.Button80)
        Me.GroupBox4.Controls.Add(Me.Button81)
        Me.GroupBox4.Controls.Add(Me.Label138)
        Me.GroupBox4.Controls.Add(Me.TextBox28)
        Me.GroupBox4.Controls.Add(Me.Label137)
        Me.GroupBox4.Location = New System.Drawing.Point(623, 232)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Transparent
        Me.Button78.BackgroundImage = CType(resources.GetObject("Button78.BackgroundImage"), System.Drawing.Image)
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Location = New System.Drawing.Point(65, 39)
        Me.Button78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(18, 17)
        Me.Button78.TabIndex = 5
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Transparent
        Me.Button79.BackgroundImage = CType(resources.GetObject("Button79.BackgroundImage"), System.Drawing.Image)
        Me.Button79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Location = New System.Drawing.Point(48, 39)
        Me.Button79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(18, 17)
        Me.Button79.TabIndex = 4
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Transparent
        Me.Button80.BackgroundImage = CType(resources.GetObject("Button80.BackgroundImage"), System.Drawing.Image)
        Me.Button80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatAppearance.BorderSize = 0
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.Location = New System.Drawing.Point(24, 39)
        Me.Button80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(18, 17)
        Me.Button80.TabIndex = 3
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Transparent
        Me.Button81.BackgroundImage = CType(resources.GetObject("Button81.BackgroundImage"), System.Drawing.Image)
        Me.Button81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Location = New System.Drawing.Point(7, 39)
        Me.Button81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(18, 17)
        Me.Button81.TabIndex = 2
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(86, 16)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(41, 12)
        Me.Label138.TabIndex = 1
        Me.Label138.Text = "(毫秒)"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox28.ForeColor = System.Drawing.Color.White
        Me.TextBox28.Location = New System.Drawing.Point(6, 12)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(76, 21)
        Me.TextBox28.TabIndex = 0
        Me.TextBox28.Text = "0.00"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(19, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(63, 20)
        Me.Label137.TabIndex = 28
        Me.Label137.Text = "延时"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label137.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button60)
        Me.GroupBox14.Controls.Add(Me.Button61)
        Me.GroupBox14.Controls.Add(Me.Button62)
        Me.GroupBox14.Controls.Add(Me.Button63)
        Me.GroupBox14.Controls.Add(Me.Label86)
        Me.GroupBox14.Controls.Add(Me.TextBox13)
        Me.GroupBox14.Location = New System.Drawing.Point(167, 18)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox14.TabIndex = 48
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Visible = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Transparent
        Me.Button60.BackgroundImage = CType(resources.GetObject("Button60.BackgroundImage"), System.Drawing.Image)
        Me.Button60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Location = New System.Drawing.Point(65, 38)
        Me.Button60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(18, 17)
        Me.Button60.TabIndex = 5
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Transparent
        Me.Button61.BackgroundImage = CType(resources.GetObject("Button61.BackgroundImage"), System.Drawing.Image)
        Me.Button61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Location = New System.Drawing.Point(48, 38)
        Me.Button61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(18, 17)
        Me.Button61.TabIndex = 4
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Transparent
        Me.Button62.BackgroundImage = CType(resources.GetObject("Button62.BackgroundImage"), System.Drawing.Image)
        Me.Button62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Location = New System.Drawing.Point(24, 38)
        Me.Button62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(18, 17)
        Me.Button62.TabIndex = 3
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Transparent
        Me.Button63.BackgroundImage = CType(resources.GetObject("Button63.BackgroundImage"), System.Drawing.Image)
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Location = New System.Drawing.Point(7, 38)
        Me.Button63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(18, 17)
        Me.Button63.TabIndex = 2
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(86, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 12)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "(毫秒)"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(6, 12)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(76, 21)
        Me.TextBox13.TabIndex = 0
        Me.TextBox13.Text = "0.000"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button25)
        Me.GroupBox6.Controls.Add(Me.Button26)
        Me.GroupBox6.Controls.Add(Me.Button27)
        Me.GroupBox6.Controls.Add(Me.Button28)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.TextBox6)
        Me.GroupBox6.Location = New System.Drawing.Point(316, 18)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(65, 38)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(18, 17)
        Me.Button25.TabIndex = 5
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(48, 38)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(18, 17)
        Me.Button26.TabIndex = 4
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(24, 38)
        Me.Button27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(18, 17)
        Me.Button27.TabIndex = 3
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(7, 38)
        Me.Button28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(18, 17)
        Me.Button28.TabIndex = 2
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(86, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "(毫秒)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(6, 12)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(76, 21)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = "0.000"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel39.Enabled = False
        Me.Panel39.Location = New System.Drawing.Point(521, 311)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(11, 11)
        Me.Panel39.TabIndex = 42
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Black
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Red
        Me.Label88.Location = New System.Drawing.Point(850, 316)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(58, 14)
        Me.Label88.TabIndex = 46
        Me.Label88.Text = "AUX"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label88.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button64)
        Me.GroupBox15.Controls.Add(Me.Button65)
        Me.GroupBox15.Controls.Add(Me.Button66)
        Me.GroupBox15.Controls.Add(Me.Button67)
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.TextBox14)
        Me.GroupBox15.Location = New System.Drawing.Point(623, 289)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox15.TabIndex = 48
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Visible = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.BackgroundImage = CType(resources.GetObject("Button64.BackgroundImage"), System.Drawing.Image)
        Me.Button64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(65, 38)
        Me.Button64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(18, 17)
        Me.Button64.TabIndex = 5
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Transparent
        Me.Button65.BackgroundImage = CType(resources.GetObject("Button65.BackgroundImage"), System.Drawing.Image)
        Me.Button65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Location = New System.Drawing.Point(48, 38)
        Me.Button65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(18, 17)
        Me.Button65.TabIndex = 4
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Transparent
        Me.Button66.BackgroundImage = CType(resources.GetObject("Button66.BackgroundImage"), System.Drawing.Image)
        Me.Button66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderSize = 0
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Location = New System.Drawing.Point(24, 38)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(18, 17)
        Me.Button66.TabIndex = 3
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Transparent
        Me.Button67.BackgroundImage = CType(resources.GetObject("Button67.BackgroundImage"), System.Drawing.Image)
        Me.Button67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.BorderSize = 0
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Location = New System.Drawing.Point(7, 38)
        Me.Button67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(18, 17)
        Me.Button67.TabIndex = 2
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(86, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(41, 12)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "(毫秒)"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(6, 12)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(76, 21)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.Text = "0.00"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Button16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Location = New System.Drawing.Point(40, 388)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(129, 142)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(65, 80)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(18, 17)
        Me.Button9.TabIndex = 5
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(48, 80)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(18, 17)
        Me.Button10.TabIndex = 4
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(24, 80)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(18, 17)
        Me.Button11.TabIndex = 3
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(7, 80)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(18, 17)
        Me.Button16.TabIndex = 2
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(86, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "(毫秒)"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(6, 54)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(76, 21)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.Text = "0.00"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel32.Enabled = False
        Me.Panel32.Location = New System.Drawing.Point(521, 257)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(11, 11)
        Me.Panel32.TabIndex = 42
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel16.Enabled = False
        Me.Panel16.Location = New System.Drawing.Point(521, 204)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(11, 11)
        Me.Panel16.TabIndex = 42
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Black
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(850, 264)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(58, 14)
        Me.Label85.TabIndex = 46
        Me.Label85.Text = "HF"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label85.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel13.Enabled = False
        Me.Panel13.Location = New System.Drawing.Point(521, 151)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(11, 11)
        Me.Panel13.TabIndex = 33
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(850, 210)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 14)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "MF"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(850, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "LF"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'DelayInputChabP
        '
        Me.DelayInputChabP.AutoSize = True
        Me.DelayInputChabP.BackColor = System.Drawing.Color.Green
        Me.DelayInputChabP.Location = New System.Drawing.Point(410, 230)
        Me.DelayInputChabP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChabP.Name = "DelayInputChabP"
        Me.DelayInputChabP.Size = New System.Drawing.Size(11, 11)
        Me.DelayInputChabP.TabIndex = 125
        '
        'DelayInputChbP
        '
        Me.DelayInputChbP.AutoSize = True
        Me.DelayInputChbP.BackColor = System.Drawing.Color.MediumBlue
        Me.DelayInputChbP.Location = New System.Drawing.Point(410, 310)
        Me.DelayInputChbP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChbP.Name = "DelayInputChbP"
        Me.DelayInputChbP.Size = New System.Drawing.Size(11, 11)
        Me.DelayInputChbP.TabIndex = 41
        '
        'TabPageDelayGroupBoxInputB
        '
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.Button29)
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.Button30)
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.Button31)
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.Button32)
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.Label18)
        Me.TabPageDelayGroupBoxInputB.Controls.Add(Me.TextBox7)
        Me.TabPageDelayGroupBoxInputB.Location = New System.Drawing.Point(772, 18)
        Me.TabPageDelayGroupBoxInputB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelayGroupBoxInputB.Name = "TabPageDelayGroupBoxInputB"
        Me.TabPageDelayGroupBoxInputB.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelayGroupBoxInputB.Size = New System.Drawing.Size(129, 64)
        Me.TabPageDelayGroupBoxInputB.TabIndex = 47
        Me.TabPageDelayGroupBoxInputB.TabStop = False
        Me.TabPageDelayGroupBoxInputB.Visible = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(65, 38)
        Me.Button29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(18, 17)
        Me.Button29.TabIndex = 5
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Location = New System.Drawing.Point(48, 38)
        Me.Button30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(18, 17)
        Me.Button30.TabIndex = 4
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(24, 38)
        Me.Button31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(18, 17)
        Me.Button31.TabIndex = 3
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(7, 38)
        Me.Button32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(18, 17)
        Me.Button32.TabIndex = 2
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(86, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "(毫秒)"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(6, 12)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(76, 21)
        Me.TextBox7.TabIndex = 0
        Me.TextBox7.Text = "0.000"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Button86)
        Me.GroupBox40.Controls.Add(Me.Button87)
        Me.GroupBox40.Controls.Add(Me.Button88)
        Me.GroupBox40.Controls.Add(Me.Button94)
        Me.GroupBox40.Controls.Add(Me.Label369)
        Me.GroupBox40.Controls.Add(Me.TextBox75)
        Me.GroupBox40.Location = New System.Drawing.Point(637, 18)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox40.Size = New System.Drawing.Size(129, 64)
        Me.GroupBox40.TabIndex = 47
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Visible = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Transparent
        Me.Button86.BackgroundImage = CType(resources.GetObject("Button86.BackgroundImage"), System.Drawing.Image)
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatAppearance.BorderSize = 0
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.Location = New System.Drawing.Point(65, 38)
        Me.Button86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(18, 17)
        Me.Button86.TabIndex = 5
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Transparent
        Me.Button87.BackgroundImage = CType(resources.GetObject("Button87.BackgroundImage"), System.Drawing.Image)
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.FlatAppearance.BorderSize = 0
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.Location = New System.Drawing.Point(48, 38)
        Me.Button87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(18, 17)
        Me.Button87.TabIndex = 4
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Transparent
        Me.Button88.BackgroundImage = CType(resources.GetObject("Button88.BackgroundImage"), System.Drawing.Image)
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.FlatAppearance.BorderSize = 0
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.Location = New System.Drawing.Point(24, 38)
        Me.Button88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(18, 17)
        Me.Button88.TabIndex = 3
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Transparent
        Me.Button94.BackgroundImage = CType(resources.GetObject("Button94.BackgroundImage"), System.Drawing.Image)
        Me.Button94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.FlatAppearance.BorderSize = 0
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.Location = New System.Drawing.Point(7, 38)
        Me.Button94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(18, 17)
        Me.Button94.TabIndex = 2
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Location = New System.Drawing.Point(86, 16)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(41, 12)
        Me.Label369.TabIndex = 1
        Me.Label369.Text = "(毫秒)"
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox75.ForeColor = System.Drawing.Color.White
        Me.TextBox75.Location = New System.Drawing.Point(6, 12)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(76, 21)
        Me.TextBox75.TabIndex = 0
        Me.TextBox75.Text = "0.000"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPageDelayGroupBoxInputA
        '
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.Button7)
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.Button8)
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.Button6)
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.Button5)
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.Label16)
        Me.TabPageDelayGroupBoxInputA.Controls.Add(Me.TextBox4)
        Me.TabPageDelayGroupBoxInputA.Location = New System.Drawing.Point(502, 18)
        Me.TabPageDelayGroupBoxInputA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelayGroupBoxInputA.Name = "TabPageDelayGroupBoxInputA"
        Me.TabPageDelayGroupBoxInputA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelayGroupBoxInputA.Size = New System.Drawing.Size(129, 64)
        Me.TabPageDelayGroupBoxInputA.TabIndex = 37
        Me.TabPageDelayGroupBoxInputA.TabStop = False
        Me.TabPageDelayGroupBoxInputA.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(65, 38)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(18, 17)
        Me.Button7.TabIndex = 5
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(48, 38)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(18, 17)
        Me.Button8.TabIndex = 4
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(24, 38)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(18, 17)
        Me.Button6.TabIndex = 3
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(7, 38)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(18, 17)
        Me.Button5.TabIndex = 2
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(86, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "(毫秒)"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(6, 12)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(76, 21)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.Text = "0.000"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DelayInputChaP
        '
        Me.DelayInputChaP.BackColor = System.Drawing.Color.Brown
        Me.DelayInputChaP.Location = New System.Drawing.Point(410, 150)
        Me.DelayInputChaP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChaP.Name = "DelayInputChaP"
        Me.DelayInputChaP.Size = New System.Drawing.Size(11, 11)
        Me.DelayInputChaP.TabIndex = 32
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel12.Location = New System.Drawing.Point(129, 369)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(20, 2)
        Me.Panel12.TabIndex = 146
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Brown
        Me.Panel57.Location = New System.Drawing.Point(129, 211)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(20, 2)
        Me.Panel57.TabIndex = 145
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Brown
        Me.Panel72.Location = New System.Drawing.Point(139, 165)
        Me.Panel72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(30, 2)
        Me.Panel72.TabIndex = 141
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel73.Location = New System.Drawing.Point(106, 301)
        Me.Panel73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(72, 2)
        Me.Panel73.TabIndex = 137
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Brown
        Me.Panel85.Location = New System.Drawing.Point(138, 166)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(3, 45)
        Me.Panel85.TabIndex = 142
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel86.Location = New System.Drawing.Point(138, 326)
        Me.Panel86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(3, 44)
        Me.Panel86.TabIndex = 136
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Brown
        Me.Panel87.Location = New System.Drawing.Point(106, 141)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(72, 2)
        Me.Panel87.TabIndex = 140
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel88.Location = New System.Drawing.Point(138, 325)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(31, 2)
        Me.Panel88.TabIndex = 138
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel74.Location = New System.Drawing.Point(251, 245)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(3, 69)
        Me.Panel74.TabIndex = 134
        '
        'DelayInputChbLine
        '
        Me.DelayInputChbLine.AutoSize = True
        Me.DelayInputChbLine.BackColor = System.Drawing.Color.MediumBlue
        Me.DelayInputChbLine.Location = New System.Drawing.Point(252, 314)
        Me.DelayInputChbLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChbLine.Name = "DelayInputChbLine"
        Me.DelayInputChbLine.Size = New System.Drawing.Size(158, 2)
        Me.DelayInputChbLine.TabIndex = 122
        '
        'DelayInputChaLine
        '
        Me.DelayInputChaLine.BackColor = System.Drawing.Color.Brown
        Me.DelayInputChaLine.Location = New System.Drawing.Point(254, 154)
        Me.DelayInputChaLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChaLine.Name = "DelayInputChaLine"
        Me.DelayInputChaLine.Size = New System.Drawing.Size(156, 2)
        Me.DelayInputChaLine.TabIndex = 119
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.Brown
        Me.Panel82.Location = New System.Drawing.Point(252, 223)
        Me.Panel82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(30, 2)
        Me.Panel82.TabIndex = 132
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel83.Location = New System.Drawing.Point(252, 244)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(30, 2)
        Me.Panel83.TabIndex = 133
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.Brown
        Me.Panel84.Location = New System.Drawing.Point(251, 156)
        Me.Panel84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(3, 68)
        Me.Panel84.TabIndex = 131
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Brown
        Me.Panel76.Location = New System.Drawing.Point(223, 154)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(31, 2)
        Me.Panel76.TabIndex = 147
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel80.Location = New System.Drawing.Point(223, 314)
        Me.Panel80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(31, 2)
        Me.Panel80.TabIndex = 148
        '
        'DelayInputChabLine
        '
        Me.DelayInputChabLine.AutoSize = True
        Me.DelayInputChabLine.BackColor = System.Drawing.Color.Green
        Me.DelayInputChabLine.Location = New System.Drawing.Point(316, 234)
        Me.DelayInputChabLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInputChabLine.Name = "DelayInputChabLine"
        Me.DelayInputChabLine.Size = New System.Drawing.Size(94, 2)
        Me.DelayInputChabLine.TabIndex = 123
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.Transparent
        Me.Panel91.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel91.Controls.Add(Me.Label87)
        Me.Panel91.Location = New System.Drawing.Point(839, 302)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(79, 29)
        Me.Panel91.TabIndex = 157
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(79, 29)
        Me.Label87.TabIndex = 55
        Me.Label87.Text = "AUXoutput"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel90.Controls.Add(Me.Label84)
        Me.Panel90.Location = New System.Drawing.Point(839, 249)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(79, 29)
        Me.Panel90.TabIndex = 156
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 29)
        Me.Label84.TabIndex = 55
        Me.Label84.Text = "SUBoutput"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel89.Controls.Add(Me.Label20)
        Me.Panel89.Location = New System.Drawing.Point(839, 195)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(79, 29)
        Me.Panel89.TabIndex = 155
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 29)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "F2output"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel81.Controls.Add(Me.Label15)
        Me.Panel81.Location = New System.Drawing.Point(839, 142)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(79, 29)
        Me.Panel81.TabIndex = 154
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 29)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "F1output"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageDelayPanelInputToOut
        '
        Me.TabPageDelayPanelInputToOut.BackColor = System.Drawing.Color.Transparent
        Me.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Resources.Line_CHA_CHA
        Me.TabPageDelayPanelInputToOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageDelayPanelInputToOut.Location = New System.Drawing.Point(421, 151)
        Me.TabPageDelayPanelInputToOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageDelayPanelInputToOut.Name = "TabPageDelayPanelInputToOut"
        Me.TabPageDelayPanelInputToOut.Size = New System.Drawing.Size(100, 169)
        Me.TabPageDelayPanelInputToOut.TabIndex = 90
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel14.Location = New System.Drawing.Point(532, 155)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(318, 2)
        Me.Panel14.TabIndex = 34
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel15.Location = New System.Drawing.Point(532, 208)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(318, 2)
        Me.Panel15.TabIndex = 44
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel35.Location = New System.Drawing.Point(532, 262)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(318, 2)
        Me.Panel35.TabIndex = 44
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel40.Location = New System.Drawing.Point(532, 315)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(318, 2)
        Me.Panel40.TabIndex = 44
        '
        'TabPageInputA
        '
        Me.TabPageInputA.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageInputA.Controls.Add(Me.GroupBox44)
        Me.TabPageInputA.Controls.Add(Me.TabPageInputAGroupBoxDelay)
        Me.TabPageInputA.Controls.Add(Me.GroupBox8)
        Me.TabPageInputA.Controls.Add(Me.Label45)
        Me.TabPageInputA.Controls.Add(Me.Panel2)
        Me.TabPageInputA.ForeColor = System.Drawing.Color.White
        Me.TabPageInputA.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInputA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputA.Name = "TabPageInputA"
        Me.TabPageInputA.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageInputA.Size = New System.Drawing.Size(976, 544)
        Me.TabPageInputA.TabIndex = 7
        Me.TabPageInputA.Text = "InputChA EQ"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Panel99)
        Me.GroupBox44.Controls.Add(Me.Panel98)
        Me.GroupBox44.Controls.Add(Me.Panel97)
        Me.GroupBox44.Controls.Add(Me.BtBypass)
        Me.GroupBox44.Controls.Add(Me.Panel3)
        Me.GroupBox44.Controls.Add(Me.BtResetAllPeq)
        Me.GroupBox44.Location = New System.Drawing.Point(219, 357)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Size = New System.Drawing.Size(462, 180)
        Me.GroupBox44.TabIndex = 39
        Me.GroupBox44.TabStop = False
        '
        'Panel99
        '
        Me.Panel99.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel99.Controls.Add(Me.Label67)
        Me.Panel99.Location = New System.Drawing.Point(257, 0)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(75, 20)
        Me.Panel99.TabIndex = 105
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(75, 20)
        Me.Label67.TabIndex = 27
        Me.Label67.Text = "增益(dB)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel98
        '
        Me.Panel98.BackgroundImage = My.Resources.Resources.allyuanjiao
    End Sub
End Class
