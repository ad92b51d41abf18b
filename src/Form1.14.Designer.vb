Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.GroupBoxDevice.Controls.Add(Me.SearchBt)
        Me.GroupBoxDevice.ForeColor = System.Drawing.Color.White
        Me.GroupBoxDevice.Location = New System.Drawing.Point(64, 116)
        Me.GroupBoxDevice.Name = "GroupBoxDevice"
        Me.GroupBoxDevice.Size = New System.Drawing.Size(722, 290)
        Me.GroupBoxDevice.TabIndex = 285
        Me.GroupBoxDevice.TabStop = False
        Me.GroupBoxDevice.Text = "设备管理"
        '
        'portnamebox
        '
        Me.portnamebox.FormattingEnabled = True
        Me.portnamebox.Location = New System.Drawing.Point(83, 21)
        Me.portnamebox.Margin = New System.Windows.Forms.Padding(2)
        Me.portnamebox.Name = "portnamebox"
        Me.portnamebox.Size = New System.Drawing.Size(58, 20)
        Me.portnamebox.TabIndex = 248
        Me.portnamebox.Visible = False
        '
        'SearchMaxNum
        '
        Me.SearchMaxNum.Location = New System.Drawing.Point(261, 21)
        Me.SearchMaxNum.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SearchMaxNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SearchMaxNum.Name = "SearchMaxNum"
        Me.SearchMaxNum.Size = New System.Drawing.Size(38, 21)
        Me.SearchMaxNum.TabIndex = 286
        Me.SearchMaxNum.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label696
        '
        Me.Label696.ForeColor = System.Drawing.Color.White
        Me.Label696.Location = New System.Drawing.Point(142, 25)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(125, 12)
        Me.Label696.TabIndex = 287
        Me.Label696.Text = "可搜索ID号的最大值："
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'baudratebox
        '
        Me.baudratebox.FormattingEnabled = True
        Me.baudratebox.Items.AddRange(New Object() {"115200", "128000", "230400", "256000", "460800", "921600", "1843200", "19200", "9600", "14400", "28800", "38400", "56000", "57600", "74880", "110", "300", "600", "1200", "2400", "4800", "9352", "9353"})
        Me.baudratebox.Location = New System.Drawing.Point(148, 21)
        Me.baudratebox.Margin = New System.Windows.Forms.Padding(2)
        Me.baudratebox.Name = "baudratebox"
        Me.baudratebox.Size = New System.Drawing.Size(59, 20)
        Me.baudratebox.TabIndex = 249
        Me.baudratebox.Visible = False
        '
        'PanelDevice
        '
        Me.PanelDevice.AutoScroll = True
        Me.PanelDevice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDevice.Controls.Add(Me.Button441)
        Me.PanelDevice.Controls.Add(Me.Button442)
        Me.PanelDevice.Controls.Add(Me.Button443)
        Me.PanelDevice.Controls.Add(Me.Button444)
        Me.PanelDevice.Controls.Add(Me.Button445)
        Me.PanelDevice.Controls.Add(Me.Button446)
        Me.PanelDevice.Controls.Add(Me.Button447)
        Me.PanelDevice.Controls.Add(Me.Button448)
        Me.PanelDevice.Controls.Add(Me.Button449)
        Me.PanelDevice.Controls.Add(Me.Button450)
        Me.PanelDevice.Controls.Add(Me.Button451)
        Me.PanelDevice.Controls.Add(Me.Button452)
        Me.PanelDevice.Controls.Add(Me.Button429)
        Me.PanelDevice.Controls.Add(Me.Button430)
        Me.PanelDevice.Controls.Add(Me.Button431)
        Me.PanelDevice.Controls.Add(Me.Button432)
        Me.PanelDevice.Controls.Add(Me.Button433)
        Me.PanelDevice.Controls.Add(Me.Button434)
        Me.PanelDevice.Controls.Add(Me.Button435)
        Me.PanelDevice.Controls.Add(Me.Button436)
        Me.PanelDevice.Controls.Add(Me.Button437)
        Me.PanelDevice.Controls.Add(Me.Button438)
        Me.PanelDevice.Controls.Add(Me.Button439)
        Me.PanelDevice.Controls.Add(Me.Button440)
        Me.PanelDevice.Controls.Add(Me.Button417)
        Me.PanelDevice.Controls.Add(Me.Button418)
        Me.PanelDevice.Controls.Add(Me.Button419)
        Me.PanelDevice.Controls.Add(Me.Button420)
        Me.PanelDevice.Controls.Add(Me.Button421)
        Me.PanelDevice.Controls.Add(Me.Button422)
        Me.PanelDevice.Controls.Add(Me.Button423)
        Me.PanelDevice.Controls.Add(Me.Button424)
        Me.PanelDevice.Controls.Add(Me.Button425)
        Me.PanelDevice.Controls.Add(Me.Button426)
        Me.PanelDevice.Controls.Add(Me.Button427)
        Me.PanelDevice.Controls.Add(Me.Button428)
        Me.PanelDevice.Controls.Add(Me.Button396)
        Me.PanelDevice.Controls.Add(Me.Button397)
        Me.PanelDevice.Controls.Add(Me.Button398)
        Me.PanelDevice.Controls.Add(Me.Button399)
        Me.PanelDevice.Controls.Add(Me.Button400)
        Me.PanelDevice.Controls.Add(Me.Button404)
        Me.PanelDevice.Controls.Add(Me.Button405)
        Me.PanelDevice.Controls.Add(Me.Button406)
        Me.PanelDevice.Controls.Add(Me.Button413)
        Me.PanelDevice.Controls.Add(Me.Button414)
        Me.PanelDevice.Controls.Add(Me.Button415)
        Me.PanelDevice.Controls.Add(Me.Button416)
        Me.PanelDevice.Controls.Add(Me.Button391)
        Me.PanelDevice.Controls.Add(Me.Button392)
        Me.PanelDevice.Controls.Add(Me.Button393)
        Me.PanelDevice.Controls.Add(Me.Button394)
        Me.PanelDevice.Controls.Add(Me.Button395)
        Me.PanelDevice.Controls.Add(Me.Button390)
        Me.PanelDevice.Controls.Add(Me.Button389)
        Me.PanelDevice.Controls.Add(Me.Button387)
        Me.PanelDevice.Controls.Add(Me.Button383)
        Me.PanelDevice.Controls.Add(Me.Button381)
        Me.PanelDevice.Controls.Add(Me.ButtonLink0)
        Me.PanelDevice.Controls.Add(Me.ButtonDevice0)
        Me.PanelDevice.Location = New System.Drawing.Point(10, 49)
        Me.PanelDevice.Name = "PanelDevice"
        Me.PanelDevice.Size = New System.Drawing.Size(701, 229)
        Me.PanelDevice.TabIndex = 285
        '
        'Button441
        '
        Me.Button441.BackColor = System.Drawing.Color.Gray
        Me.Button441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button441.Enabled = False
        Me.Button441.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button441.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button441.ForeColor = System.Drawing.Color.White
        Me.Button441.Location = New System.Drawing.Point(570, 170)
        Me.Button441.Name = "Button441"
        Me.Button441.Size = New System.Drawing.Size(40, 25)
        Me.Button441.TabIndex = 352
        Me.Button441.Text = "10"
        Me.Button441.UseVisualStyleBackColor = False
        Me.Button441.Visible = False
        '
        'Button442
        '
        Me.Button442.BackColor = System.Drawing.Color.Gray
        Me.Button442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button442.Enabled = False
        Me.Button442.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button442.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button442.ForeColor = System.Drawing.Color.White
        Me.Button442.Location = New System.Drawing.Point(520, 170)
        Me.Button442.Name = "Button442"
        Me.Button442.Size = New System.Drawing.Size(40, 25)
        Me.Button442.TabIndex = 351
        Me.Button442.Text = "9"
        Me.Button442.UseVisualStyleBackColor = False
        Me.Button442.Visible = False
        '
        'Button443
        '
        Me.Button443.BackColor = System.Drawing.Color.Gray
        Me.Button443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button443.Enabled = False
        Me.Button443.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button443.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button443.ForeColor = System.Drawing.Color.White
        Me.Button443.Location = New System.Drawing.Point(470, 170)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(40, 25)
        Me.Button443.TabIndex = 350
        Me.Button443.Text = "8"
        Me.Button443.UseVisualStyleBackColor = False
        Me.Button443.Visible = False
        '
        'Button444
        '
        Me.Button444.BackColor = System.Drawing.Color.Gray
        Me.Button444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button444.Enabled = False
        Me.Button444.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button444.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button444.ForeColor = System.Drawing.Color.White
        Me.Button444.Location = New System.Drawing.Point(420, 170)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(40, 25)
        Me.Button444.TabIndex = 349
        Me.Button444.Text = "7"
        Me.Button444.UseVisualStyleBackColor = False
        Me.Button444.Visible = False
        '
        'Button445
        '
        Me.Button445.BackColor = System.Drawing.Color.Gray
        Me.Button445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button445.Enabled = False
        Me.Button445.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button445.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button445.ForeColor = System.Drawing.Color.White
        Me.Button445.Location = New System.Drawing.Point(370, 170)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(40, 25)
        Me.Button445.TabIndex = 348
        Me.Button445.Text = "6"
        Me.Button445.UseVisualStyleBackColor = False
        Me.Button445.Visible = False
        '
        'Button446
        '
        Me.Button446.BackColor = System.Drawing.Color.Gray
        Me.Button446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button446.Enabled = False
        Me.Button446.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button446.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button446.ForeColor = System.Drawing.Color.White
        Me.Button446.Location = New System.Drawing.Point(320, 170)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(40, 25)
        Me.Button446.TabIndex = 347
        Me.Button446.Text = "5"
        Me.Button446.UseVisualStyleBackColor = False
        Me.Button446.Visible = False
        '
        'Button447
        '
        Me.Button447.BackColor = System.Drawing.Color.Gray
        Me.Button447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button447.Enabled = False
        Me.Button447.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button447.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button447.ForeColor = System.Drawing.Color.White
        Me.Button447.Location = New System.Drawing.Point(270, 170)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(40, 25)
        Me.Button447.TabIndex = 346
        Me.Button447.Text = "4"
        Me.Button447.UseVisualStyleBackColor = False
        Me.Button447.Visible = False
        '
        'Button448
        '
        Me.Button448.BackColor = System.Drawing.Color.Gray
        Me.Button448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button448.Enabled = False
        Me.Button448.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button448.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button448.ForeColor = System.Drawing.Color.White
        Me.Button448.Location = New System.Drawing.Point(220, 170)
        Me.Button448.Name = "Button448"
        Me.Button448.Size = New System.Drawing.Size(40, 25)
        Me.Button448.TabIndex = 345
        Me.Button448.Text = "3"
        Me.Button448.UseVisualStyleBackColor = False
        Me.Button448.Visible = False
        '
        'Button449
        '
        Me.Button449.BackColor = System.Drawing.Color.Gray
        Me.Button449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button449.Enabled = False
        Me.Button449.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button449.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button449.ForeColor = System.Drawing.Color.White
        Me.Button449.Location = New System.Drawing.Point(170, 170)
        Me.Button449.Name = "Button449"
        Me.Button449.Size = New System.Drawing.Size(40, 25)
        Me.Button449.TabIndex = 344
        Me.Button449.Text = "2"
        Me.Button449.UseVisualStyleBackColor = False
        Me.Button449.Visible = False
        '
        'Button450
        '
        Me.Button450.BackColor = System.Drawing.Color.Gray
        Me.Button450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button450.Enabled = False
        Me.Button450.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button450.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button450.ForeColor = System.Drawing.Color.White
        Me.Button450.Location = New System.Drawing.Point(120, 170)
        Me.Button450.Name = "Button450"
        Me.Button450.Size = New System.Drawing.Size(40, 25)
        Me.Button450.TabIndex = 343
        Me.Button450.Text = "1"
        Me.Button450.UseVisualStyleBackColor = False
        Me.Button450.Visible = False
        '
        'Button451
        '
        Me.Button451.BackColor = System.Drawing.Color.Gray
        Me.Button451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button451.Enabled = False
        Me.Button451.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button451.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button451.ForeColor = System.Drawing.Color.White
        Me.Button451.Location = New System.Drawing.Point(70, 170)
        Me.Button451.Name = "Button451"
        Me.Button451.Size = New System.Drawing.Size(40, 25)
        Me.Button451.TabIndex = 342
        Me.Button451.Text = "联调"
        Me.Button451.UseVisualStyleBackColor = False
        Me.Button451.Visible = False
        '
        'Button452
        '
        Me.Button452.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button452.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button452.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button452.ForeColor = System.Drawing.Color.White
        Me.Button452.Location = New System.Drawing.Point(10, 170)
        Me.Button452.Name = "Button452"
        Me.Button452.Size = New System.Drawing.Size(50, 25)
        Me.Button452.TabIndex = 341
        Me.Button452.Text = "5"
        Me.Button452.UseVisualStyleBackColor = False
        Me.Button452.Visible = False
        '
        'Button429
        '
        Me.Button429.BackColor = System.Drawing.Color.Gray
        Me.Button429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button429.Enabled = False
        Me.Button429.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button429.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button429.ForeColor = System.Drawing.Color.White
        Me.Button429.Location = New System.Drawing.Point(570, 130)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(40, 25)
        Me.Button429.TabIndex = 340
        Me.Button429.Text = "10"
        Me.Button429.UseVisualStyleBackColor = False
        Me.Button429.Visible = False
        '
        'Button430
        '
        Me.Button430.BackColor = System.Drawing.Color.Gray
        Me.Button430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button430.Enabled = False
        Me.Button430.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button430.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button430.ForeColor = System.Drawing.Color.White
        Me.Button430.Location = New System.Drawing.Point(520, 130)
        Me.Button430.Name = "Button430"
        Me.Button430.Size = New System.Drawing.Size(40, 25)
        Me.Button430.TabIndex = 339
        Me.Button430.Text = "9"
        Me.Button430.UseVisualStyleBackColor = False
        Me.Button430.Visible = False
        '
        'Button431
        '
        Me.Button431.BackColor = System.Drawing.Color.Gray
        Me.Button431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button431.Enabled = False
        Me.Button431.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button431.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button431.ForeColor = System.Drawing.Color.White
        Me.Button431.Location = New System.Drawing.Point(470, 130)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(40, 25)
        Me.Button431.TabIndex = 338
        Me.Button431.Text = "8"
        Me.Button431.UseVisualStyleBackColor = False
        Me.Button431.Visible = False
        '
        'Button432
        '
        Me.Button432.BackColor = System.Drawing.Color.Gray
        Me.Button432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button432.Enabled = False
        Me.Button432.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button432.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button432.ForeColor = System.Drawing.Color.White
        Me.Button432.Location = New System.Drawing.Point(420, 130)
        Me.Button432.Name = "Button432"
        Me.Button432.Size = New System.Drawing.Size(40, 25)
        Me.Button432.TabIndex = 337
        Me.Button432.Text = "7"
        Me.Button432.UseVisualStyleBackColor = False
        Me.Button432.Visible = False
        '
        'Button433
        '
        Me.Button433.BackColor = System.Drawing.Color.Gray
        Me.Button433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button433.Enabled = False
        Me.Button433.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button433.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button433.ForeColor = System.Drawing.Color.White
        Me.Button433.Location = New System.Drawing.Point(370, 130)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(40, 25)
        Me.Button433.TabIndex = 336
        Me.Button433.Text = "6"
        Me.Button433.UseVisualStyleBackColor = False
        Me.Button433.Visible = False
        '
        'Button434
        '
        Me.Button434.BackColor = System.Drawing.Color.Gray
        Me.Button434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button434.Enabled = False
        Me.Button434.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button434.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button434.ForeColor = System.Drawing.Color.White
        Me.Button434.Location = New System.Drawing.Point(320, 130)
        Me.Button434.Name = "Button434"
        Me.Button434.Size = New System.Drawing.Size(40, 25)
        Me.Button434.TabIndex = 335
        Me.Button434.Text = "5"
        Me.Button434.UseVisualStyleBackColor = False
        Me.Button434.Visible = False
        '
        'Button435
        '
        Me.Button435.BackColor = System.Drawing.Color.Gray
        Me.Button435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button435.Enabled = False
        Me.Button435.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button435.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button435.ForeColor = System.Drawing.Color.White
        Me.Button435.Location = New System.Drawing.Point(270, 130)
        Me.Button435.Name = "Button435"
        Me.Button435.Size = New System.Drawing.Size(40, 25)
        Me.Button435.TabIndex = 334
        Me.Button435.Text = "4"
        Me.Button435.UseVisualStyleBackColor = False
        Me.Button435.Visible = False
        '
        'Button436
        '
        Me.Button436.BackColor = System.Drawing.Color.Gray
        Me.Button436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button436.Enabled = False
        Me.Button436.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button436.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button436.ForeColor = System.Drawing.Color.White
        Me.Button436.Location = New System.Drawing.Point(220, 130)
        Me.Button436.Name = "Button436"
        Me.Button436.Size = New System.Drawing.Size(40, 25)
        Me.Button436.TabIndex = 333
        Me.Button436.Text = "3"
        Me.Button436.UseVisualStyleBackColor = False
        Me.Button436.Visible = False
        '
        'Button437
        '
        Me.Button437.BackColor = System.Drawing.Color.Gray
        Me.Button437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button437.Enabled = False
        Me.Button437.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button437.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button437.ForeColor = System.Drawing.Color.White
        Me.Button437.Location = New System.Drawing.Point(170, 130)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(40, 25)
        Me.Button437.TabIndex = 332
        Me.Button437.Text = "2"
        Me.Button437.UseVisualStyleBackColor = False
        Me.Button437.Visible = False
        '
        'Button438
        '
        Me.Button438.BackColor = System.Drawing.Color.Gray
        Me.Button438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button438.Enabled = False
        Me.Button438.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button438.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button438.ForeColor = System.Drawing.Color.White
        Me.Button438.Location = New System.Drawing.Point(120, 130)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(40, 25)
        Me.Button438.TabIndex = 331
        Me.Button438.Text = "1"
        Me.Button438.UseVisualStyleBackColor = False
        Me.Button438.Visible = False
        '
        'Button439
        '
        Me.Button439.BackColor = System.Drawing.Color.Gray
        Me.Button439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button439.Enabled = False
        Me.Button439.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button439.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button439.ForeColor = System.Drawing.Color.White
        Me.Button439.Location = New System.Drawing.Point(70, 130)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(40, 25)
        Me.Button439.TabIndex = 330
        Me.Button439.Text = "联调"
        Me.Button439.UseVisualStyleBackColor = False
        Me.Button439.Visible = False
        '
        'Button440
        '
        Me.Button440.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button440.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button440.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button440.ForeColor = System.Drawing.Color.White
        Me.Button440.Location = New System.Drawing.Point(10, 130)
        Me.Button440.Name = "Button440"
        Me.Button440.Size = New System.Drawing.Size(50, 25)
        Me.Button440.TabIndex = 329
        Me.Button440.Text = "4"
        Me.Button440.UseVisualStyleBackColor = False
        Me.Button440.Visible = False
        '
        'Button417
        '
        Me.Button417.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button417.Enabled = False
        Me.Button417.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button417.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button417.ForeColor = System.Drawing.Color.White
        Me.Button417.Location = New System.Drawing.Point(570, 90)
        Me.Button417.Name = "Button417"
        Me.Button417.Size = New System.Drawing.Size(40, 25)
        Me.Button417.TabIndex = 328
        Me.Button417.Text = "10"
        Me.Button417.UseVisualStyleBackColor = False
        Me.Button417.Visible = False
        '
        'Button418
        '
        Me.Button418.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button418.Enabled = False
        Me.Button418.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button418.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button418.ForeColor = System.Drawing.Color.White
        Me.Button418.Location = New System.Drawing.Point(520, 90)
        Me.Button418.Name = "Button418"
        Me.Button418.Size = New System.Drawing.Size(40, 25)
        Me.Button418.TabIndex = 327
        Me.Button418.Text = "9"
        Me.Button418.UseVisualStyleBackColor = False
        Me.Button418.Visible = False
        '
        'Button419
        '
        Me.Button419.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button419.Enabled = False
        Me.Button419.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button419.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button419.ForeColor = System.Drawing.Color.White
        Me.Button419.Location = New System.Drawing.Point(470, 90)
        Me.Button419.Name = "Button419"
        Me.Button419.Size = New System.Drawing.Size(40, 25)
        Me.Button419.TabIndex = 326
        Me.Button419.Text = "8"
        Me.Button419.UseVisualStyleBackColor = False
        Me.Button419.Visible = False
        '
        'Button420
        '
        Me.Button420.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button420.Enabled = False
        Me.Button420.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button420.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button420.ForeColor = System.Drawing.Color.White
        Me.Button420.Location = New System.Drawing.Point(420, 90)
        Me.Button420.Name = "Button420"
        Me.Button420.Size = New System.Drawing.Size(40, 25)
        Me.Button420.TabIndex = 325
        Me.Button420.Text = "7"
        Me.Button420.UseVisualStyleBackColor = False
        Me.Button420.Visible = False
        '
        'Button421
        '
        Me.Button421.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button421.Enabled = False
        Me.Button421.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button421.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button421.ForeColor = System.Drawing.Color.White
        Me.Button421.Location = New System.Drawing.Point(370, 90)
        Me.Button421.Name = "Button421"
        Me.Button421.Size = New System.Drawing.Size(40, 25)
        Me.Button421.TabIndex = 324
        Me.Button421.Text = "6"
        Me.Button421.UseVisualStyleBackColor = False
        Me.Button421.Visible = False
        '
        'Button422
        '
        Me.Button422.BackColor = System.Drawing.Color.LimeGreen
        Me.Button422.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button422.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button422.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button422.ForeColor = System.Drawing.Color.White
        Me.Button422.Location = New System.Drawing.Point(320, 90)
        Me.Button422.Name = "Button422"
        Me.Button422.Size = New System.Drawing.Size(40, 25)
        Me.Button422.TabIndex = 323
        Me.Button422.Text = "5"
        Me.Button422.UseVisualStyleBackColor = False
        Me.Button422.Visible = False
        '
        'Button423
        '
        Me.Button423.BackColor = System.Drawing.Color.LimeGreen
        Me.Button423.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button423.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button423.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button423.ForeColor = System.Drawing.Color.White
        Me.Button423.Location = New System.Drawing.Point(270, 90)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(40, 25)
        Me.Button423.TabIndex = 322
        Me.Button423.Text = "4"
        Me.Button423.UseVisualStyleBackColor = False
        Me.Button423.Visible = False
        '
        'Button424
        '
        Me.Button424.BackColor = System.Drawing.Color.LimeGreen
        Me.Button424.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button424.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button424.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button424.ForeColor = System.Drawing.Color.White
        Me.Button424.Location = New System.Drawing.Point(220, 90)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(40, 25)
        Me.Button424.TabIndex = 321
        Me.Button424.Text = "3"
        Me.Button424.UseVisualStyleBackColor = False
        Me.Button424.Visible = False
        '
        'Button425
        '
        Me.Button425.BackColor = System.Drawing.Color.LimeGreen
        Me.Button425.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button425.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button425.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button425.ForeColor = System.Drawing.Color.White
        Me.Button425.Location = New System.Drawing.Point(170, 90)
        Me.Button425.Name = "Button425"
        Me.Button425.Size = New System.Drawing.Size(40, 25)
        Me.Button425.TabIndex = 320
        Me.Button425.Text = "2"
        Me.Button425.UseVisualStyleBackColor = False
        Me.Button425.Visible = False
        '
        'Button426
        '
        Me.Button426.BackColor = System.Drawing.Color.LimeGreen
        Me.Button426.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button426.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button426.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button426.ForeColor = System.Drawing.Color.White
        Me.Button426.Location = New System.Drawing.Point(120, 90)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(40, 25)
        Me.Button426.TabIndex = 319
        Me.Button426.Text = "1"
        Me.Button426.UseVisualStyleBackColor = False
        Me.Button426.Visible = False
        '
        'Button427
        '
        Me.Button427.BackColor = System.Drawing.Color.LimeGreen
        Me.Button427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button427.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button427.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button427.ForeColor = System.Drawing.Color.White
        Me.Button427.Location = New System.Drawing.Point(70, 90)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(40, 25)
        Me.Button427.TabIndex = 318
        Me.Button427.Text = "联调"
        Me.Button427.UseVisualStyleBackColor = False
        Me.Button427.Visible = False
        '
        'Button428
        '
        Me.Button428.BackColor = System.Drawing.Color.LimeGreen
        Me.Button428.ContextMenuStrip = Me.ContextMenuStripForDevice
        Me.Button428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button428.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button428.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button428.ForeColor = System.Drawing.Color.White
        Me.Button428.Location = New System.Drawing.Point(10, 90)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(50, 25)
        Me.Button428.TabIndex = 317
        Me.Button428.Text = "3"
        Me.Button428.UseVisualStyleBackColor = False
        Me.Button428.Visible = False
        '
        'Button396
        '
        Me.Button396.BackColor = System.Drawing.Color.Gray
        Me.Button396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button396.Enabled = False
        Me.Button396.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button396.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button396.ForeColor = System.Drawing.Color.White
        Me.Button396.Location = New System.Drawing.Point(570, 50)
        Me.Button396.Name = "Button396"
        Me.Button396.Size = New System.Drawing.Size(40, 25)
        Me.Button396.TabIndex = 316
        Me.Button396.Text = "10"
        Me.Button396.UseVisualStyleBackColor = False
        Me.Button396.Visible = False
        '
        'Button397
        '
        Me.Button397.BackColor = System.Drawing.Color.Gray
        Me.Button397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button397.Enabled = False
        Me.Button397.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button397.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button397.ForeColor = System.Drawing.Color.White
        Me.Button397.Location = New System.Drawing.Point(520, 50)
        Me.Button397.Name = "Button397"
        Me.Button397.Size = New System.Drawing.Size(40, 25)
        Me.Button397.TabIndex = 315
        Me.Button397.Text = "9"
        Me.Button397.UseVisualStyleBackColor = False
        Me.Button397.Visible = False
        '
        'Button398
        '
        Me.Button398.BackColor = System.Drawing.Color.Gray
        Me.Button398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button398.Enabled = False
        Me.Button398.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button398.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button398.ForeColor = System.Drawing.Color.White
        Me.Button398.Location = New System.Drawing.Point(470, 50)
        Me.Button398.Name = "Button398"
        Me.Button398.Size = New System.Drawing.Size(40, 25)
        Me.Button398.TabIndex = 314
        Me.Button398.Text = "8"
        Me.Button398.UseVisualStyleBackColor = False
        Me.Button398.Visible = False
        '
        'Button399
        '
        Me.Button399.BackColor = System.Drawing.Color.Gray
        Me.Button399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button399.Enabled = False
        Me.Button399.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button399.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button399.ForeColor = System.Drawing.Color.White
        Me.Button399.Location = New System.Drawing.Point(420, 50)
        Me.Button399.Name = "Button399"
        Me.Button399.Size = New System.Drawing.Size(40, 25)
        Me.Button399.TabIndex = 313
        Me.Button399.Text = "7"
        Me.Button399.UseVisualStyleBackColor = False
        Me.Button399.Visible = False
        '
        'Button400
        '
        Me.Button400.BackColor = System.Drawing.Color.Gray
        Me.Button400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button400.Enabled = False
        Me.Button400.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button400.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button400.ForeColor = System.Drawing.Color.White
        Me.Button400.Location = New System.Drawing.Point(370, 50)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(40, 25)
        Me.Button400.TabIndex = 312
        Me.Button400.Text = "6"
        Me.Button400.UseVisualStyleBackColor = False
        Me.Button400.Visible = False
        '
        'Button404
        '
        Me.Button404.BackColor = System.Drawing.Color.Gray
        Me.Button404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button404.Enabled = False
        Me.Button404.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button404.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button404.ForeColor = System.Drawing.Color.White
        Me.Button404.Location = New System.Drawing.Point(320, 50)
        Me.Button404.Name = "Button404"
        Me.Button404.Size = New System.Drawing.Size(40, 25)
        Me.Button404.TabIndex = 311
        Me.Button404.Text = "5"
        Me.Button404.UseVisualStyleBackColor = False
        Me.Button404.Visible = False
        '
        'Button405
        '
        Me.Button405.BackColor = System.Drawing.Color.Gray
        Me.Button405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button405.Enabled = False
        Me.Button405.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button405.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button405.ForeColor = System.Drawing.Color.White
        Me.Button405.Location = New System.Drawing.Point(270, 50)
        Me.Button405.Name = "Button405"
        Me.Button405.Size = New System.Drawing.Size(40, 25)
        Me.Button405.TabIndex = 310
        Me.Button405.Text = "4"
        Me.Button405.UseVisualStyleBackColor = False
        Me.Button405.Visible = False
        '
        'Button406
        '
        Me.Button406.BackColor = System.Drawing.Color.Gray
        Me.Button406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button406.Enabled = False
        Me.Button406.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button406.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button406.ForeColor = System.Drawing.Color.White
        Me.Button406.Location = New System.Drawing.Point(220, 50)
        Me.Button406.Name = "Button406"
        Me.Button406.Size = New System.Drawing.Size(40, 25)
        Me.Button406.TabIndex = 309
        Me.Button406.Text = "3"
        Me.Button406.UseVisualStyleBackColor = False
        Me.Button406.Visible = False
        '
        'Button413
        '
        Me.Button413.BackColor = System.Drawing.Color.Gray
        Me.Button413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button413.Enabled = False
        Me.Button413.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button413.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button413.ForeColor = System.Drawing.Color.White
        Me.Button413.Location = New System.Drawing.Point(170, 50)
        Me.Button413.Name = "Button413"
        Me.Button413.Size = New System.Drawing.Size(40, 25)
        Me.Button413.TabIndex = 308
        Me.Button413.Text = "2"
        Me.Button413.UseVisualStyleBackColor = False
        Me.Button413.Visible = False
        '
        'Button414
        '
        Me.Button414.BackColor = System.Drawing.Color.Gray
        Me.Button414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button414.Enabled = False
        Me.Button414.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button414.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button414.ForeColor = System.Drawing.Color.White
        Me.Button414.Location = New System.Drawing.Point(120, 50)
        Me.Button414.Name = "Button414"
        Me.Button414.Size = New System.Drawing.Size(40, 25)
        Me.Button414.TabIndex = 307
        Me.Button414.Text = "1"
        Me.Button414.UseVisualStyleBackColor = False
        Me.Button414.Visible = False
        '
        'Button415
        '
        Me.Button415.BackColor = System.Drawing.Color.Gray
        Me.Button415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button415.Enabled = False
        Me.Button415.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button415.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button415.ForeColor = System.Drawing.Color.White
        Me.Button415.Location = New System.Drawing.Point(70, 50)
        Me.Button415.Name = "Button415"
        Me.Button415.Size = New System.Drawing.Size(40, 25)
        Me.Button415.TabIndex = 306
        Me.Button415.Text = "联调"
        Me.Button415.UseVisualStyleBackColor = False
        Me.Button415.Visible = False
        '
        'Button416
        '
        Me.Button416.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button416.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button416.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button416.ForeColor = System.Drawing.Color.White
        Me.Button416.Location = New System.Drawing.Point(10, 50)
        Me.Button416.Name = "Button416"
        Me.Button416.Size = New System.Drawing.Size(50, 25)
        Me.Button416.TabIndex = 305
        Me.Button416.Text = "2"
        Me.Button416.UseVisualStyleBackColor = False
        Me.Button416.Visible = False
        '
        'Button391
        '
        Me.Button391.BackColor = System.Drawing.Color.Gray
        Me.Button391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button391.Enabled = False
        Me.Button391.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button391.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button391.ForeColor = System.Drawing.Color.White
        Me.Button391.Location = New System.Drawing.Point(570, 10)
        Me.Button391.Name = "Button391"
        Me.Button391.Size = New System.Drawing.Size(40, 25)
        Me.Button391.TabIndex = 304
        Me.Button391.Text = "10"
        Me.Button391.UseVisualStyleBackColor = False
        Me.Button391.Visible = False
        '
        'Button392
        '
        Me.Button392.BackColor = System.Drawing.Color.Gray
        Me.Button392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button392.Enabled = False
        Me.Button392.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button392.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button392.ForeColor = System.Drawing.Color.White
        Me.Button392.Location = New System.Drawing.Point(520, 10)
        Me.Button392.Name = "Button392"
        Me.Button392.Size = New System.Drawing.Size(40, 25)
        Me.Button392.TabIndex = 303
        Me.Button392.Text = "9"
        Me.Button392.UseVisualStyleBackColor = False
        Me.Button392.Visible = False
        '
        'Button393
        '
        Me.Button393.BackColor = System.Drawing.Color.Gray
        Me.Button393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button393.Enabled = False
        Me.Button393.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button393.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button393.ForeColor = System.Drawing.Color.White
        Me.Button393.Location = New System.Drawing.Point(470, 10)
        Me.Button393.Name = "Button393"
        Me.Button393.Size = New System.Drawing.Size(40, 25)
        Me.Button393.TabIndex = 302
        Me.Button393.Text = "8"
        Me.Button393.UseVisualStyleBackColor = False
        Me.Button393.Visible = False
        '
        'Button394
        '
        Me.Button394.BackColor = System.Drawing.Color.Gray
        Me.Button394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button394.Enabled = False
        Me.Button394.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button394.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button394.ForeColor = System.Drawing.Color.White
        Me.Button394.Location = New System.Drawing.Point(420, 10)
        Me.Button394.Name = "Button394"
        Me.Button394.Size = New System.Drawing.Size(40, 25)
        Me.Button394.TabIndex = 301
        Me.Button394.Text = "7"
        Me.Button394.UseVisualStyleBackColor = False
        Me.Button394.Visible = False
        '
        'Button395
        '
        Me.Button395.BackColor = System.Drawing.Color.Gray
        Me.Button395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button395.Enabled = False
        Me.Button395.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button395.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button395.ForeColor = System.Drawing.Color.White
        Me.Button395.Location = New System.Drawing.Point(370, 10)
        Me.Button395.Name = "Button395"
        Me.Button395.Size = New System.Drawing.Size(40, 25)
        Me.Button395.TabIndex = 300
        Me.Button395.Text = "6"
        Me.Button395.UseVisualStyleBackColor = False
        Me.Button395.Visible = False
        '
        'Button390
        '
        Me.Button390.BackColor = System.Drawing.Color.Gray
        Me.Button390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button390.Enabled = False
        Me.Button390.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button390.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button390.ForeColor = System.Drawing.Color.White
        Me.Button390.Location = New System.Drawing.Point(320, 10)
        Me.Button390.Name = "Button390"
        Me.Button390.Size = New System.Drawing.Size(40, 25)
        Me.Button390.TabIndex = 299
        Me.Button390.Text = "5"
        Me.Button390.UseVisualStyleBackColor = False
        Me.Button390.Visible = False
        '
        'Button389
        '
        Me.Button389.BackColor = System.Drawing.Color.Gray
        Me.Button389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button389.Enabled = False
        Me.Button389.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button389.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button389.ForeColor = System.Drawing.Color.White
        Me.Button389.Location = New System.Drawing.Point(270, 10)
        Me.Button389.Name = "Button389"
        Me.Button389.Size = New System.Drawing.Size(40, 25)
        Me.Button389.TabIndex = 298
        Me.Button389.Text = "4"
        Me.Button389.UseVisualStyleBackColor = False
        Me.Button389.Visible = False
        '
        'Button387
        '
        Me.Button387.BackColor = System.Drawing.Color.Gray
        Me.Button387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button387.Enabled = False
        Me.Button387.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button387.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button387.ForeColor = System.Drawing.Color.White
        Me.Button387.Location = New System.Drawing.Point(220, 10)
        Me.Button387.Name = "Button387"
        Me.Button387.Size = New System.Drawing.Size(40, 25)
        Me.Button387.TabIndex = 297
        Me.Button387.Text = "3"
        Me.Button387.UseVisualStyleBackColor = False
        Me.Button387.Visible = False
        '
        'Button383
        '
        Me.Button383.BackColor = System.Drawing.Color.Gray
        Me.Button383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button383.Enabled = False
        Me.Button383.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button383.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button383.ForeColor = System.Drawing.Color.White
        Me.Button383.Location = New System.Drawing.Point(170, 10)
        Me.Button383.Name = "Button383"
        Me.Button383.Size = New System.Drawing.Size(40, 25)
        Me.Button383.TabIndex = 296
        Me.Button383.Text = "2"
        Me.Button383.UseVisualStyleBackColor = False
        Me.Button383.Visible = False
        '
        'Button381
        '
        Me.Button381.BackColor = System.Drawing.Color.Gray
        Me.Button381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button381.Enabled = False
        Me.Button381.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button381.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button381.ForeColor = System.Drawing.Color.White
        Me.Button381.Location = New System.Drawing.Point(120, 10)
        Me.Button381.Name = "Button381"
        Me.Button381.Size = New System.Drawing.Size(40, 25)
        Me.Button381.TabIndex = 295
        Me.Button381.Text = "1"
        Me.Button381.UseVisualStyleBackColor = False
        Me.Button381.Visible = False
        '
        'ButtonLink0
        '
        Me.ButtonLink0.BackColor = System.Drawing.Color.Gray
        Me.ButtonLink0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLink0.Enabled = False
        Me.ButtonLink0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonLink0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLink0.ForeColor = System.Drawing.Color.White
        Me.ButtonLink0.Location = New System.Drawing.Point(70, 10)
        Me.ButtonLink0.Name = "ButtonLink0"
        Me.ButtonLink0.Size = New System.Drawing.Size(40, 25)
        Me.ButtonLink0.TabIndex = 294
        Me.ButtonLink0.Text = "联调"
        Me.ButtonLink0.UseVisualStyleBackColor = False
        Me.ButtonLink0.Visible = False
        '
        'ButtonDevice0
        '
        Me.ButtonDevice0.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonDevice0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDevice0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonDevice0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDevice0.ForeColor = System.Drawing.Color.White
        Me.ButtonDevice0.Location = New System.Drawing.Point(10, 10)
        Me.ButtonDevice0.Name = "ButtonDevice0"
        Me.ButtonDevice0.Size = New System.Drawing.Size(50, 25)
        Me.ButtonDevice0.TabIndex = 293
        Me.ButtonDevice0.Text = "1"
        Me.ButtonDevice0.UseVisualStyleBackColor = False
        Me.ButtonDevice0.Visible = False
        '
        'ComboBoxDeviceId
        '
        Me.ComboBoxDeviceId.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBoxDeviceId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDeviceId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxDeviceId.ForeColor = System.Drawing.Color.White
        Me.ComboBoxDeviceId.FormattingEnabled = True
        Me.ComboBoxDeviceId.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBoxDeviceId.Location = New System.Drawing.Point(545, 16)
        Me.ComboBoxDeviceId.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxDeviceId.Name = "ComboBoxDeviceId"
        Me.ComboBoxDeviceId.Size = New System.Drawing.Size(54, 20)
        Me.ComboBoxDeviceId.TabIndex = 279
        Me.ComboBoxDeviceId.Visible = False
        '
        'Connect
        '
        Me.Connect.ForeColor = System.Drawing.Color.Black
        Me.Connect.Location = New System.Drawing.Point(604, 16)
        Me.Connect.Margin = New System.Windows.Forms.Padding(2)
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(57, 21)
        Me.Connect.TabIndex = 250
        Me.Connect.Text = "连接"
        Me.Connect.UseVisualStyleBackColor = True
        Me.Connect.Visible = False
        '
        'SearchBt
        '
        Me.SearchBt.Enabled = False
        Me.SearchBt.ForeColor = System.Drawing.Color.Black
        Me.SearchBt.Location = New System.Drawing.Point(10, 20)
        Me.SearchBt.Margin = New System.Windows.Forms.Padding(2)
        Me.SearchBt.Name = "SearchBt"
        Me.SearchBt.Size = New System.Drawing.Size(67, 21)
        Me.SearchBt.TabIndex = 278
        Me.SearchBt.Text = "搜索设备"
        Me.SearchBt.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.SourceSelect)
        Me.GroupBox45.Controls.Add(Me.CheckBoxAuoMute)
        Me.GroupBox45.Controls.Add(Me.CheckBox46)
        Me.GroupBox45.Controls.Add(Me.GroupBox46)
        Me.GroupBox45.Controls.Add(Me.CheckBox15)
        Me.GroupBox45.Controls.Add(Me.CheckBox14)
        Me.GroupBox45.Controls.Add(Me.NowAnalogValue)
        Me.GroupBox45.Controls.Add(Me.Label695)
        Me.GroupBox45.Controls.Add(Me.CheckBoxAutoPowerOnSw)
        Me.GroupBox45.Controls.Add(Me.Label244)
        Me.GroupBox45.Controls.Add(Me.AutoStandbyTime)
        Me.GroupBox45.Controls.Add(Me.Label693)
        Me.GroupBox45.Controls.Add(Me.AnalogAutoMuteValue)
        Me.GroupBox45.Controls.Add(Me.Label692)
        Me.GroupBox45.Controls.Add(Me.CheckBoxAutoStandbySw)
        Me.GroupBox45.Location = New System.Drawing.Point(64, 22)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(722, 86)
        Me.GroupBox45.TabIndex = 283
        Me.GroupBox45.TabStop = False
        '
        'SourceSelect
        '
        Me.SourceSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SourceSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SourceSelect.ForeColor = System.Drawing.Color.White
        Me.SourceSelect.FormattingEnabled = True
        Me.SourceSelect.Items.AddRange(New Object() {"Analog", "Digital L", "Digital R"})
        Me.SourceSelect.Location = New System.Drawing.Point(101, 17)
        Me.SourceSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SourceSelect.Name = "SourceSelect"
        Me.SourceSelect.Size = New System.Drawing.Size(80, 20)
        Me.SourceSelect.TabIndex = 242
        '
        'CheckBoxAuoMute
        '
        Me.CheckBoxAuoMute.AutoSize = True
        Me.CheckBoxAuoMute.Checked = True
        Me.CheckBoxAuoMute.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAuoMute.ForeColor = System.Drawing.Color.White
        Me.CheckBoxAuoMute.Location = New System.Drawing.Point(478, 23)
        Me.CheckBoxAuoMute.Name = "CheckBoxAuoMute"
        Me.CheckBoxAuoMute.Size = New System.Drawing.Size(78, 16)
        Me.CheckBoxAuoMute.TabIndex = 278
        Me.CheckBoxAuoMute.Text = "Auto Mute"
        Me.CheckBoxAuoMute.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.ForeColor = System.Drawing.Color.White
        Me.CheckBox46.Location = New System.Drawing.Point(356, 56)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox46.TabIndex = 328
        Me.CheckBox46.Text = "动态EQ"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.CheckBoxWhiteNoiseTest)
        Me.GroupBox46.Controls.Add(Me.WhiteNoiseTestValue)
        Me.GroupBox46.Controls.Add(Me.Label672)
        Me.GroupBox46.Location = New System.Drawing.Point(472, 40)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(198, 39)
        Me.GroupBox46.TabIndex = 326
        Me.GroupBox46.TabStop = False
        '
        'CheckBoxWhiteNoiseTest
        '
        Me.CheckBoxWhiteNoiseTest.AutoSize = True
        Me.CheckBoxWhiteNoiseTest.ForeColor = System.Drawing.Color.White
        Me.CheckBoxWhiteNoiseTest.Location = New System.Drawing.Point(7, 15)
        Me.CheckBoxWhiteNoiseTest.Name = "CheckBoxWhiteNoiseTest"
        Me.CheckBoxWhiteNoiseTest.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxWhiteNoiseTest.TabIndex = 275
        Me.CheckBoxWhiteNoiseTest.Text = "White Noise Test"
        Me.CheckBoxWhiteNoiseTest.UseVisualStyleBackColor = True
        '
        'WhiteNoiseTestValue
        '
        Me.WhiteNoiseTestValue.Location = New System.Drawing.Point(127, 13)
        Me.WhiteNoiseTestValue.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.WhiteNoiseTestValue.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.WhiteNoiseTestValue.Name = "WhiteNoiseTestValue"
        Me.WhiteNoiseTestValue.Size = New System.Drawing.Size(45, 21)
        Me.WhiteNoiseTestValue.TabIndex = 276
        Me.WhiteNoiseTestValue.Value = New Decimal(New Integer() {45, 0, 0, -2147483648})
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.ForeColor = System.Drawing.Color.White
        Me.Label672.Location = New System.Drawing.Point(173, 18)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(17, 12)
        Me.Label672.TabIndex = 277
        Me.Label672.Text = "dB"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.ForeColor = System.Drawing.Color.White
        Me.CheckBox15.Location = New System.Drawing.Point(356, 24)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox15.TabIndex = 327
        Me.CheckBox15.Text = "待机关灯"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.ForeColor = System.Drawing.Color.White
        Me.CheckBox14.Location = New System.Drawing.Point(233, 24)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox14.TabIndex = 326
        Me.CheckBox14.Text = "开机关灯"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'NowAnalogValue
        '
        Me.NowAnalogValue.AutoSize = True
        Me.NowAnalogValue.ForeColor = System.Drawing.Color.White
        Me.NowAnalogValue.Location = New System.Drawing.Point(649, 28)
        Me.NowAnalogValue.Name = "NowAnalogValue"
        Me.NowAnalogValue.Size = New System.Drawing.Size(41, 12)
        Me.NowAnalogValue.TabIndex = 281
        Me.NowAnalogValue.Text = "-100.2"
        Me.NowAnalogValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NowAnalogValue.Visible = False
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.ForeColor = System.Drawing.Color.White
        Me.Label695.Location = New System.Drawing.Point(182, 56)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(29, 12)
        Me.Label695.TabIndex = 285
        Me.Label695.Text = "分钟"
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxAutoPowerOnSw
        '
        Me.CheckBoxAutoPowerOnSw.AutoSize = True
        Me.CheckBoxAutoPowerOnSw.Checked = True
        Me.CheckBoxAutoPowerOnSw.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoPowerOnSw.ForeColor = System.Drawing.Color.White
        Me.CheckBoxAutoPowerOnSw.Location = New System.Drawing.Point(233, 56)
        Me.CheckBoxAutoPowerOnSw.Name = "CheckBoxAutoPowerOnSw"
        Me.CheckBoxAutoPowerOnSw.Size = New System.Drawing.Size(108, 16)
        Me.CheckBoxAutoPowerOnSw.TabIndex = 289
        Me.CheckBoxAutoPowerOnSw.Text = "有信号自动开机"
        Me.CheckBoxAutoPowerOnSw.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(22, 20)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(83, 12)
        Me.Label244.TabIndex = 240
        Me.Label244.Text = "Main Source："
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoStandbyTime
        '
        Me.AutoStandbyTime.Location = New System.Drawing.Point(117, 50)
        Me.AutoStandbyTime.Maximum = New Decimal(New Integer() {14400, 0, 0, 0})
        Me.AutoStandbyTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AutoStandbyTime.Name = "AutoStandbyTime"
        Me.AutoStandbyTime.Size = New System.Drawing.Size(64, 21)
        Me.AutoStandbyTime.TabIndex = 283
        Me.AutoStandbyTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.ForeColor = System.Drawing.Color.White
        Me.Label693.Location = New System.Drawing.Point(649, 13)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(65, 12)
        Me.Label693.TabIndex = 282
        Me.Label693.Text = "实时参考值"
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label693.Visible = False
        '
        'AnalogAutoMuteValue
        '
        Me.AnalogAutoMuteValue.DecimalPlaces = 3
        Me.AnalogAutoMuteValue.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AnalogAutoMuteValue.Location = New System.Drawing.Point(578, 23)
        Me.AnalogAutoMuteValue.Maximum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.AnalogAutoMuteValue.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.AnalogAutoMuteValue.Name = "AnalogAutoMuteValue"
        Me.AnalogAutoMuteValue.Size = New System.Drawing.Size(65, 21)
        Me.AnalogAutoMuteValue.TabIndex = 279
        Me.AnalogAutoMuteValue.Value = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.AnalogAutoMuteValue.Visible = False
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.ForeColor = System.Drawing.Color.White
        Me.Label692.Location = New System.Drawing.Point(626, 28)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(35, 12)
        Me.Label692.TabIndex = 280
        Me.Label692.Text = "     "
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label692.Visible = False
        '
        'CheckBoxAutoStandbySw
        '
        Me.CheckBoxAutoStandbySw.AutoSize = True
        Me.CheckBoxAutoStandbySw.Checked = True
        Me.CheckBoxAutoStandbySw.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoStandbySw.ForeColor = System.Drawing.Color.White
        Me.CheckBoxAutoStandbySw.Location = New System.Drawing.Point(15, 53)
        Me.CheckBoxAutoStandbySw.Name = "CheckBoxAutoStandbySw"
        Me.CheckBoxAutoStandbySw.Size = New System.Drawing.Size(108, 16)
        Me.CheckBoxAutoStandbySw.TabIndex = 284
        Me.CheckBoxAutoStandbySw.Text = "自动待机时间："
        Me.CheckBoxAutoStandbySw.UseVisualStyleBackColor = True
        '
        'DigitalOutSelect
        '
        Me.DigitalOutSelect.AutoCompleteCustomSource.AddRange(New String() {"Analog", "Digital Bypass", "Digital"})
        Me.DigitalOutSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DigitalOutSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DigitalOutSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DigitalOutSelect.ForeColor = System.Drawing.Color.White
        Me.DigitalOutSelect.FormattingEnabled = True
        Me.DigitalOutSelect.Items.AddRange(New Object() {"Digital Bypass", "L：Digital R：Digital", "Analog Bypass"})
        Me.DigitalOutSelect.Location = New System.Drawing.Point(485, 88)
        Me.DigitalOutSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DigitalOutSelect.Name = "DigitalOutSelect"
        Me.DigitalOutSelect.Size = New System.Drawing.Size(106, 20)
        Me.DigitalOutSelect.TabIndex = 274
        Me.DigitalOutSelect.Visible = False
        '
        'Label658
        '
        Me.Label658.AutoSize = True
        Me.Label658.ForeColor = System.Drawing.Color.White
        Me.Label658.Location = New System.Drawing.Point(407, 91)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(83, 12)
        Me.Label658.TabIndex = 273
        Me.Label658.Text = "Digital Out："
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label658.Visible = False
        '
        'UsbWiFiSelect
        '
        Me.UsbWiFiSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.UsbWiFiSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UsbWiFiSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
