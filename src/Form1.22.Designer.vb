Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.Label321.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.White
        Me.Label321.Location = New System.Drawing.Point(258, 424)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(43, 17)
        Me.Label321.TabIndex = 231
        Me.Label321.Text = "-48dB"
        Me.Label321.Visible = False
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label322.Location = New System.Drawing.Point(298, 393)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(28, 8)
        Me.Label322.TabIndex = 230
        Me.Label322.Visible = False
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label323.Location = New System.Drawing.Point(298, 405)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(28, 8)
        Me.Label323.TabIndex = 229
        Me.Label323.Visible = False
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.White
        Me.Label324.Location = New System.Drawing.Point(258, 400)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(43, 17)
        Me.Label324.TabIndex = 228
        Me.Label324.Text = "-45dB"
        Me.Label324.Visible = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(28, 292)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(43, 17)
        Me.Label195.TabIndex = 213
        Me.Label195.Text = "-30dB"
        Me.Label195.Visible = False
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label325.Location = New System.Drawing.Point(298, 369)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(28, 8)
        Me.Label325.TabIndex = 227
        Me.Label325.Visible = False
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label326.Location = New System.Drawing.Point(298, 345)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(28, 8)
        Me.Label326.TabIndex = 226
        Me.Label326.Visible = False
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label327.Location = New System.Drawing.Point(298, 381)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(28, 8)
        Me.Label327.TabIndex = 225
        Me.Label327.Visible = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.White
        Me.Label328.Location = New System.Drawing.Point(258, 376)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(43, 17)
        Me.Label328.TabIndex = 224
        Me.Label328.Text = "-42dB"
        Me.Label328.Visible = False
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label329.Location = New System.Drawing.Point(298, 357)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(28, 8)
        Me.Label329.TabIndex = 223
        Me.Label329.Visible = False
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.White
        Me.Label330.Location = New System.Drawing.Point(258, 352)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(43, 17)
        Me.Label330.TabIndex = 222
        Me.Label330.Text = "-39dB"
        Me.Label330.Visible = False
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label331.Location = New System.Drawing.Point(298, 321)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(28, 8)
        Me.Label331.TabIndex = 221
        Me.Label331.Visible = False
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label332.Location = New System.Drawing.Point(298, 333)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(28, 8)
        Me.Label332.TabIndex = 220
        Me.Label332.Visible = False
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.White
        Me.Label333.Location = New System.Drawing.Point(258, 328)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(43, 17)
        Me.Label333.TabIndex = 219
        Me.Label333.Text = "-36dB"
        Me.Label333.Visible = False
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label334.Location = New System.Drawing.Point(298, 297)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(28, 8)
        Me.Label334.TabIndex = 218
        Me.Label334.Visible = False
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label335.Location = New System.Drawing.Point(298, 273)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(28, 8)
        Me.Label335.TabIndex = 217
        Me.Label335.Visible = False
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label336.Location = New System.Drawing.Point(298, 309)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(28, 8)
        Me.Label336.TabIndex = 216
        Me.Label336.Visible = False
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.White
        Me.Label337.Location = New System.Drawing.Point(258, 304)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(43, 17)
        Me.Label337.TabIndex = 215
        Me.Label337.Text = "-33dB"
        Me.Label337.Visible = False
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label338.Location = New System.Drawing.Point(298, 285)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(28, 8)
        Me.Label338.TabIndex = 214
        Me.Label338.Visible = False
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.White
        Me.Label339.Location = New System.Drawing.Point(258, 280)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(43, 17)
        Me.Label339.TabIndex = 213
        Me.Label339.Text = "-30dB"
        Me.Label339.Visible = False
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label340.Location = New System.Drawing.Point(298, 248)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(28, 8)
        Me.Label340.TabIndex = 212
        Me.Label340.Visible = False
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label341.Location = New System.Drawing.Point(298, 260)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(28, 8)
        Me.Label341.TabIndex = 211
        Me.Label341.Visible = False
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.White
        Me.Label342.Location = New System.Drawing.Point(258, 255)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(43, 17)
        Me.Label342.TabIndex = 210
        Me.Label342.Text = "-27dB"
        Me.Label342.Visible = False
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label343.Location = New System.Drawing.Point(298, 224)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(28, 8)
        Me.Label343.TabIndex = 209
        Me.Label343.Visible = False
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label344.Location = New System.Drawing.Point(298, 200)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(28, 8)
        Me.Label344.TabIndex = 208
        Me.Label344.Visible = False
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label345.Location = New System.Drawing.Point(298, 236)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(28, 8)
        Me.Label345.TabIndex = 207
        Me.Label345.Visible = False
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.White
        Me.Label346.Location = New System.Drawing.Point(258, 231)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(43, 17)
        Me.Label346.TabIndex = 206
        Me.Label346.Text = "-24dB"
        Me.Label346.Visible = False
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label347.Location = New System.Drawing.Point(298, 212)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(28, 8)
        Me.Label347.TabIndex = 205
        Me.Label347.Visible = False
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.White
        Me.Label348.Location = New System.Drawing.Point(258, 207)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(43, 17)
        Me.Label348.TabIndex = 204
        Me.Label348.Text = "-21dB"
        Me.Label348.Visible = False
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label349.Location = New System.Drawing.Point(298, 176)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(28, 8)
        Me.Label349.TabIndex = 203
        Me.Label349.Visible = False
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label350.Location = New System.Drawing.Point(298, 188)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(28, 8)
        Me.Label350.TabIndex = 202
        Me.Label350.Visible = False
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.White
        Me.Label351.Location = New System.Drawing.Point(258, 183)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(43, 17)
        Me.Label351.TabIndex = 201
        Me.Label351.Text = "-18dB"
        Me.Label351.Visible = False
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label352.Location = New System.Drawing.Point(187, 441)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(28, 8)
        Me.Label352.TabIndex = 200
        Me.Label352.Visible = False
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label353.Location = New System.Drawing.Point(187, 453)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(28, 8)
        Me.Label353.TabIndex = 199
        Me.Label353.Visible = False
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.White
        Me.Label354.Location = New System.Drawing.Point(162, 448)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(28, 17)
        Me.Label354.TabIndex = 198
        Me.Label354.Text = "SIG"
        Me.Label354.Visible = False
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label355.Location = New System.Drawing.Point(187, 417)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(28, 8)
        Me.Label355.TabIndex = 197
        Me.Label355.Visible = False
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label356.Location = New System.Drawing.Point(187, 429)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(28, 8)
        Me.Label356.TabIndex = 196
        Me.Label356.Visible = False
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.White
        Me.Label357.Location = New System.Drawing.Point(147, 424)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(43, 17)
        Me.Label357.TabIndex = 195
        Me.Label357.Text = "-48dB"
        Me.Label357.Visible = False
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label358.Location = New System.Drawing.Point(187, 393)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(28, 8)
        Me.Label358.TabIndex = 194
        Me.Label358.Visible = False
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label359.Location = New System.Drawing.Point(187, 405)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(28, 8)
        Me.Label359.TabIndex = 193
        Me.Label359.Visible = False
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.White
        Me.Label360.Location = New System.Drawing.Point(147, 400)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(43, 17)
        Me.Label360.TabIndex = 192
        Me.Label360.Text = "-45dB"
        Me.Label360.Visible = False
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label361.Location = New System.Drawing.Point(187, 369)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(28, 8)
        Me.Label361.TabIndex = 191
        Me.Label361.Visible = False
        '
        'Label362
        '
        Me.Label362.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label362.Location = New System.Drawing.Point(187, 345)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(28, 8)
        Me.Label362.TabIndex = 190
        Me.Label362.Visible = False
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label363.Location = New System.Drawing.Point(187, 381)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(28, 8)
        Me.Label363.TabIndex = 189
        Me.Label363.Visible = False
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.White
        Me.Label364.Location = New System.Drawing.Point(147, 376)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(43, 17)
        Me.Label364.TabIndex = 188
        Me.Label364.Text = "-42dB"
        Me.Label364.Visible = False
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label365.Location = New System.Drawing.Point(187, 357)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(28, 8)
        Me.Label365.TabIndex = 187
        Me.Label365.Visible = False
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.White
        Me.Label366.Location = New System.Drawing.Point(147, 352)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(43, 17)
        Me.Label366.TabIndex = 186
        Me.Label366.Text = "-39dB"
        Me.Label366.Visible = False
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label367.Location = New System.Drawing.Point(187, 321)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(28, 8)
        Me.Label367.TabIndex = 185
        Me.Label367.Visible = False
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label368.Location = New System.Drawing.Point(187, 333)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(28, 8)
        Me.Label368.TabIndex = 184
        Me.Label368.Visible = False
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.White
        Me.Label369.Location = New System.Drawing.Point(147, 328)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(43, 17)
        Me.Label369.TabIndex = 183
        Me.Label369.Text = "-36dB"
        Me.Label369.Visible = False
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label370.Location = New System.Drawing.Point(187, 297)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(28, 8)
        Me.Label370.TabIndex = 182
        Me.Label370.Visible = False
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label372.Location = New System.Drawing.Point(187, 273)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(28, 8)
        Me.Label372.TabIndex = 181
        Me.Label372.Visible = False
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label373.Location = New System.Drawing.Point(187, 309)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(28, 8)
        Me.Label373.TabIndex = 180
        Me.Label373.Visible = False
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.White
        Me.Label375.Location = New System.Drawing.Point(147, 304)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(43, 17)
        Me.Label375.TabIndex = 179
        Me.Label375.Text = "-33dB"
        Me.Label375.Visible = False
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label376.Location = New System.Drawing.Point(187, 285)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(28, 8)
        Me.Label376.TabIndex = 178
        Me.Label376.Visible = False
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.White
        Me.Label377.Location = New System.Drawing.Point(147, 280)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(43, 17)
        Me.Label377.TabIndex = 177
        Me.Label377.Text = "-30dB"
        Me.Label377.Visible = False
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label420.Location = New System.Drawing.Point(187, 248)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(28, 8)
        Me.Label420.TabIndex = 176
        Me.Label420.Visible = False
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label421.Location = New System.Drawing.Point(187, 260)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(28, 8)
        Me.Label421.TabIndex = 175
        Me.Label421.Visible = False
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.White
        Me.Label422.Location = New System.Drawing.Point(147, 255)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(43, 17)
        Me.Label422.TabIndex = 174
        Me.Label422.Text = "-27dB"
        Me.Label422.Visible = False
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label423.Location = New System.Drawing.Point(187, 224)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(28, 8)
        Me.Label423.TabIndex = 173
        Me.Label423.Visible = False
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label424.Location = New System.Drawing.Point(187, 200)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(28, 8)
        Me.Label424.TabIndex = 172
        Me.Label424.Visible = False
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label425.Location = New System.Drawing.Point(187, 236)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(28, 8)
        Me.Label425.TabIndex = 171
        Me.Label425.Visible = False
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label426.ForeColor = System.Drawing.Color.White
        Me.Label426.Location = New System.Drawing.Point(147, 231)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(43, 17)
        Me.Label426.TabIndex = 170
        Me.Label426.Text = "-24dB"
        Me.Label426.Visible = False
        '
        'Label427
        '
        Me.Label427.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label427.Location = New System.Drawing.Point(187, 212)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(28, 8)
        Me.Label427.TabIndex = 169
        Me.Label427.Visible = False
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label428.ForeColor = System.Drawing.Color.White
        Me.Label428.Location = New System.Drawing.Point(147, 207)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(43, 17)
        Me.Label428.TabIndex = 168
        Me.Label428.Text = "-21dB"
        Me.Label428.Visible = False
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label429.Location = New System.Drawing.Point(187, 176)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(28, 8)
        Me.Label429.TabIndex = 167
        Me.Label429.Visible = False
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label430.Location = New System.Drawing.Point(187, 188)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(28, 8)
        Me.Label430.TabIndex = 166
        Me.Label430.Visible = False
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.White
        Me.Label431.Location = New System.Drawing.Point(147, 183)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(43, 17)
        Me.Label431.TabIndex = 165
        Me.Label431.Text = "-18dB"
        Me.Label431.Visible = False
        '
        'Label472
        '
        Me.Label472.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label472.Location = New System.Drawing.Point(410, 152)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(28, 8)
        Me.Label472.TabIndex = 128
        Me.Label472.Visible = False
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label473.Location = New System.Drawing.Point(410, 128)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(28, 8)
        Me.Label473.TabIndex = 127
        Me.Label473.Visible = False
        '
        'Label474
        '
        Me.Label474.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label474.Location = New System.Drawing.Point(410, 104)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(28, 8)
        Me.Label474.TabIndex = 126
        Me.Label474.Visible = False
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label475.Location = New System.Drawing.Point(410, 80)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(28, 8)
        Me.Label475.TabIndex = 125
        Me.Label475.Visible = False
        '
        'Label477
        '
        Me.Label477.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label477.Location = New System.Drawing.Point(410, 164)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(28, 8)
        Me.Label477.TabIndex = 123
        Me.Label477.Visible = False
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label478.ForeColor = System.Drawing.Color.White
        Me.Label478.Location = New System.Drawing.Point(370, 159)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(43, 17)
        Me.Label478.TabIndex = 122
        Me.Label478.Text = "-15dB"
        Me.Label478.Visible = False
        '
        'Label479
        '
        Me.Label479.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label479.Location = New System.Drawing.Point(410, 140)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(28, 8)
        Me.Label479.TabIndex = 121
        Me.Label479.Visible = False
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.White
        Me.Label480.Location = New System.Drawing.Point(370, 135)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(43, 17)
        Me.Label480.TabIndex = 120
        Me.Label480.Text = "-12dB"
        Me.Label480.Visible = False
        '
        'Label481
        '
        Me.Label481.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label481.Location = New System.Drawing.Point(410, 116)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(28, 8)
        Me.Label481.TabIndex = 119
        Me.Label481.Visible = False
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.White
        Me.Label482.Location = New System.Drawing.Point(377, 111)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(36, 17)
        Me.Label482.TabIndex = 118
        Me.Label482.Text = "-9dB"
        Me.Label482.Visible = False
        '
        'Label483
        '
        Me.Label483.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.Label483.Location = New System.Drawing.Point(410, 92)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(28, 8)
        Me.Label483.TabIndex = 117
        Me.Label483.Visible = False
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label484.ForeColor = System.Drawing.Color.White
        Me.Label484.Location = New System.Drawing.Point(377, 87)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(36, 17)
        Me.Label484.TabIndex = 116
        Me.Label484.Text = "-6dB"
        Me.Label484.Visible = False
        '
        'Label485
        '
        Me.Label485.BackColor = System.Drawing.Color.LightGreen
        Me.Label485.Location = New System.Drawing.Point(410, 68)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(28, 8)
        Me.Label485.TabIndex = 115
        Me.Label485.Visible = False
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label503.ForeColor = System.Drawing.Color.White
        Me.Label503.Location = New System.Drawing.Point(377, 64)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(36, 17)
        Me.Label503.TabIndex = 114
        Me.Label503.Text = "-3dB"
        Me.Label503.Visible = False
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label504.Location = New System.Drawing.Point(410, 43)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(28, 8)
        Me.Label504.TabIndex = 113
        Me.Label504.Visible = False
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.White
        Me.Label505.Location = New System.Drawing.Point(378, 38)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(35, 17)
        Me.Label505.TabIndex = 112
        Me.Label505.Text = "CLIP"
        Me.Label505.Visible = False
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label506.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.White
        Me.Label506.Location = New System.Drawing.Point(369, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(90, 14)
        Me.Label506.TabIndex = 110
        Me.Label506.Text = "Output CH4"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label506.Visible = False
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label512.Location = New System.Drawing.Point(298, 152)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(28, 8)
        Me.Label512.TabIndex = 108
        Me.Label512.Visible = False
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label513.Location = New System.Drawing.Point(298, 128)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(28, 8)
        Me.Label513.TabIndex = 107
        Me.Label513.Visible = False
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label514.Location = New System.Drawing.Point(298, 104)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(28, 8)
        Me.Label514.TabIndex = 106
        Me.Label514.Visible = False
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label515.Location = New System.Drawing.Point(298, 80)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(28, 8)
        Me.Label515.TabIndex = 105
        Me.Label515.Visible = False
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label517.Location = New System.Drawing.Point(298, 164)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(28, 8)
        Me.Label517.TabIndex = 103
        Me.Label517.Visible = False
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.White
        Me.Label518.Location = New System.Drawing.Point(258, 159)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(43, 17)
        Me.Label518.TabIndex = 102
        Me.Label518.Text = "-15dB"
        Me.Label518.Visible = False
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label519.Location = New System.Drawing.Point(298, 140)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(28, 8)
        Me.Label519.TabIndex = 101
        Me.Label519.Visible = False
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.White
        Me.Label520.Location = New System.Drawing.Point(258, 135)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(43, 17)
        Me.Label520.TabIndex = 100
        Me.Label520.Text = "-12dB"
        Me.Label520.Visible = False
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label521.Location = New System.Drawing.Point(298, 116)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(28, 8)
        Me.Label521.TabIndex = 99
        Me.Label521.Visible = False
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.White
        Me.Label522.Location = New System.Drawing.Point(265, 111)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(36, 17)
        Me.Label522.TabIndex = 98
        Me.Label522.Text = "-9dB"
        Me.Label522.Visible = False
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label523.Location = New System.Drawing.Point(298, 92)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(28, 8)
        Me.Label523.TabIndex = 97
        Me.Label523.Visible = False
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.White
        Me.Label524.Location = New System.Drawing.Point(265, 87)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(36, 17)
        Me.Label524.TabIndex = 96
        Me.Label524.Text = "-6dB"
        Me.Label524.Visible = False
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.LimeGreen
        Me.Label525.Location = New System.Drawing.Point(298, 68)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(28, 8)
        Me.Label525.TabIndex = 95
        Me.Label525.Visible = False
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.White
        Me.Label526.Location = New System.Drawing.Point(265, 64)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(36, 17)
        Me.Label526.TabIndex = 94
        Me.Label526.Text = "-3dB"
        Me.Label526.Visible = False
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label527.Location = New System.Drawing.Point(298, 43)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(28, 8)
        Me.Label527.TabIndex = 93
        Me.Label527.Visible = False
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.White
        Me.Label528.Location = New System.Drawing.Point(266, 38)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(35, 17)
        Me.Label528.TabIndex = 92
        Me.Label528.Text = "CLIP"
        Me.Label528.Visible = False
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label529.Location = New System.Drawing.Point(187, 152)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(28, 8)
        Me.Label529.TabIndex = 91
        Me.Label529.Visible = False
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label530.Location = New System.Drawing.Point(187, 128)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(28, 8)
        Me.Label530.TabIndex = 90
        Me.Label530.Visible = False
        '
        'Label531
        '
        Me.Label531.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label531.Location = New System.Drawing.Point(187, 104)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(28, 8)
        Me.Label531.TabIndex = 89
        Me.Label531.Visible = False
        '
        'Label532
        '
        Me.Label532.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label532.Location = New System.Drawing.Point(187, 80)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(28, 8)
        Me.Label532.TabIndex = 88
        Me.Label532.Visible = False
        '
        'Label534
        '
        Me.Label534.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label534.Location = New System.Drawing.Point(187, 164)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(28, 8)
        Me.Label534.TabIndex = 86
        Me.Label534.Visible = False
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.White
        Me.Label535.Location = New System.Drawing.Point(147, 159)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(43, 17)
        Me.Label535.TabIndex = 85
        Me.Label535.Text = "-15dB"
        Me.Label535.Visible = False
        '
        'Label536
        '
        Me.Label536.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label536.Location = New System.Drawing.Point(187, 140)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(28, 8)
        Me.Label536.TabIndex = 84
        Me.Label536.Visible = False
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.White
        Me.Label537.Location = New System.Drawing.Point(147, 135)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(43, 17)
        Me.Label537.TabIndex = 83
        Me.Label537.Text = "-12dB"
        Me.Label537.Visible = False
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label538.Location = New System.Drawing.Point(187, 116)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(28, 8)
        Me.Label538.TabIndex = 82
        Me.Label538.Visible = False
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.White
        Me.Label539.Location = New System.Drawing.Point(154, 111)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(36, 17)
        Me.Label539.TabIndex = 81
        Me.Label539.Text = "-9dB"
        Me.Label539.Visible = False
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label540.Location = New System.Drawing.Point(187, 92)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(28, 8)
        Me.Label540.TabIndex = 80
        Me.Label540.Visible = False
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.White
        Me.Label541.Location = New System.Drawing.Point(154, 87)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(36, 17)
        Me.Label541.TabIndex = 79
        Me.Label541.Text = "-6dB"
        Me.Label541.Visible = False
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label542.Location = New System.Drawing.Point(187, 68)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(28, 8)
        Me.Label542.TabIndex = 78
        Me.Label542.Visible = False
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.White
        Me.Label543.Location = New System.Drawing.Point(154, 64)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(36, 17)
        Me.Label543.TabIndex = 77
        Me.Label543.Text = "-3dB"
        Me.Label543.Visible = False
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label544.Location = New System.Drawing.Point(187, 43)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(28, 8)
        Me.Label544.TabIndex = 76
        Me.Label544.Visible = False
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.White
        Me.Label545.Location = New System.Drawing.Point(155, 38)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(35, 17)
        Me.Label545.TabIndex = 75
        Me.Label545.Text = "CLIP"
        Me.Label545.Visible = False
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label563.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label563.ForeColor = System.Drawing.Color.White
        Me.Label563.Location = New System.Drawing.Point(259, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(90, 14)
        Me.Label563.TabIndex = 32
        Me.Label563.Text = "Output CH3"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label563.Visible = False
        '
        'Label565
        '
        Me.Label565.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label565.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.White
        Me.Label565.Location = New System.Drawing.Point(149, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(90, 14)
        Me.Label565.TabIndex = 29
        Me.Label565.Text = "Output CH2"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label565.Visible = False
        '
        'ReNameContextMenuStripPre1
        '
        Me.ReNameContextMenuStripPre1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre1})
        Me.ReNameContextMenuStripPre1.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre1.ShowImageMargin = False
        Me.ReNameContextMenuStripPre1.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre1
        '
        Me.ReNamePre1.ForeColor = System.Drawing.Color.White
        Me.ReNamePre1.Name = "ReNamePre1"
        Me.ReNamePre1.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre1.Text = "重命名"
        '
        'ReNameContextMenuStripPre2
        '
        Me.ReNameContextMenuStripPre2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre2})
        Me.ReNameContextMenuStripPre2.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre2.ShowImageMargin = False
        Me.ReNameContextMenuStripPre2.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre2
        '
        Me.ReNamePre2.ForeColor = System.Drawing.Color.White
        Me.ReNamePre2.Name = "ReNamePre2"
        Me.ReNamePre2.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre2.Text = "重命名"
        '
        'ReNameContextMenuStripPre3
        '
        Me.ReNameContextMenuStripPre3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre3.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre3})
        Me.ReNameContextMenuStripPre3.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre3.ShowImageMargin = False
        Me.ReNameContextMenuStripPre3.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre3
        '
        Me.ReNamePre3.ForeColor = System.Drawing.Color.White
        Me.ReNamePre3.Name = "ReNamePre3"
        Me.ReNamePre3.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre3.Text = "重命名"
        '
        'ReNameContextMenuStripPre4
        '
        Me.ReNameContextMenuStripPre4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre4.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre4})
        Me.ReNameContextMenuStripPre4.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre4.ShowImageMargin = False
        Me.ReNameContextMenuStripPre4.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre4
        '
        Me.ReNamePre4.ForeColor = System.Drawing.Color.White
        Me.ReNamePre4.Name = "ReNamePre4"
        Me.ReNamePre4.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre4.Text = "重命名"
        '
        'TimerForWiFi
        '
        Me.TimerForWiFi.Enabled = True
        '
        'DeviceInfo
        '
        Me.DeviceInfo.BackColor = System.Drawing.Color.Transparent
        Me.DeviceInfo.ForeColor = System.Drawing.Color.Red
        Me.DeviceInfo.Location = New System.Drawing.Point(832, 30)
        Me.DeviceInfo.Name = "DeviceInfo"
        Me.DeviceInfo.Size = New System.Drawing.Size(168, 30)
        Me.DeviceInfo.TabIndex = 249
        Me.DeviceInfo.Text = "XPro_V1.00"
        Me.DeviceInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button268
        '
        Me.Button268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button268.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button268.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button268.ForeColor = System.Drawing.Color.White
        Me.Button268.Location = New System.Drawing.Point(874, 69)
        Me.Button268.Name = "Button268"
        Me.Button268.Size = New System.Drawing.Size(70, 23)
        Me.Button268.TabIndex = 250
        Me.Button268.Text = "CH9"
        Me.Button268.UseVisualStyleBackColor = True
        Me.Button268.Visible = False
        '
        'Button269
        '
        Me.Button269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button269.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button269.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button269.ForeColor = System.Drawing.Color.White
        Me.Button269.Location = New System.Drawing.Point(943, 69)
        Me.Button269.Name = "Button269"
        Me.Button269.Size = New System.Drawing.Size(70, 23)
        Me.Button269.TabIndex = 251
        Me.Button269.Text = "CH10"
        Me.Button269.UseVisualStyleBackColor = True
        Me.Button269.Visible = False
        '
        'Button270
        '
        Me.Button270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button270.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button270.ForeColor = System.Drawing.Color.White
        Me.Button270.Location = New System.Drawing.Point(1012, 69)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(70, 23)
        Me.Button270.TabIndex = 252
        Me.Button270.Text = "CH11"
        Me.Button270.UseVisualStyleBackColor = True
        Me.Button270.Visible = False
        '
        'Button271
        '
        Me.Button271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button271.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button271.ForeColor = System.Drawing.Color.White
        Me.Button271.Location = New System.Drawing.Point(1081, 69)
        Me.Button271.Name = "Button271"
        Me.Button271.Size = New System.Drawing.Size(70, 23)
        Me.Button271.TabIndex = 253
        Me.Button271.Text = "CH12"
        Me.Button271.UseVisualStyleBackColor = True
        Me.Button271.Visible = False
        '
        'GroupBoxFir
        '
        Me.GroupBoxFir.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxFir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxFir.Controls.Add(Me.FirPictureBox)
        Me.GroupBoxFir.Controls.Add(Me.FirPanel)
        Me.GroupBoxFir.Controls.Add(Me.Panel82)
        Me.GroupBoxFir.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxFir.Name = "GroupBoxFir"
        Me.GroupBoxFir.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxFir.TabIndex = 254
        Me.GroupBoxFir.TabStop = False
        '
        'FirPictureBox
        '
        Me.FirPictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.FirPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FirPictureBox.Location = New System.Drawing.Point(231, 13)
        Me.FirPictureBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FirPictureBox.Name = "FirPictureBox"
        Me.FirPictureBox.Size = New System.Drawing.Size(847, 348)
        Me.FirPictureBox.TabIndex = 13
        Me.FirPictureBox.TabStop = False
        Me.FirPictureBox.WaitOnLoad = True
        '
        'FirPanel
        '
        Me.FirPanel.AutoScroll = True
        Me.FirPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirPanel.Controls.Add(Me.GroupBox39)
        Me.FirPanel.Controls.Add(Me.GroupBox38)
        Me.FirPanel.Controls.Add(Me.GroupBox19)
        Me.FirPanel.Controls.Add(Me.GroupBox37)
        Me.FirPanel.Location = New System.Drawing.Point(231, 366)
        Me.FirPanel.Name = "FirPanel"
        Me.FirPanel.Size = New System.Drawing.Size(847, 187)
        Me.FirPanel.TabIndex = 80
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.NumericUpDown323)
        Me.GroupBox39.Controls.Add(Me.Label684)
        Me.GroupBox39.Controls.Add(Me.Button361)
        Me.GroupBox39.Controls.Add(Me.Label685)
        Me.GroupBox39.Controls.Add(Me.ComboBox43)
        Me.GroupBox39.Controls.Add(Me.Button362)
        Me.GroupBox39.Controls.Add(Me.Label686)
        Me.GroupBox39.Controls.Add(Me.Button363)
        Me.GroupBox39.Controls.Add(Me.ComboBox44)
        Me.GroupBox39.Controls.Add(Me.Label687)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown324)
        Me.GroupBox39.Controls.Add(Me.Label688)
        Me.GroupBox39.Controls.Add(Me.ComboBox45)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown325)
        Me.GroupBox39.Controls.Add(Me.Label689)
        Me.GroupBox39.Controls.Add(Me.Label690)
        Me.GroupBox39.ForeColor = System.Drawing.Color.White
        Me.GroupBox39.Location = New System.Drawing.Point(770, 5)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox39.Size = New System.Drawing.Size(250, 152)
        Me.GroupBox39.TabIndex = 74
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "CH4"
        '
        'NumericUpDown323
        '
        Me.NumericUpDown323.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown323.DecimalPlaces = 1
        Me.NumericUpDown323.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown323.Location = New System.Drawing.Point(115, 118)
        Me.NumericUpDown323.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown323.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown323.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown323.Name = "NumericUpDown323"
        Me.NumericUpDown323.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown323.TabIndex = 83
        Me.NumericUpDown323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown323.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label684
        '
        Me.Label684.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label684.ForeColor = System.Drawing.Color.White
        Me.Label684.Location = New System.Drawing.Point(118, 98)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(55, 20)
        Me.Label684.TabIndex = 82
        Me.Label684.Text = "ALT.(dB)"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button361
        '
        Me.Button361.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button361.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button361.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button361.ForeColor = System.Drawing.Color.White
        Me.Button361.Location = New System.Drawing.Point(190, 116)
        Me.Button361.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(55, 23)
        Me.Button361.TabIndex = 81
        Me.Button361.Text = "Store"
        Me.Button361.UseVisualStyleBackColor = False
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.ForeColor = System.Drawing.Color.White
        Me.Label685.Location = New System.Drawing.Point(129, 35)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(29, 12)
        Me.Label685.TabIndex = 75
        Me.Label685.Text = "2048"
        '
        'ComboBox43
        '
        Me.ComboBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox43.ForeColor = System.Drawing.Color.White
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"Rectangular", "Tukey", "Triangular", "Hanning", "Hamming", "Blackman", "Kaiser", "BlackMan-Harris", "BlackMan Nuttall", "Nuttall"})
        Me.ComboBox43.Location = New System.Drawing.Point(5, 118)
        Me.ComboBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox43.TabIndex = 71
        '
        'Button362
        '
        Me.Button362.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button362.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button362.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button362.ForeColor = System.Drawing.Color.White
        Me.Button362.Location = New System.Drawing.Point(190, 73)
        Me.Button362.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(55, 23)
        Me.Button362.TabIndex = 22
        Me.Button362.Text = "Export"
        Me.Button362.UseVisualStyleBackColor = False
        '
        'Label686
        '
        Me.Label686.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label686.ForeColor = System.Drawing.Color.White
        Me.Label686.Location = New System.Drawing.Point(17, 97)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(80, 20)
        Me.Label686.TabIndex = 70
        Me.Label686.Text = "Window Type"
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button363
        '
        Me.Button363.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button363.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button363.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button363.ForeColor = System.Drawing.Color.White
        Me.Button363.Location = New System.Drawing.Point(190, 29)
        Me.Button363.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(55, 23)
        Me.Button363.TabIndex = 21
        Me.Button363.Text = "Import"
        Me.Button363.UseVisualStyleBackColor = False
        '
        'ComboBox44
        '
        Me.ComboBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox44.ForeColor = System.Drawing.Color.White
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"128", "256", "384", "512", "640", "768", "896", "1024", "1152", "1280", "1408", "1536", "1664", "1792", "1920", "2048", "2304", "2560"})
        Me.ComboBox44.Location = New System.Drawing.Point(115, 31)
        Me.ComboBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(70, 20)
        Me.ComboBox44.TabIndex = 65
        '
        'Label687
        '
        Me.Label687.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label687.ForeColor = System.Drawing.Color.White
        Me.Label687.Location = New System.Drawing.Point(111, 54)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(55, 20)
        Me.Label687.TabIndex = 69
        Me.Label687.Text = "LPF(Hz)"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown324
        '
        Me.NumericUpDown324.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown324.DecimalPlaces = 1
        Me.NumericUpDown324.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown324.Location = New System.Drawing.Point(5, 74)
        Me.NumericUpDown324.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown324.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown324.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown324.Name = "NumericUpDown324"
        Me.NumericUpDown324.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown324.TabIndex = 58
        Me.NumericUpDown324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown324.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label688
        '
        Me.Label688.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label688.ForeColor = System.Drawing.Color.White
        Me.Label688.Location = New System.Drawing.Point(111, 11)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(60, 20)
        Me.Label688.TabIndex = 59
        Me.Label688.Text = "Num.Taps"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox45
        '
        Me.ComboBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox45.ForeColor = System.Drawing.Color.White
    End Sub

End Class
