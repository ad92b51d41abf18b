Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Me.Label560.Location = New System.Drawing.Point(568, 64)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(36, 17)
        Me.Label560.TabIndex = 36
        Me.Label560.Text = "-3dB"
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.White
        Me.Label558.Location = New System.Drawing.Point(568, 87)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(36, 17)
        Me.Label558.TabIndex = 38
        Me.Label558.Text = "-6dB"
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.White
        Me.Label556.Location = New System.Drawing.Point(568, 111)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(36, 17)
        Me.Label556.TabIndex = 40
        Me.Label556.Text = "-9dB"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.White
        Me.Label434.Location = New System.Drawing.Point(576, 448)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(28, 17)
        Me.Label434.TabIndex = 162
        Me.Label434.Text = "SIG"
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.White
        Me.Label554.Location = New System.Drawing.Point(561, 135)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(43, 17)
        Me.Label554.TabIndex = 42
        Me.Label554.Text = "-12dB"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label437.ForeColor = System.Drawing.Color.White
        Me.Label437.Location = New System.Drawing.Point(561, 424)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(43, 17)
        Me.Label437.TabIndex = 159
        Me.Label437.Text = "-48dB"
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.White
        Me.Label552.Location = New System.Drawing.Point(561, 159)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(43, 17)
        Me.Label552.TabIndex = 44
        Me.Label552.Text = "-15dB"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.White
        Me.Label440.Location = New System.Drawing.Point(561, 400)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(43, 17)
        Me.Label440.TabIndex = 156
        Me.Label440.Text = "-45dB"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.White
        Me.Label471.Location = New System.Drawing.Point(561, 183)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(43, 17)
        Me.Label471.TabIndex = 129
        Me.Label471.Text = "-18dB"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.White
        Me.Label444.Location = New System.Drawing.Point(561, 376)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(43, 17)
        Me.Label444.TabIndex = 152
        Me.Label444.Text = "-42dB"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.White
        Me.Label446.Location = New System.Drawing.Point(561, 352)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(43, 17)
        Me.Label446.TabIndex = 150
        Me.Label446.Text = "-39dB"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.White
        Me.Label464.Location = New System.Drawing.Point(561, 207)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(43, 17)
        Me.Label464.TabIndex = 132
        Me.Label464.Text = "-21dB"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.White
        Me.Label462.Location = New System.Drawing.Point(561, 231)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(43, 17)
        Me.Label462.TabIndex = 134
        Me.Label462.Text = "-24dB"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.White
        Me.Label449.Location = New System.Drawing.Point(561, 328)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(43, 17)
        Me.Label449.TabIndex = 147
        Me.Label449.Text = "-36dB"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.White
        Me.Label458.Location = New System.Drawing.Point(561, 255)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(43, 17)
        Me.Label458.TabIndex = 138
        Me.Label458.Text = "-27dB"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.White
        Me.Label453.Location = New System.Drawing.Point(561, 304)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(43, 17)
        Me.Label453.TabIndex = 143
        Me.Label453.Text = "-33dB"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label455.ForeColor = System.Drawing.Color.White
        Me.Label455.Location = New System.Drawing.Point(561, 280)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(43, 17)
        Me.Label455.TabIndex = 141
        Me.Label455.Text = "-30dB"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label411)
        Me.GroupBox15.Controls.Add(Me.Label467)
        Me.GroupBox15.Controls.Add(Me.Label465)
        Me.GroupBox15.Controls.Add(Me.Label168)
        Me.GroupBox15.Controls.Add(Me.Label418)
        Me.GroupBox15.Controls.Add(Me.Label169)
        Me.GroupBox15.Controls.Add(Me.Label416)
        Me.GroupBox15.Controls.Add(Me.Label171)
        Me.GroupBox15.Controls.Add(Me.Label172)
        Me.GroupBox15.Controls.Add(Me.Label414)
        Me.GroupBox15.Controls.Add(Me.Label174)
        Me.GroupBox15.Controls.Add(Me.Label412)
        Me.GroupBox15.Controls.Add(Me.Label175)
        Me.GroupBox15.Controls.Add(Me.Label410)
        Me.GroupBox15.Controls.Add(Me.Label409)
        Me.GroupBox15.Controls.Add(Me.Label177)
        Me.GroupBox15.Controls.Add(Me.Label408)
        Me.GroupBox15.Controls.Add(Me.Label178)
        Me.GroupBox15.Controls.Add(Me.Label407)
        Me.GroupBox15.Controls.Add(Me.Label179)
        Me.GroupBox15.Controls.Add(Me.Label206)
        Me.GroupBox15.Controls.Add(Me.Label181)
        Me.GroupBox15.Controls.Add(Me.Label205)
        Me.GroupBox15.Controls.Add(Me.Label183)
        Me.GroupBox15.Controls.Add(Me.Label203)
        Me.GroupBox15.Controls.Add(Me.Label184)
        Me.GroupBox15.Controls.Add(Me.Label201)
        Me.GroupBox15.Controls.Add(Me.Label190)
        Me.GroupBox15.Controls.Add(Me.Label200)
        Me.GroupBox15.Controls.Add(Me.Label191)
        Me.GroupBox15.Controls.Add(Me.Label199)
        Me.GroupBox15.Controls.Add(Me.Label192)
        Me.GroupBox15.Controls.Add(Me.Label197)
        Me.GroupBox15.Controls.Add(Me.Label194)
        Me.GroupBox15.Controls.Add(Me.Label196)
        Me.GroupBox15.Controls.Add(Me.Label476)
        Me.GroupBox15.Controls.Add(Me.Label371)
        Me.GroupBox15.Controls.Add(Me.Label569)
        Me.GroupBox15.Controls.Add(Me.Label516)
        Me.GroupBox15.Controls.Add(Me.Label468)
        Me.GroupBox15.Controls.Add(Me.Label533)
        Me.GroupBox15.Controls.Add(Me.Label466)
        Me.GroupBox15.Controls.Add(Me.Label574)
        Me.GroupBox15.Controls.Add(Me.Label573)
        Me.GroupBox15.Controls.Add(Me.Label419)
        Me.GroupBox15.Controls.Add(Me.Label572)
        Me.GroupBox15.Controls.Add(Me.Label258)
        Me.GroupBox15.Controls.Add(Me.Label259)
        Me.GroupBox15.Controls.Add(Me.Label417)
        Me.GroupBox15.Controls.Add(Me.Label260)
        Me.GroupBox15.Controls.Add(Me.Label170)
        Me.GroupBox15.Controls.Add(Me.Label261)
        Me.GroupBox15.Controls.Add(Me.Label262)
        Me.GroupBox15.Controls.Add(Me.Label263)
        Me.GroupBox15.Controls.Add(Me.Label415)
        Me.GroupBox15.Controls.Add(Me.Label269)
        Me.GroupBox15.Controls.Add(Me.Label270)
        Me.GroupBox15.Controls.Add(Me.Label271)
        Me.GroupBox15.Controls.Add(Me.Label173)
        Me.GroupBox15.Controls.Add(Me.Label272)
        Me.GroupBox15.Controls.Add(Me.Label413)
        Me.GroupBox15.Controls.Add(Me.Label273)
        Me.GroupBox15.Controls.Add(Me.Label274)
        Me.GroupBox15.Controls.Add(Me.Label292)
        Me.GroupBox15.Controls.Add(Me.Label293)
        Me.GroupBox15.Controls.Add(Me.Label294)
        Me.GroupBox15.Controls.Add(Me.Label176)
        Me.GroupBox15.Controls.Add(Me.Label295)
        Me.GroupBox15.Controls.Add(Me.Label296)
        Me.GroupBox15.Controls.Add(Me.Label297)
        Me.GroupBox15.Controls.Add(Me.Label298)
        Me.GroupBox15.Controls.Add(Me.Label299)
        Me.GroupBox15.Controls.Add(Me.Label300)
        Me.GroupBox15.Controls.Add(Me.Label301)
        Me.GroupBox15.Controls.Add(Me.Label207)
        Me.GroupBox15.Controls.Add(Me.Label302)
        Me.GroupBox15.Controls.Add(Me.Label180)
        Me.GroupBox15.Controls.Add(Me.Label303)
        Me.GroupBox15.Controls.Add(Me.Label304)
        Me.GroupBox15.Controls.Add(Me.Label305)
        Me.GroupBox15.Controls.Add(Me.Label306)
        Me.GroupBox15.Controls.Add(Me.Label182)
        Me.GroupBox15.Controls.Add(Me.Label307)
        Me.GroupBox15.Controls.Add(Me.Label204)
        Me.GroupBox15.Controls.Add(Me.Label308)
        Me.GroupBox15.Controls.Add(Me.Label309)
        Me.GroupBox15.Controls.Add(Me.Label310)
        Me.GroupBox15.Controls.Add(Me.Label311)
        Me.GroupBox15.Controls.Add(Me.Label202)
        Me.GroupBox15.Controls.Add(Me.Label312)
        Me.GroupBox15.Controls.Add(Me.Label189)
        Me.GroupBox15.Controls.Add(Me.Label313)
        Me.GroupBox15.Controls.Add(Me.Label314)
        Me.GroupBox15.Controls.Add(Me.Label315)
        Me.GroupBox15.Controls.Add(Me.Label316)
        Me.GroupBox15.Controls.Add(Me.Label317)
        Me.GroupBox15.Controls.Add(Me.Label318)
        Me.GroupBox15.Controls.Add(Me.Label319)
        Me.GroupBox15.Controls.Add(Me.Label198)
        Me.GroupBox15.Controls.Add(Me.Label320)
        Me.GroupBox15.Controls.Add(Me.Label193)
        Me.GroupBox15.Controls.Add(Me.Label321)
        Me.GroupBox15.Controls.Add(Me.Label322)
        Me.GroupBox15.Controls.Add(Me.Label323)
        Me.GroupBox15.Controls.Add(Me.Label324)
        Me.GroupBox15.Controls.Add(Me.Label195)
        Me.GroupBox15.Controls.Add(Me.Label325)
        Me.GroupBox15.Controls.Add(Me.Label326)
        Me.GroupBox15.Controls.Add(Me.Label327)
        Me.GroupBox15.Controls.Add(Me.Label328)
        Me.GroupBox15.Controls.Add(Me.Label329)
        Me.GroupBox15.Controls.Add(Me.Label330)
        Me.GroupBox15.Controls.Add(Me.Label331)
        Me.GroupBox15.Controls.Add(Me.Label332)
        Me.GroupBox15.Controls.Add(Me.Label333)
        Me.GroupBox15.Controls.Add(Me.Label334)
        Me.GroupBox15.Controls.Add(Me.Label335)
        Me.GroupBox15.Controls.Add(Me.Label336)
        Me.GroupBox15.Controls.Add(Me.Label337)
        Me.GroupBox15.Controls.Add(Me.Label338)
        Me.GroupBox15.Controls.Add(Me.Label339)
        Me.GroupBox15.Controls.Add(Me.Label340)
        Me.GroupBox15.Controls.Add(Me.Label341)
        Me.GroupBox15.Controls.Add(Me.Label342)
        Me.GroupBox15.Controls.Add(Me.Label343)
        Me.GroupBox15.Controls.Add(Me.Label344)
        Me.GroupBox15.Controls.Add(Me.Label345)
        Me.GroupBox15.Controls.Add(Me.Label346)
        Me.GroupBox15.Controls.Add(Me.Label347)
        Me.GroupBox15.Controls.Add(Me.Label348)
        Me.GroupBox15.Controls.Add(Me.Label349)
        Me.GroupBox15.Controls.Add(Me.Label350)
        Me.GroupBox15.Controls.Add(Me.Label351)
        Me.GroupBox15.Controls.Add(Me.Label352)
        Me.GroupBox15.Controls.Add(Me.Label353)
        Me.GroupBox15.Controls.Add(Me.Label354)
        Me.GroupBox15.Controls.Add(Me.Label355)
        Me.GroupBox15.Controls.Add(Me.Label356)
        Me.GroupBox15.Controls.Add(Me.Label357)
        Me.GroupBox15.Controls.Add(Me.Label358)
        Me.GroupBox15.Controls.Add(Me.Label359)
        Me.GroupBox15.Controls.Add(Me.Label360)
        Me.GroupBox15.Controls.Add(Me.Label361)
        Me.GroupBox15.Controls.Add(Me.Label362)
        Me.GroupBox15.Controls.Add(Me.Label363)
        Me.GroupBox15.Controls.Add(Me.Label364)
        Me.GroupBox15.Controls.Add(Me.Label365)
        Me.GroupBox15.Controls.Add(Me.Label366)
        Me.GroupBox15.Controls.Add(Me.Label367)
        Me.GroupBox15.Controls.Add(Me.Label368)
        Me.GroupBox15.Controls.Add(Me.Label369)
        Me.GroupBox15.Controls.Add(Me.Label370)
        Me.GroupBox15.Controls.Add(Me.Label372)
        Me.GroupBox15.Controls.Add(Me.Label373)
        Me.GroupBox15.Controls.Add(Me.Label375)
        Me.GroupBox15.Controls.Add(Me.Label376)
        Me.GroupBox15.Controls.Add(Me.Label377)
        Me.GroupBox15.Controls.Add(Me.Label420)
        Me.GroupBox15.Controls.Add(Me.Label421)
        Me.GroupBox15.Controls.Add(Me.Label422)
        Me.GroupBox15.Controls.Add(Me.Label423)
        Me.GroupBox15.Controls.Add(Me.Label424)
        Me.GroupBox15.Controls.Add(Me.Label425)
        Me.GroupBox15.Controls.Add(Me.Label426)
        Me.GroupBox15.Controls.Add(Me.Label427)
        Me.GroupBox15.Controls.Add(Me.Label428)
        Me.GroupBox15.Controls.Add(Me.Label429)
        Me.GroupBox15.Controls.Add(Me.Label430)
        Me.GroupBox15.Controls.Add(Me.Label431)
        Me.GroupBox15.Controls.Add(Me.Label472)
        Me.GroupBox15.Controls.Add(Me.Label473)
        Me.GroupBox15.Controls.Add(Me.Label474)
        Me.GroupBox15.Controls.Add(Me.Label475)
        Me.GroupBox15.Controls.Add(Me.Label477)
        Me.GroupBox15.Controls.Add(Me.Label478)
        Me.GroupBox15.Controls.Add(Me.Label479)
        Me.GroupBox15.Controls.Add(Me.Label480)
        Me.GroupBox15.Controls.Add(Me.Label481)
        Me.GroupBox15.Controls.Add(Me.Label482)
        Me.GroupBox15.Controls.Add(Me.Label483)
        Me.GroupBox15.Controls.Add(Me.Label484)
        Me.GroupBox15.Controls.Add(Me.Label485)
        Me.GroupBox15.Controls.Add(Me.Label503)
        Me.GroupBox15.Controls.Add(Me.Label504)
        Me.GroupBox15.Controls.Add(Me.Label505)
        Me.GroupBox15.Controls.Add(Me.Label506)
        Me.GroupBox15.Controls.Add(Me.Label512)
        Me.GroupBox15.Controls.Add(Me.Label513)
        Me.GroupBox15.Controls.Add(Me.Label514)
        Me.GroupBox15.Controls.Add(Me.Label515)
        Me.GroupBox15.Controls.Add(Me.Label517)
        Me.GroupBox15.Controls.Add(Me.Label518)
        Me.GroupBox15.Controls.Add(Me.Label519)
        Me.GroupBox15.Controls.Add(Me.Label520)
        Me.GroupBox15.Controls.Add(Me.Label521)
        Me.GroupBox15.Controls.Add(Me.Label522)
        Me.GroupBox15.Controls.Add(Me.Label523)
        Me.GroupBox15.Controls.Add(Me.Label524)
        Me.GroupBox15.Controls.Add(Me.Label525)
        Me.GroupBox15.Controls.Add(Me.Label526)
        Me.GroupBox15.Controls.Add(Me.Label527)
        Me.GroupBox15.Controls.Add(Me.Label528)
        Me.GroupBox15.Controls.Add(Me.Label529)
        Me.GroupBox15.Controls.Add(Me.Label530)
        Me.GroupBox15.Controls.Add(Me.Label531)
        Me.GroupBox15.Controls.Add(Me.Label532)
        Me.GroupBox15.Controls.Add(Me.Label534)
        Me.GroupBox15.Controls.Add(Me.Label535)
        Me.GroupBox15.Controls.Add(Me.Label536)
        Me.GroupBox15.Controls.Add(Me.Label537)
        Me.GroupBox15.Controls.Add(Me.Label538)
        Me.GroupBox15.Controls.Add(Me.Label539)
        Me.GroupBox15.Controls.Add(Me.Label540)
        Me.GroupBox15.Controls.Add(Me.Label541)
        Me.GroupBox15.Controls.Add(Me.Label542)
        Me.GroupBox15.Controls.Add(Me.Label543)
        Me.GroupBox15.Controls.Add(Me.Label544)
        Me.GroupBox15.Controls.Add(Me.Label545)
        Me.GroupBox15.Controls.Add(Me.Label563)
        Me.GroupBox15.Controls.Add(Me.Label565)
        Me.GroupBox15.Location = New System.Drawing.Point(856, 30)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Size = New System.Drawing.Size(142, 492)
        Me.GroupBox15.TabIndex = 43
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Visible = False
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label411.Location = New System.Drawing.Point(68, 68)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(28, 8)
        Me.Label411.TabIndex = 104
        Me.Label411.Visible = False
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label467.Location = New System.Drawing.Point(68, 55)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(28, 8)
        Me.Label467.TabIndex = 93
        Me.Label467.Visible = False
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label465.Location = New System.Drawing.Point(68, 80)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(28, 8)
        Me.Label465.TabIndex = 95
        Me.Label465.Visible = False
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label168.Location = New System.Drawing.Point(68, 453)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(28, 8)
        Me.Label168.TabIndex = 236
        Me.Label168.Visible = False
        '
        'Label418
        '
        Me.Label418.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label418.Location = New System.Drawing.Point(68, 104)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(28, 8)
        Me.Label418.TabIndex = 97
        Me.Label418.Visible = False
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label169.Location = New System.Drawing.Point(68, 465)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(28, 8)
        Me.Label169.TabIndex = 235
        Me.Label169.Visible = False
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label416.Location = New System.Drawing.Point(68, 128)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(28, 8)
        Me.Label416.TabIndex = 99
        Me.Label416.Visible = False
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label171.Location = New System.Drawing.Point(68, 429)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(28, 8)
        Me.Label171.TabIndex = 233
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label172.Location = New System.Drawing.Point(68, 441)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(28, 8)
        Me.Label172.TabIndex = 232
        Me.Label172.Visible = False
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label414.Location = New System.Drawing.Point(68, 152)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(28, 8)
        Me.Label414.TabIndex = 101
        Me.Label414.Visible = False
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label174.Location = New System.Drawing.Point(68, 405)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(28, 8)
        Me.Label174.TabIndex = 230
        Me.Label174.Visible = False
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label412.Location = New System.Drawing.Point(68, 176)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(28, 8)
        Me.Label412.TabIndex = 103
        Me.Label412.Visible = False
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label175.Location = New System.Drawing.Point(68, 417)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(28, 8)
        Me.Label175.TabIndex = 229
        Me.Label175.Visible = False
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label410.Location = New System.Drawing.Point(68, 92)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(28, 8)
        Me.Label410.TabIndex = 105
        Me.Label410.Visible = False
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label409.Location = New System.Drawing.Point(68, 116)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(28, 8)
        Me.Label409.TabIndex = 106
        Me.Label409.Visible = False
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label177.Location = New System.Drawing.Point(68, 381)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(28, 8)
        Me.Label177.TabIndex = 227
        Me.Label177.Visible = False
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label408.Location = New System.Drawing.Point(68, 140)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(28, 8)
        Me.Label408.TabIndex = 107
        Me.Label408.Visible = False
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label178.Location = New System.Drawing.Point(68, 357)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(28, 8)
        Me.Label178.TabIndex = 226
        Me.Label178.Visible = False
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label407.Location = New System.Drawing.Point(68, 164)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(28, 8)
        Me.Label407.TabIndex = 108
        Me.Label407.Visible = False
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label179.Location = New System.Drawing.Point(68, 393)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(28, 8)
        Me.Label179.TabIndex = 225
        Me.Label179.Visible = False
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label206.Location = New System.Drawing.Point(68, 200)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(28, 8)
        Me.Label206.TabIndex = 202
        Me.Label206.Visible = False
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label181.Location = New System.Drawing.Point(68, 369)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(28, 8)
        Me.Label181.TabIndex = 223
        Me.Label181.Visible = False
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label205.Location = New System.Drawing.Point(68, 188)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(28, 8)
        Me.Label205.TabIndex = 203
        Me.Label205.Visible = False
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label183.Location = New System.Drawing.Point(68, 333)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(28, 8)
        Me.Label183.TabIndex = 221
        Me.Label183.Visible = False
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label203.Location = New System.Drawing.Point(68, 224)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(28, 8)
        Me.Label203.TabIndex = 205
        Me.Label203.Visible = False
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label184.Location = New System.Drawing.Point(68, 345)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(28, 8)
        Me.Label184.TabIndex = 220
        Me.Label184.Visible = False
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label201.Location = New System.Drawing.Point(68, 248)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(28, 8)
        Me.Label201.TabIndex = 207
        Me.Label201.Visible = False
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label190.Location = New System.Drawing.Point(68, 309)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(28, 8)
        Me.Label190.TabIndex = 218
        Me.Label190.Visible = False
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label200.Location = New System.Drawing.Point(68, 212)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(28, 8)
        Me.Label200.TabIndex = 208
        Me.Label200.Visible = False
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label191.Location = New System.Drawing.Point(68, 285)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(28, 8)
        Me.Label191.TabIndex = 217
        Me.Label191.Visible = False
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label199.Location = New System.Drawing.Point(68, 236)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 8)
        Me.Label199.TabIndex = 209
        Me.Label199.Visible = False
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label192.Location = New System.Drawing.Point(68, 321)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(28, 8)
        Me.Label192.TabIndex = 216
        Me.Label192.Visible = False
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label197.Location = New System.Drawing.Point(68, 272)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(28, 8)
        Me.Label197.TabIndex = 211
        Me.Label197.Visible = False
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label194.Location = New System.Drawing.Point(68, 297)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(28, 8)
        Me.Label194.TabIndex = 214
        Me.Label194.Visible = False
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label196.Location = New System.Drawing.Point(68, 260)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(28, 8)
        Me.Label196.TabIndex = 212
        Me.Label196.Visible = False
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label476.Location = New System.Drawing.Point(410, 56)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(28, 8)
        Me.Label476.TabIndex = 124
        Me.Label476.Visible = False
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label371.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.White
        Me.Label371.Location = New System.Drawing.Point(36, 12)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(80, 14)
        Me.Label371.TabIndex = 32
        Me.Label371.Text = "Input CH3"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label371.Visible = False
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.White
        Me.Label569.Location = New System.Drawing.Point(40, 63)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(31, 17)
        Me.Label569.TabIndex = 275
        Me.Label569.Text = "0dB"
        Me.Label569.Visible = False
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label516.Location = New System.Drawing.Point(298, 56)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(28, 8)
        Me.Label516.TabIndex = 104
        Me.Label516.Visible = False
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.White
        Me.Label468.Location = New System.Drawing.Point(36, 50)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(35, 17)
        Me.Label468.TabIndex = 92
        Me.Label468.Text = "CLIP"
        Me.Label468.Visible = False
        '
        'Label533
        '
        Me.Label533.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label533.Location = New System.Drawing.Point(187, 56)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(28, 8)
        Me.Label533.TabIndex = 87
        Me.Label533.Visible = False
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.White
        Me.Label466.Location = New System.Drawing.Point(35, 76)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(36, 17)
        Me.Label466.TabIndex = 94
        Me.Label466.Text = "-3dB"
        Me.Label466.Visible = False
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.White
        Me.Label574.Location = New System.Drawing.Point(382, 51)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(31, 17)
        Me.Label574.TabIndex = 278
        Me.Label574.Text = "0dB"
        Me.Label574.Visible = False
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.White
        Me.Label573.Location = New System.Drawing.Point(270, 51)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(31, 17)
        Me.Label573.TabIndex = 277
        Me.Label573.Text = "0dB"
        Me.Label573.Visible = False
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.White
        Me.Label419.Location = New System.Drawing.Point(35, 99)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(36, 17)
        Me.Label419.TabIndex = 96
        Me.Label419.Text = "-6dB"
        Me.Label419.Visible = False
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.White
        Me.Label572.Location = New System.Drawing.Point(158, 51)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(31, 17)
        Me.Label572.TabIndex = 276
        Me.Label572.Text = "0dB"
        Me.Label572.Visible = False
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label258.Location = New System.Drawing.Point(410, 441)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(28, 8)
        Me.Label258.TabIndex = 272
        Me.Label258.Visible = False
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label259.Location = New System.Drawing.Point(410, 453)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(28, 8)
        Me.Label259.TabIndex = 271
        Me.Label259.Visible = False
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.White
        Me.Label417.Location = New System.Drawing.Point(35, 123)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(36, 17)
        Me.Label417.TabIndex = 98
        Me.Label417.Text = "-9dB"
        Me.Label417.Visible = False
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(385, 448)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(28, 17)
        Me.Label260.TabIndex = 270
        Me.Label260.Text = "SIG"
        Me.Label260.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(43, 460)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(28, 17)
        Me.Label170.TabIndex = 234
        Me.Label170.Text = "SIG"
        Me.Label170.Visible = False
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label261.Location = New System.Drawing.Point(410, 417)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(28, 8)
        Me.Label261.TabIndex = 269
        Me.Label261.Visible = False
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label262.Location = New System.Drawing.Point(410, 429)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(28, 8)
        Me.Label262.TabIndex = 268
        Me.Label262.Visible = False
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Location = New System.Drawing.Point(370, 424)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(43, 17)
        Me.Label263.TabIndex = 267
        Me.Label263.Text = "-48dB"
        Me.Label263.Visible = False
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.White
        Me.Label415.Location = New System.Drawing.Point(28, 147)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(43, 17)
        Me.Label415.TabIndex = 100
        Me.Label415.Text = "-12dB"
        Me.Label415.Visible = False
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label269.Location = New System.Drawing.Point(410, 393)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(28, 8)
        Me.Label269.TabIndex = 266
        Me.Label269.Visible = False
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label270.Location = New System.Drawing.Point(410, 405)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(28, 8)
        Me.Label270.TabIndex = 265
        Me.Label270.Visible = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.White
        Me.Label271.Location = New System.Drawing.Point(370, 400)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(43, 17)
        Me.Label271.TabIndex = 264
        Me.Label271.Text = "-45dB"
        Me.Label271.Visible = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(28, 436)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(43, 17)
        Me.Label173.TabIndex = 231
        Me.Label173.Text = "-48dB"
        Me.Label173.Visible = False
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label272.Location = New System.Drawing.Point(410, 369)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(28, 8)
        Me.Label272.TabIndex = 263
        Me.Label272.Visible = False
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.White
        Me.Label413.Location = New System.Drawing.Point(28, 171)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(43, 17)
        Me.Label413.TabIndex = 102
        Me.Label413.Text = "-15dB"
        Me.Label413.Visible = False
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label273.Location = New System.Drawing.Point(410, 345)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(28, 8)
        Me.Label273.TabIndex = 262
        Me.Label273.Visible = False
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label274.Location = New System.Drawing.Point(410, 381)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(28, 8)
        Me.Label274.TabIndex = 261
        Me.Label274.Visible = False
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Location = New System.Drawing.Point(370, 376)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(43, 17)
        Me.Label292.TabIndex = 260
        Me.Label292.Text = "-42dB"
        Me.Label292.Visible = False
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label293.Location = New System.Drawing.Point(410, 357)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(28, 8)
        Me.Label293.TabIndex = 259
        Me.Label293.Visible = False
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.White
        Me.Label294.Location = New System.Drawing.Point(370, 352)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(43, 17)
        Me.Label294.TabIndex = 258
        Me.Label294.Text = "-39dB"
        Me.Label294.Visible = False
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(28, 412)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(43, 17)
        Me.Label176.TabIndex = 228
        Me.Label176.Text = "-45dB"
        Me.Label176.Visible = False
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label295.Location = New System.Drawing.Point(410, 321)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(28, 8)
        Me.Label295.TabIndex = 257
        Me.Label295.Visible = False
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label296.Location = New System.Drawing.Point(410, 333)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(28, 8)
        Me.Label296.TabIndex = 256
        Me.Label296.Visible = False
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(370, 328)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(43, 17)
        Me.Label297.TabIndex = 255
        Me.Label297.Text = "-36dB"
        Me.Label297.Visible = False
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label298.Location = New System.Drawing.Point(410, 297)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(28, 8)
        Me.Label298.TabIndex = 254
        Me.Label298.Visible = False
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label299.Location = New System.Drawing.Point(410, 273)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(28, 8)
        Me.Label299.TabIndex = 253
        Me.Label299.Visible = False
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label300.Location = New System.Drawing.Point(410, 309)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(28, 8)
        Me.Label300.TabIndex = 252
        Me.Label300.Visible = False
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.White
        Me.Label301.Location = New System.Drawing.Point(370, 304)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(43, 17)
        Me.Label301.TabIndex = 251
        Me.Label301.Text = "-33dB"
        Me.Label301.Visible = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(28, 195)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(43, 17)
        Me.Label207.TabIndex = 201
        Me.Label207.Text = "-18dB"
        Me.Label207.Visible = False
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label302.Location = New System.Drawing.Point(410, 285)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(28, 8)
        Me.Label302.TabIndex = 250
        Me.Label302.Visible = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(28, 388)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(43, 17)
        Me.Label180.TabIndex = 224
        Me.Label180.Text = "-42dB"
        Me.Label180.Visible = False
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.White
        Me.Label303.Location = New System.Drawing.Point(370, 280)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(43, 17)
        Me.Label303.TabIndex = 249
        Me.Label303.Text = "-30dB"
        Me.Label303.Visible = False
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label304.Location = New System.Drawing.Point(410, 248)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(28, 8)
        Me.Label304.TabIndex = 248
        Me.Label304.Visible = False
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label305.Location = New System.Drawing.Point(410, 260)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(28, 8)
        Me.Label305.TabIndex = 247
        Me.Label305.Visible = False
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.White
        Me.Label306.Location = New System.Drawing.Point(370, 255)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(43, 17)
        Me.Label306.TabIndex = 246
        Me.Label306.Text = "-27dB"
        Me.Label306.Visible = False
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(28, 364)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(43, 17)
        Me.Label182.TabIndex = 222
        Me.Label182.Text = "-39dB"
        Me.Label182.Visible = False
        '
        'Label307
        '
        Me.Label307.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label307.Location = New System.Drawing.Point(410, 224)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(28, 8)
        Me.Label307.TabIndex = 245
        Me.Label307.Visible = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(28, 219)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(43, 17)
        Me.Label204.TabIndex = 204
        Me.Label204.Text = "-21dB"
        Me.Label204.Visible = False
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label308.Location = New System.Drawing.Point(410, 200)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(28, 8)
        Me.Label308.TabIndex = 244
        Me.Label308.Visible = False
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label309.Location = New System.Drawing.Point(410, 236)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(28, 8)
        Me.Label309.TabIndex = 243
        Me.Label309.Visible = False
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.White
        Me.Label310.Location = New System.Drawing.Point(370, 231)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(43, 17)
        Me.Label310.TabIndex = 242
        Me.Label310.Text = "-24dB"
        Me.Label310.Visible = False
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label311.Location = New System.Drawing.Point(410, 212)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(28, 8)
        Me.Label311.TabIndex = 241
        Me.Label311.Visible = False
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(28, 243)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(43, 17)
        Me.Label202.TabIndex = 206
        Me.Label202.Text = "-24dB"
        Me.Label202.Visible = False
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.White
        Me.Label312.Location = New System.Drawing.Point(370, 207)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(43, 17)
        Me.Label312.TabIndex = 240
        Me.Label312.Text = "-21dB"
        Me.Label312.Visible = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(28, 340)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(43, 17)
        Me.Label189.TabIndex = 219
        Me.Label189.Text = "-36dB"
        Me.Label189.Visible = False
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label313.Location = New System.Drawing.Point(410, 176)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(28, 8)
        Me.Label313.TabIndex = 239
        Me.Label313.Visible = False
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label314.Location = New System.Drawing.Point(410, 188)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(28, 8)
        Me.Label314.TabIndex = 238
        Me.Label314.Visible = False
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.White
        Me.Label315.Location = New System.Drawing.Point(370, 183)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(43, 17)
        Me.Label315.TabIndex = 237
        Me.Label315.Text = "-18dB"
        Me.Label315.Visible = False
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label316.Location = New System.Drawing.Point(298, 441)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(28, 8)
        Me.Label316.TabIndex = 236
        Me.Label316.Visible = False
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label317.Location = New System.Drawing.Point(298, 453)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(28, 8)
        Me.Label317.TabIndex = 235
        Me.Label317.Visible = False
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.White
        Me.Label318.Location = New System.Drawing.Point(273, 448)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(28, 17)
        Me.Label318.TabIndex = 234
        Me.Label318.Text = "SIG"
        Me.Label318.Visible = False
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label319.Location = New System.Drawing.Point(298, 417)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(28, 8)
        Me.Label319.TabIndex = 233
        Me.Label319.Visible = False
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(28, 267)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(43, 17)
        Me.Label198.TabIndex = 210
        Me.Label198.Text = "-27dB"
        Me.Label198.Visible = False
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label320.Location = New System.Drawing.Point(298, 429)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(28, 8)
        Me.Label320.TabIndex = 232
        Me.Label320.Visible = False
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(28, 316)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(43, 17)
        Me.Label193.TabIndex = 215
        Me.Label193.Text = "-33dB"
        Me.Label193.Visible = False
        '
        'Label321
        '
        Me.Label321.AutoSize = True
    End Sub
End Class
