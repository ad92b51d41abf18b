Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox11.Controls.Add(Me.Label600)
        Me.GroupBox11.Location = New System.Drawing.Point(733, 25)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox11.TabIndex = 120
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Visible = False
        '
        'Button280
        '
        Me.Button280.BackColor = System.Drawing.Color.Transparent
        Me.Button280.BackgroundImage = CType(resources.GetObject("Button280.BackgroundImage"), System.Drawing.Image)
        Me.Button280.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button280.FlatAppearance.BorderSize = 0
        Me.Button280.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button280.Location = New System.Drawing.Point(33, 49)
        Me.Button280.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(17, 25)
        Me.Button280.TabIndex = 31
        Me.Button280.UseVisualStyleBackColor = False
        '
        'Panel36
        '
        Me.Panel36.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel36.Controls.Add(Me.Label599)
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(73, 18)
        Me.Panel36.TabIndex = 101
        '
        'Label599
        '
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label599.ForeColor = System.Drawing.Color.White
        Me.Label599.Location = New System.Drawing.Point(0, 0)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(73, 14)
        Me.Label599.TabIndex = 27
        Me.Label599.Text = "CH9"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button281
        '
        Me.Button281.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button281.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button281.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button281.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button281.ForeColor = System.Drawing.Color.White
        Me.Button281.Location = New System.Drawing.Point(7, 406)
        Me.Button281.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button281.Name = "Button281"
        Me.Button281.Size = New System.Drawing.Size(58, 30)
        Me.Button281.TabIndex = 35
        Me.Button281.Text = "Ø 180°"
        Me.Button281.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox9.TabIndex = 4
        Me.PictureBox9.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox8.Location = New System.Drawing.Point(10, 331)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.MaxLength = 5
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox8.TabIndex = 29
        Me.TextBox8.Text = "0.0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button282
        '
        Me.Button282.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button282.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button282.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button282.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button282.ForeColor = System.Drawing.Color.White
        Me.Button282.Location = New System.Drawing.Point(7, 363)
        Me.Button282.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(58, 30)
        Me.Button282.TabIndex = 28
        Me.Button282.Text = "MUTE"
        Me.Button282.UseVisualStyleBackColor = False
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.Color.Transparent
        Me.Label600.ForeColor = System.Drawing.Color.White
        Me.Label600.Location = New System.Drawing.Point(49, 331)
        Me.Label600.Margin = New System.Windows.Forms.Padding(0)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(17, 21)
        Me.Label600.TabIndex = 32
        Me.Label600.Text = "dB"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.Button283)
        Me.GroupBox16.Controls.Add(Me.Panel75)
        Me.GroupBox16.Controls.Add(Me.Button284)
        Me.GroupBox16.Controls.Add(Me.PictureBox10)
        Me.GroupBox16.Controls.Add(Me.TextBox9)
        Me.GroupBox16.Controls.Add(Me.Button285)
        Me.GroupBox16.Controls.Add(Me.Label602)
        Me.GroupBox16.Location = New System.Drawing.Point(1003, 25)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox16.TabIndex = 123
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Visible = False
        '
        'Button283
        '
        Me.Button283.BackColor = System.Drawing.Color.Transparent
        Me.Button283.BackgroundImage = CType(resources.GetObject("Button283.BackgroundImage"), System.Drawing.Image)
        Me.Button283.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button283.FlatAppearance.BorderSize = 0
        Me.Button283.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button283.Location = New System.Drawing.Point(33, 49)
        Me.Button283.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(17, 25)
        Me.Button283.TabIndex = 31
        Me.Button283.UseVisualStyleBackColor = False
        '
        'Panel75
        '
        Me.Panel75.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel75.Controls.Add(Me.Label601)
        Me.Panel75.Location = New System.Drawing.Point(0, 0)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(73, 18)
        Me.Panel75.TabIndex = 101
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label601.ForeColor = System.Drawing.Color.White
        Me.Label601.Location = New System.Drawing.Point(0, 0)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(73, 14)
        Me.Label601.TabIndex = 27
        Me.Label601.Text = "CH12"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button284
        '
        Me.Button284.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button284.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button284.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button284.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button284.ForeColor = System.Drawing.Color.White
        Me.Button284.Location = New System.Drawing.Point(7, 406)
        Me.Button284.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button284.Name = "Button284"
        Me.Button284.Size = New System.Drawing.Size(58, 30)
        Me.Button284.TabIndex = 35
        Me.Button284.Text = "Ø 180°"
        Me.Button284.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox10.TabIndex = 4
        Me.PictureBox10.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox9.Location = New System.Drawing.Point(10, 331)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.MaxLength = 5
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox9.TabIndex = 29
        Me.TextBox9.Text = "0.0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button285
        '
        Me.Button285.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button285.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button285.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button285.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button285.ForeColor = System.Drawing.Color.White
        Me.Button285.Location = New System.Drawing.Point(7, 363)
        Me.Button285.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button285.Name = "Button285"
        Me.Button285.Size = New System.Drawing.Size(58, 30)
        Me.Button285.TabIndex = 28
        Me.Button285.Text = "MUTE"
        Me.Button285.UseVisualStyleBackColor = False
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.ForeColor = System.Drawing.Color.White
        Me.Label602.Location = New System.Drawing.Point(49, 336)
        Me.Label602.Margin = New System.Windows.Forms.Padding(0)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(17, 21)
        Me.Label602.TabIndex = 32
        Me.Label602.Text = "dB"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.Button286)
        Me.GroupBox17.Controls.Add(Me.Panel76)
        Me.GroupBox17.Controls.Add(Me.Button287)
        Me.GroupBox17.Controls.Add(Me.PictureBox11)
        Me.GroupBox17.Controls.Add(Me.TextBox10)
        Me.GroupBox17.Controls.Add(Me.Button288)
        Me.GroupBox17.Controls.Add(Me.Label604)
        Me.GroupBox17.Location = New System.Drawing.Point(823, 25)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox17.TabIndex = 121
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Visible = False
        '
        'Button286
        '
        Me.Button286.BackColor = System.Drawing.Color.Transparent
        Me.Button286.BackgroundImage = CType(resources.GetObject("Button286.BackgroundImage"), System.Drawing.Image)
        Me.Button286.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button286.FlatAppearance.BorderSize = 0
        Me.Button286.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button286.Location = New System.Drawing.Point(33, 49)
        Me.Button286.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(17, 25)
        Me.Button286.TabIndex = 31
        Me.Button286.UseVisualStyleBackColor = False
        '
        'Panel76
        '
        Me.Panel76.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel76.Controls.Add(Me.Label603)
        Me.Panel76.Location = New System.Drawing.Point(0, 0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(73, 18)
        Me.Panel76.TabIndex = 101
        '
        'Label603
        '
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label603.ForeColor = System.Drawing.Color.White
        Me.Label603.Location = New System.Drawing.Point(0, 0)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(73, 14)
        Me.Label603.TabIndex = 27
        Me.Label603.Text = "CH10"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button287
        '
        Me.Button287.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button287.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button287.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button287.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button287.ForeColor = System.Drawing.Color.White
        Me.Button287.Location = New System.Drawing.Point(7, 406)
        Me.Button287.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button287.Name = "Button287"
        Me.Button287.Size = New System.Drawing.Size(58, 30)
        Me.Button287.TabIndex = 35
        Me.Button287.Text = "Ø 180°"
        Me.Button287.UseVisualStyleBackColor = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(10, 331)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox10.MaxLength = 5
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox10.TabIndex = 29
        Me.TextBox10.Text = "0.0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button288
        '
        Me.Button288.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button288.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button288.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button288.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button288.ForeColor = System.Drawing.Color.White
        Me.Button288.Location = New System.Drawing.Point(7, 363)
        Me.Button288.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button288.Name = "Button288"
        Me.Button288.Size = New System.Drawing.Size(58, 30)
        Me.Button288.TabIndex = 28
        Me.Button288.Text = "MUTE"
        Me.Button288.UseVisualStyleBackColor = False
        '
        'Label604
        '
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.ForeColor = System.Drawing.Color.White
        Me.Label604.Location = New System.Drawing.Point(49, 331)
        Me.Label604.Margin = New System.Windows.Forms.Padding(0)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(17, 21)
        Me.Label604.TabIndex = 32
        Me.Label604.Text = "dB"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.Button289)
        Me.GroupBox18.Controls.Add(Me.Panel77)
        Me.GroupBox18.Controls.Add(Me.Button290)
        Me.GroupBox18.Controls.Add(Me.PictureBox12)
        Me.GroupBox18.Controls.Add(Me.TextBox12)
        Me.GroupBox18.Controls.Add(Me.Button291)
        Me.GroupBox18.Controls.Add(Me.Label606)
        Me.GroupBox18.Location = New System.Drawing.Point(913, 25)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox18.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox18.TabIndex = 122
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Visible = False
        '
        'Button289
        '
        Me.Button289.BackColor = System.Drawing.Color.Transparent
        Me.Button289.BackgroundImage = CType(resources.GetObject("Button289.BackgroundImage"), System.Drawing.Image)
        Me.Button289.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button289.FlatAppearance.BorderSize = 0
        Me.Button289.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button289.Location = New System.Drawing.Point(33, 49)
        Me.Button289.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button289.Name = "Button289"
        Me.Button289.Size = New System.Drawing.Size(17, 25)
        Me.Button289.TabIndex = 31
        Me.Button289.UseVisualStyleBackColor = False
        '
        'Panel77
        '
        Me.Panel77.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel77.Controls.Add(Me.Label605)
        Me.Panel77.Location = New System.Drawing.Point(0, 0)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(73, 18)
        Me.Panel77.TabIndex = 101
        '
        'Label605
        '
        Me.Label605.BackColor = System.Drawing.Color.Transparent
        Me.Label605.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label605.ForeColor = System.Drawing.Color.White
        Me.Label605.Location = New System.Drawing.Point(0, 0)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(73, 14)
        Me.Label605.TabIndex = 27
        Me.Label605.Text = "CH11"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button290
        '
        Me.Button290.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button290.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button290.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button290.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button290.ForeColor = System.Drawing.Color.White
        Me.Button290.Location = New System.Drawing.Point(7, 406)
        Me.Button290.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(58, 30)
        Me.Button290.TabIndex = 35
        Me.Button290.Text = "Ø 180°"
        Me.Button290.UseVisualStyleBackColor = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox12.TabIndex = 4
        Me.PictureBox12.TabStop = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox12.Location = New System.Drawing.Point(10, 331)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox12.MaxLength = 5
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(40, 21)
        Me.TextBox12.TabIndex = 29
        Me.TextBox12.Text = "0.0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button291
        '
        Me.Button291.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button291.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button291.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button291.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button291.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button291.ForeColor = System.Drawing.Color.White
        Me.Button291.Location = New System.Drawing.Point(7, 363)
        Me.Button291.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button291.Name = "Button291"
        Me.Button291.Size = New System.Drawing.Size(58, 30)
        Me.Button291.TabIndex = 28
        Me.Button291.Text = "MUTE"
        Me.Button291.UseVisualStyleBackColor = False
        '
        'Label606
        '
        Me.Label606.BackColor = System.Drawing.Color.Transparent
        Me.Label606.ForeColor = System.Drawing.Color.White
        Me.Label606.Location = New System.Drawing.Point(49, 331)
        Me.Label606.Margin = New System.Windows.Forms.Padding(0)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(17, 21)
        Me.Label606.TabIndex = 32
        Me.Label606.Text = "dB"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(658, 498)
        Me.Button89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(41, 23)
        Me.Button89.TabIndex = 119
        Me.Button89.Text = "关"
        Me.Button89.UseVisualStyleBackColor = False
        Me.Button89.Visible = False
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown49.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown49.Location = New System.Drawing.Point(668, 476)
        Me.NumericUpDown49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown49.TabIndex = 117
        Me.NumericUpDown49.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(645, 477)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(23, 12)
        Me.Label95.TabIndex = 118
        Me.Label95.Text = "Max"
        Me.Label95.Visible = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(568, 498)
        Me.Button88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(41, 23)
        Me.Button88.TabIndex = 116
        Me.Button88.Text = "关"
        Me.Button88.UseVisualStyleBackColor = False
        Me.Button88.Visible = False
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown48.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown48.Location = New System.Drawing.Point(578, 476)
        Me.NumericUpDown48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown48.TabIndex = 114
        Me.NumericUpDown48.Visible = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.ForeColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(30, 498)
        Me.Button85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(41, 23)
        Me.Button85.TabIndex = 113
        Me.Button85.Text = "关"
        Me.Button85.UseVisualStyleBackColor = False
        Me.Button85.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(555, 477)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(23, 12)
        Me.Label94.TabIndex = 115
        Me.Label94.Text = "Max"
        Me.Label94.Visible = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.ForeColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(478, 498)
        Me.Button87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(41, 23)
        Me.Button87.TabIndex = 113
        Me.Button87.Text = "关"
        Me.Button87.UseVisualStyleBackColor = False
        Me.Button87.Visible = False
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown45.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown45.Location = New System.Drawing.Point(40, 476)
        Me.NumericUpDown45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown45.TabIndex = 111
        Me.NumericUpDown45.Visible = False
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown47.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown47.Location = New System.Drawing.Point(488, 476)
        Me.NumericUpDown47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown47.TabIndex = 111
        Me.NumericUpDown47.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(17, 477)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(23, 12)
        Me.Label91.TabIndex = 112
        Me.Label91.Text = "Max"
        Me.Label91.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(465, 477)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(23, 12)
        Me.Label93.TabIndex = 112
        Me.Label93.Text = "Max"
        Me.Label93.Visible = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.ForeColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(120, 498)
        Me.Button86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(41, 23)
        Me.Button86.TabIndex = 110
        Me.Button86.Text = "关"
        Me.Button86.UseVisualStyleBackColor = False
        Me.Button86.Visible = False
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown46.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown46.Location = New System.Drawing.Point(130, 476)
        Me.NumericUpDown46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown46.TabIndex = 108
        Me.NumericUpDown46.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(107, 477)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 12)
        Me.Label92.TabIndex = 109
        Me.Label92.Text = "Max"
        Me.Label92.Visible = False
        '
        'Panel38
        '
        Me.Panel38.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel38.Controls.Add(Me.Label88)
        Me.Panel38.Location = New System.Drawing.Point(59, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(73, 14)
        Me.Panel38.TabIndex = 101
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(0, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(73, 14)
        Me.Label88.TabIndex = 27
        Me.Label88.Text = "Output"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.Button64)
        Me.GroupBox10.Controls.Add(Me.Panel23)
        Me.GroupBox10.Controls.Add(Me.Button65)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.Button66)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Location = New System.Drawing.Point(105, 25)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox10.TabIndex = 37
        Me.GroupBox10.TabStop = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.BackgroundImage = CType(resources.GetObject("Button64.BackgroundImage"), System.Drawing.Image)
        Me.Button64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(33, 49)
        Me.Button64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(17, 25)
        Me.Button64.TabIndex = 31
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel23.Controls.Add(Me.Label33)
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(73, 18)
        Me.Panel23.TabIndex = 101
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 14)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "Out LF"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(7, 406)
        Me.Button65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(58, 30)
        Me.Button65.TabIndex = 35
        Me.Button65.Text = "Ø 180°"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox7.Location = New System.Drawing.Point(10, 331)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.MaxLength = 5
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox7.TabIndex = 29
        Me.TextBox7.Text = "0.0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(7, 363)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(58, 30)
        Me.Button66.TabIndex = 28
        Me.Button66.Text = "MUTE"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(49, 331)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 21)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "dB"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Button28)
        Me.GroupBox7.Controls.Add(Me.Panel18)
        Me.GroupBox7.Controls.Add(Me.Button29)
        Me.GroupBox7.Controls.Add(Me.PictureBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.Button30)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Location = New System.Drawing.Point(643, 25)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox7.TabIndex = 40
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(33, 49)
        Me.Button28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(17, 25)
        Me.Button28.TabIndex = 31
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Controls.Add(Me.Label25)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(73, 18)
        Me.Panel18.TabIndex = 101
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 14)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "CH8"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(7, 406)
        Me.Button29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(58, 30)
        Me.Button29.TabIndex = 35
        Me.Button29.Text = "Ø 180°"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(10, 331)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "0.0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(7, 363)
        Me.Button30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(58, 30)
        Me.Button30.TabIndex = 28
        Me.Button30.Text = "MUTE"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(49, 336)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 21)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "dB"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Button25)
        Me.GroupBox6.Controls.Add(Me.Panel16)
        Me.GroupBox6.Controls.Add(Me.Button26)
        Me.GroupBox6.Controls.Add(Me.PictureBox3)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Me.Button27)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 25)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(33, 49)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(17, 25)
        Me.Button25.TabIndex = 31
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(73, 18)
        Me.Panel16.TabIndex = 101
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 14)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Out HF"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(7, 406)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(58, 30)
        Me.Button26.TabIndex = 35
        Me.Button26.Text = "Ø 180°"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(10, 331)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = "0.0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(7, 363)
        Me.Button27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(58, 30)
        Me.Button27.TabIndex = 28
        Me.Button27.Text = "MUTE"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(49, 331)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 21)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "dB"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Button34)
        Me.GroupBox9.Controls.Add(Me.Panel21)
        Me.GroupBox9.Controls.Add(Me.Button35)
        Me.GroupBox9.Controls.Add(Me.PictureBox7)
        Me.GroupBox9.Controls.Add(Me.TextBox6)
        Me.GroupBox9.Controls.Add(Me.Button36)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Location = New System.Drawing.Point(463, 25)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox9.TabIndex = 38
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(33, 49)
        Me.Button34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(17, 25)
        Me.Button34.TabIndex = 31
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Controls.Add(Me.Label31)
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(73, 18)
        Me.Panel21.TabIndex = 101
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 14)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "CH6"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(7, 406)
        Me.Button35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(58, 30)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "Ø 180°"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(10, 331)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.MaxLength = 5
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox6.TabIndex = 29
        Me.TextBox6.Text = "0.0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(7, 363)
        Me.Button36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(58, 30)
        Me.Button36.TabIndex = 28
        Me.Button36.Text = "MUTE"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(49, 331)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 21)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "dB"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Button31)
        Me.GroupBox8.Controls.Add(Me.Panel19)
        Me.GroupBox8.Controls.Add(Me.Button32)
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.Button33)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Location = New System.Drawing.Point(553, 25)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox8.TabIndex = 39
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Visible = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(33, 49)
        Me.Button31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(17, 25)
        Me.Button31.TabIndex = 31
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel19.Controls.Add(Me.Label29)
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(73, 18)
        Me.Panel19.TabIndex = 101
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 14)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "CH7"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(7, 406)
        Me.Button32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(58, 30)
        Me.Button32.TabIndex = 35
        Me.Button32.Text = "Ø 180°"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(10, 331)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox5.TabIndex = 29
        Me.TextBox5.Text = "0.0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(7, 363)
        Me.Button33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(58, 30)
        Me.Button33.TabIndex = 28
        Me.Button33.Text = "MUTE"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(49, 331)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 21)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "dB"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxDelay
        '
        Me.GroupBoxDelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxDelay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxDelay.Controls.Add(Me.Panel78)
        Me.GroupBoxDelay.Controls.Add(Me.Label608)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown310)
        Me.GroupBoxDelay.Controls.Add(Me.Panel79)
        Me.GroupBoxDelay.Controls.Add(Me.Label610)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown311)
        Me.GroupBoxDelay.Controls.Add(Me.Panel80)
        Me.GroupBoxDelay.Controls.Add(Me.Label612)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown312)
        Me.GroupBoxDelay.Controls.Add(Me.Panel81)
        Me.GroupBoxDelay.Controls.Add(Me.Label614)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown313)
        Me.GroupBoxDelay.Controls.Add(Me.Panel30)
        Me.GroupBoxDelay.Controls.Add(Me.Label44)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown39)
        Me.GroupBoxDelay.Controls.Add(Me.Panel31)
    End Sub

End Class
