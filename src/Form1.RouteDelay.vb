' Drives a routing matrix and per-output delays by turning control changes into text messages
' passed to SendData. initRoute and initDelay fill control arrays whose index sets the device
' address, and attach shared handlers that find the sender's index and send it. Route buttons send
' "09xx" addresses, route volumes "08xx", delays "105x", and the bridge toggle "0604". The presets
' and bridge buttons change button text, colour, Enabled state and volume values directly. Volume
' changes made in code fire RouteVol_ValueChanged, so they are sent as well. initRoute must attach
' its handlers before the first RouteSetPre call.
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits Form

#Region "Route"
    ''' <summary>
    ''' Fills RouteBt, RouteVol and RoutePreBt, attaches one shared handler per array, then applies
    ''' preset 0 so the device starts from a known routing state.
    ''' </summary>
    Private Sub initRoute()
        '矩阵开关
        RouteBt(0) = Button0
        RouteBt(1) = Button7
        RouteBt(2) = Button11
        RouteBt(3) = Button15
        RouteBt(4) = Button139
        RouteBt(5) = Button136
        RouteBt(6) = Button133
        RouteBt(7) = Button130
        RouteBt(8) = Button267
        RouteBt(9) = Button264
        RouteBt(10) = Button261
        RouteBt(11) = Button258
        RouteBt(12) = Button235
        RouteBt(13) = Button232
        RouteBt(14) = Button229
        RouteBt(15) = Button226

        ' RouteSetPre walks this array with a stride of &H10 and RouteSetData with a stride of 4,
        ' so each run of 16 consecutive slots must keep its order.
        RouteBt(16) = Button1
        RouteBt(17) = Button6
        RouteBt(18) = Button10
        RouteBt(19) = Button14
        RouteBt(20) = Button124
        RouteBt(21) = Button125
        RouteBt(22) = Button126
        RouteBt(23) = Button127
        RouteBt(24) = Button252
        RouteBt(25) = Button253
        RouteBt(26) = Button254
        RouteBt(27) = Button255
        RouteBt(28) = Button220
        RouteBt(29) = Button221
        RouteBt(30) = Button222
        RouteBt(31) = Button223
        RouteBt(32) = Button2
        RouteBt(33) = Button5
        RouteBt(34) = Button9
        RouteBt(35) = Button13
        RouteBt(36) = Button138
        RouteBt(37) = Button135
        RouteBt(38) = Button132
        RouteBt(39) = Button129
        RouteBt(40) = Button266
        RouteBt(41) = Button263
        RouteBt(42) = Button260
        RouteBt(43) = Button257
        RouteBt(44) = Button234
        RouteBt(45) = Button231
        RouteBt(46) = Button228
        RouteBt(47) = Button225
        RouteBt(48) = Button3
        RouteBt(49) = Button4
        RouteBt(50) = Button8
        RouteBt(51) = Button12
        RouteBt(52) = Button137
        RouteBt(53) = Button134
        RouteBt(54) = Button131
        RouteBt(55) = Button128
        RouteBt(56) = Button265
        RouteBt(57) = Button262
        RouteBt(58) = Button259
        RouteBt(59) = Button256
        RouteBt(60) = Button233
        RouteBt(61) = Button230
        RouteBt(62) = Button227
        RouteBt(63) = Button224

        RouteBt(64) = Button107
        RouteBt(65) = Button102
        RouteBt(66) = Button99
        RouteBt(67) = Button96
        RouteBt(68) = Button123
        RouteBt(69) = Button120
        RouteBt(70) = Button117
        RouteBt(71) = Button114
        RouteBt(72) = Button251
        RouteBt(73) = Button248
        RouteBt(74) = Button245
        RouteBt(75) = Button242
        RouteBt(76) = Button219
        RouteBt(77) = Button216
        RouteBt(78) = Button213
        RouteBt(79) = Button210
        RouteBt(80) = Button90
        RouteBt(81) = Button91
        RouteBt(82) = Button92
        RouteBt(83) = Button93
        RouteBt(84) = Button108
        RouteBt(85) = Button109
        RouteBt(86) = Button110
        RouteBt(87) = Button111
        RouteBt(88) = Button236
        RouteBt(89) = Button237
        RouteBt(90) = Button238
        RouteBt(91) = Button239
        RouteBt(92) = Button204
        RouteBt(93) = Button205
        RouteBt(94) = Button206
        RouteBt(95) = Button207
        RouteBt(96) = Button106
        RouteBt(97) = Button101
        RouteBt(98) = Button98
        RouteBt(99) = Button95
        RouteBt(100) = Button122
        RouteBt(101) = Button119
        RouteBt(102) = Button116
        RouteBt(103) = Button113
        RouteBt(104) = Button250
        RouteBt(105) = Button247
        RouteBt(106) = Button244
        RouteBt(107) = Button241
        RouteBt(108) = Button218
        RouteBt(109) = Button215
        RouteBt(110) = Button212
        RouteBt(111) = Button209
        RouteBt(112) = Button103
        RouteBt(113) = Button100
        RouteBt(114) = Button97
        RouteBt(115) = Button94
        RouteBt(116) = Button121
        RouteBt(117) = Button118
        RouteBt(118) = Button115
        RouteBt(119) = Button112
        RouteBt(120) = Button249
        RouteBt(121) = Button246
        RouteBt(122) = Button243
        RouteBt(123) = Button240
        RouteBt(124) = Button217
        RouteBt(125) = Button214
        RouteBt(126) = Button211
        RouteBt(127) = Button208

        RouteBt(128) = Button171
        RouteBt(129) = Button168
        RouteBt(130) = Button165
        RouteBt(131) = Button162
        RouteBt(132) = Button155
        RouteBt(133) = Button152
        RouteBt(134) = Button149
        RouteBt(135) = Button146
        RouteBt(136) = Button203
        RouteBt(137) = Button200
        RouteBt(138) = Button197
        RouteBt(139) = Button194
        RouteBt(140) = Button187
        RouteBt(141) = Button184
        RouteBt(142) = Button181
        RouteBt(143) = Button178
        RouteBt(144) = Button156
        RouteBt(145) = Button157
        RouteBt(146) = Button158
        RouteBt(147) = Button159
        RouteBt(148) = Button140
        RouteBt(149) = Button141
        RouteBt(150) = Button142
        RouteBt(151) = Button143
        RouteBt(152) = Button188
        RouteBt(153) = Button189
        RouteBt(154) = Button190
        RouteBt(155) = Button191
        RouteBt(156) = Button172
        RouteBt(157) = Button173
        RouteBt(158) = Button174
        RouteBt(159) = Button175
        RouteBt(160) = Button170
        RouteBt(161) = Button167
        RouteBt(162) = Button164
        RouteBt(163) = Button161
        RouteBt(164) = Button154
        RouteBt(165) = Button151
        RouteBt(166) = Button148
        RouteBt(167) = Button145
        RouteBt(168) = Button202
        RouteBt(169) = Button199
        RouteBt(170) = Button196
        RouteBt(171) = Button193
        RouteBt(172) = Button186
        RouteBt(173) = Button183
        RouteBt(174) = Button180
        RouteBt(175) = Button177
        RouteBt(176) = Button169
        RouteBt(177) = Button166
        RouteBt(178) = Button163
        RouteBt(179) = Button160
        RouteBt(180) = Button153
        RouteBt(181) = Button150
        RouteBt(182) = Button147
        RouteBt(183) = Button144
        RouteBt(184) = Button201
        RouteBt(185) = Button198
        RouteBt(186) = Button195
        RouteBt(187) = Button192
        RouteBt(188) = Button185
        RouteBt(189) = Button182
        RouteBt(190) = Button179
        RouteBt(191) = Button176

        '矩阵音量
        RouteVol(0) = NumericUpDown19
        RouteVol(1) = NumericUpDown26
        RouteVol(2) = NumericUpDown30
        RouteVol(3) = NumericUpDown34
        RouteVol(4) = NumericUpDown99
        RouteVol(5) = NumericUpDown95
        RouteVol(6) = NumericUpDown96
        RouteVol(7) = NumericUpDown97
        RouteVol(8) = NumericUpDown259
        RouteVol(9) = NumericUpDown255
        RouteVol(10) = NumericUpDown256
        RouteVol(11) = NumericUpDown257
        RouteVol(12) = NumericUpDown227
        RouteVol(13) = NumericUpDown223
        RouteVol(14) = NumericUpDown224
        RouteVol(15) = NumericUpDown225
        RouteVol(16) = NumericUpDown20
        RouteVol(17) = NumericUpDown25
        RouteVol(18) = NumericUpDown29
        RouteVol(19) = NumericUpDown33
        RouteVol(20) = NumericUpDown87
        RouteVol(21) = NumericUpDown89
        RouteVol(22) = NumericUpDown91
        RouteVol(23) = NumericUpDown93
        RouteVol(24) = NumericUpDown247
        RouteVol(25) = NumericUpDown249
        RouteVol(26) = NumericUpDown251
        RouteVol(27) = NumericUpDown253
        RouteVol(28) = NumericUpDown215
        RouteVol(29) = NumericUpDown217
        RouteVol(30) = NumericUpDown219
        RouteVol(31) = NumericUpDown221
        RouteVol(32) = NumericUpDown21
        RouteVol(33) = NumericUpDown24
        RouteVol(34) = NumericUpDown28
        RouteVol(35) = NumericUpDown32
        RouteVol(36) = NumericUpDown100
        RouteVol(37) = NumericUpDown90
        RouteVol(38) = NumericUpDown92
        RouteVol(39) = NumericUpDown94
        RouteVol(40) = NumericUpDown260
        RouteVol(41) = NumericUpDown250
        RouteVol(42) = NumericUpDown252
        RouteVol(43) = NumericUpDown254
        RouteVol(44) = NumericUpDown228
        RouteVol(45) = NumericUpDown218
        RouteVol(46) = NumericUpDown220
        RouteVol(47) = NumericUpDown222
        RouteVol(48) = NumericUpDown22
        RouteVol(49) = NumericUpDown23
        RouteVol(50) = NumericUpDown27
        RouteVol(51) = NumericUpDown31
        RouteVol(52) = NumericUpDown98
        RouteVol(53) = NumericUpDown88
        RouteVol(54) = NumericUpDown86
        RouteVol(55) = NumericUpDown85
        RouteVol(56) = NumericUpDown258
        RouteVol(57) = NumericUpDown248
        RouteVol(58) = NumericUpDown246
        RouteVol(59) = NumericUpDown245
        RouteVol(60) = NumericUpDown226
        RouteVol(61) = NumericUpDown216
        RouteVol(62) = NumericUpDown214
        RouteVol(63) = NumericUpDown213

        RouteVol(64) = NumericUpDown67
        RouteVol(65) = NumericUpDown63
        RouteVol(66) = NumericUpDown64
        RouteVol(67) = NumericUpDown65
        RouteVol(68) = NumericUpDown83
        RouteVol(69) = NumericUpDown79
        RouteVol(70) = NumericUpDown80
        RouteVol(71) = NumericUpDown81
        RouteVol(72) = NumericUpDown243
        RouteVol(73) = NumericUpDown239
        RouteVol(74) = NumericUpDown240
        RouteVol(75) = NumericUpDown241
        RouteVol(76) = NumericUpDown211
        RouteVol(77) = NumericUpDown207
        RouteVol(78) = NumericUpDown208
        RouteVol(79) = NumericUpDown209
        RouteVol(80) = NumericUpDown55
        RouteVol(81) = NumericUpDown57
        RouteVol(82) = NumericUpDown59
        RouteVol(83) = NumericUpDown61
        RouteVol(84) = NumericUpDown71
        RouteVol(85) = NumericUpDown73
        RouteVol(86) = NumericUpDown75
        RouteVol(87) = NumericUpDown77
        RouteVol(88) = NumericUpDown231
        RouteVol(89) = NumericUpDown233
        RouteVol(90) = NumericUpDown235
        RouteVol(91) = NumericUpDown237
        RouteVol(92) = NumericUpDown199
        RouteVol(93) = NumericUpDown201
        RouteVol(94) = NumericUpDown203
        RouteVol(95) = NumericUpDown205
        RouteVol(96) = NumericUpDown68
        RouteVol(97) = NumericUpDown58
        RouteVol(98) = NumericUpDown60
        RouteVol(99) = NumericUpDown62
        RouteVol(100) = NumericUpDown84
        RouteVol(101) = NumericUpDown74
        RouteVol(102) = NumericUpDown76
        RouteVol(103) = NumericUpDown78
        RouteVol(104) = NumericUpDown244
        RouteVol(105) = NumericUpDown234
        RouteVol(106) = NumericUpDown236
        RouteVol(107) = NumericUpDown238
        RouteVol(108) = NumericUpDown212
        RouteVol(109) = NumericUpDown202
        RouteVol(110) = NumericUpDown204
        RouteVol(111) = NumericUpDown206
        RouteVol(112) = NumericUpDown66
        RouteVol(113) = NumericUpDown56
        RouteVol(114) = NumericUpDown54
        RouteVol(115) = NumericUpDown53
        RouteVol(116) = NumericUpDown82
        RouteVol(117) = NumericUpDown72
        RouteVol(118) = NumericUpDown70
        RouteVol(119) = NumericUpDown69
        RouteVol(120) = NumericUpDown242
        RouteVol(121) = NumericUpDown232
        RouteVol(122) = NumericUpDown230
        RouteVol(123) = NumericUpDown229
        RouteVol(124) = NumericUpDown210
        RouteVol(125) = NumericUpDown200
        RouteVol(126) = NumericUpDown198
        RouteVol(127) = NumericUpDown197

        RouteVol(128) = NumericUpDown163
        RouteVol(129) = NumericUpDown159
        RouteVol(130) = NumericUpDown160
        RouteVol(131) = NumericUpDown161
        RouteVol(132) = NumericUpDown147
        RouteVol(133) = NumericUpDown143
        RouteVol(134) = NumericUpDown144
        RouteVol(135) = NumericUpDown145
        RouteVol(136) = NumericUpDown195
        RouteVol(137) = NumericUpDown191
        RouteVol(138) = NumericUpDown192
        RouteVol(139) = NumericUpDown193
        RouteVol(140) = NumericUpDown179
        RouteVol(141) = NumericUpDown175
        RouteVol(142) = NumericUpDown176
        RouteVol(143) = NumericUpDown177
        RouteVol(144) = NumericUpDown151
        RouteVol(145) = NumericUpDown153
        RouteVol(146) = NumericUpDown155
        RouteVol(147) = NumericUpDown157
        RouteVol(148) = NumericUpDown103
        RouteVol(149) = NumericUpDown137
        RouteVol(150) = NumericUpDown139
        RouteVol(151) = NumericUpDown141
        RouteVol(152) = NumericUpDown183
        RouteVol(153) = NumericUpDown185
        RouteVol(154) = NumericUpDown187
        RouteVol(155) = NumericUpDown189
        RouteVol(156) = NumericUpDown167
        RouteVol(157) = NumericUpDown169
        RouteVol(158) = NumericUpDown171
        RouteVol(159) = NumericUpDown173
        RouteVol(160) = NumericUpDown164
        RouteVol(161) = NumericUpDown154
        RouteVol(162) = NumericUpDown156
        RouteVol(163) = NumericUpDown158
        RouteVol(164) = NumericUpDown148
        RouteVol(165) = NumericUpDown138
        RouteVol(166) = NumericUpDown140
        RouteVol(167) = NumericUpDown142
        RouteVol(168) = NumericUpDown196
        RouteVol(169) = NumericUpDown186
        RouteVol(170) = NumericUpDown188
        RouteVol(171) = NumericUpDown190
        RouteVol(172) = NumericUpDown180
        RouteVol(173) = NumericUpDown170
        RouteVol(174) = NumericUpDown172
        RouteVol(175) = NumericUpDown174
        RouteVol(176) = NumericUpDown162
        RouteVol(177) = NumericUpDown152
        RouteVol(178) = NumericUpDown150
        RouteVol(179) = NumericUpDown149
        RouteVol(180) = NumericUpDown146
        RouteVol(181) = NumericUpDown136
        RouteVol(182) = NumericUpDown102
        RouteVol(183) = NumericUpDown101
        RouteVol(184) = NumericUpDown194
        RouteVol(185) = NumericUpDown184
        RouteVol(186) = NumericUpDown182
        RouteVol(187) = NumericUpDown181
        RouteVol(188) = NumericUpDown178
        RouteVol(189) = NumericUpDown168
        RouteVol(190) = NumericUpDown166
        RouteVol(191) = NumericUpDown165

        '矩阵路由预设
        RoutePreBt(0) = Button75
        RoutePreBt(1) = Button76
        RoutePreBt(2) = Button77
        RoutePreBt(3) = Button79
        RoutePreBt(4) = Button80
        RoutePreBt(5) = Button78

        Dim i As Integer
        For i = 0 To UBound(RouteBt)
            AddHandler RouteBt(i).Click, AddressOf RouteBt_Click
        Next

        ' ValueChanged handlers are attached before the preset below runs, so the volume values it
        ' changes are also sent to the device.
        For i = 0 To UBound(RouteVol)
            AddHandler RouteVol(i).ValueChanged, AddressOf RouteVol_ValueChanged
        Next

        For i = 0 To UBound(RoutePreBt)
            AddHandler RoutePreBt(i).Click, AddressOf RoutePreBt_Click
        Next

        ' Runs in code with no confirmation prompt. It clears the matrix and then applies the
        ' diagonal preset, sending one message per button plus one per volume that changes.
        RouteSetPre(RoutePreBt(0))
    End Sub

    ''' <summary>
    ''' Toggles the clicked crosspoint. Text equal to FontOn switches to FontOff with the Highlight
    ''' colour; any other text switches to FontOn with LimeGreen.
    ''' </summary>
    Private Sub RouteBt_Click(sender As Object, e As EventArgs)
        If sender.Text = FontOn Then
            sender.Text = FontOff
            sender.BackColor = SystemColors.Highlight
        Else
            sender.Text = FontOn
            sender.BackColor = Color.LimeGreen
        End If
        ' Must run after the text update, because RouteBt_Send reads sender.Text to choose between
        ' 1 and 0.
        RouteBt_Send(sender)
    End Sub

    ''' <summary>
    ''' Finds the sender's index in RouteBt and sends "&lt;address&gt; 00 01 &lt;state&gt;", where
    ''' state is 1 for FontOn and 0 otherwise.
    ''' </summary>
    Private Sub RouteBt_Send(sender As Object)
        Dim str As String
        Dim i As Integer
        str = ""
        For i = 0 To UBound(RouteBt)
            ' Matching is by GetHashCode and the loop has no Exit For, so the last matching slot
            ' wins. If nothing matches, str stays empty and only the suffix is sent.
            If RouteBt(i).GetHashCode = sender.GetHashCode Then
                ' Formats the address as four hex digits. For example, i = 17 gives &H911, so
                ' "0911", and the full message is "0911 00 01 1".
                str = String.Format("{0:X4}", &H900 + i)
            End If
        Next
        If sender.Text = FontOn Then
            SendData(str & " 00 01 1")
        Else
            SendData(str & " 00 01 0")
        End If
    End Sub

    ''' <summary>
    ''' Returns the first RouteBt index whose hash code matches the sender, or 255 when none does.
    ''' </summary>
    Public Function getRouteBtNum(sender As Object) As Int16
        getRouteBtNum = 255
        For i = 0 To UBound(RouteBt)
            If sender.GetHashCode = RouteBt(i).GetHashCode Then
                getRouteBtNum = i
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Runs for user edits and also for code that assigns Value, so each preset and bridge volume
    ''' change is sent from here.
    ''' </summary>
    Private Sub RouteVol_ValueChanged(sender As Object, e As EventArgs)
        Dim str As String
        Dim i As Integer
        str = ""
        For i = 0 To UBound(RouteVol)
            If RouteVol(i).GetHashCode = sender.GetHashCode Then
                str = String.Format("{0:X4}", &H800 + i)
            End If
        Next
        ' The value is joined as text, so -60 on RouteVol(0) sends "0800 00 01 -60".
        SendData(str & " 00 01 " & sender.Value)
    End Sub

    ''' <summary>
    ''' Same lookup as getRouteBtNum but over RouteVol: the first hash-code match, or 255.
    ''' </summary>
    Public Function getRouteVolNum(sender As Object) As Int16
        getRouteVolNum = 255
        For i = 0 To UBound(RouteVol)
            If sender.GetHashCode = RouteVol(i).GetHashCode Then
                getRouteVolNum = i
                Exit For
            End If
        Next
    End Function

    Private Sub RoutePreBt_Click(sender As Object, e As EventArgs)
        ' No is the default. Only Yes applies the preset.
        Dim answer As Object = MsgBox(setRoutePreMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, setRoutePreMsgBoxTitle)
        ' Any answer other than vbYes leaves the matrix untouched.
        If answer = vbYes Then RouteSetPre(sender)
    End Sub

    ''' <summary>
    ''' Always clears the whole matrix first, so a preset only adds crosspoints to an all-off state.
    ''' The sender is then matched against the preset buttons by hash code.
    ''' </summary>
    Private Sub RouteSetPre(sender As Object)
        Dim i As Integer
        RouteSetAllOff()
        Select Case sender.GetHashCode
            Case RoutePreBt(0).GetHashCode
                ' Turns on the diagonal index i * 17 for i from 0 to 11: 0, 17, 34 and so on up to
                ' 187.
                For i = 0 To 11
                    RouteBt(i * &H10 + i).Enabled = True
                    RouteBt(i * &H10 + i).Text = FontOn
                    RouteBt(i * &H10 + i).BackColor = Color.LimeGreen
                    ' RouteSetAllOff has just set -60, so setting 0 is a real change, and
                    ' ValueChanged sends the volume.
                    RouteVol(i * &H10 + i).Value = 0
                    RouteBt_Send(RouteBt(i * &H10 + i))
                Next
            Case RoutePreBt(1).GetHashCode
                RouteSetData(0)
            Case RoutePreBt(2).GetHashCode
                RouteSetData(1)
            Case RoutePreBt(3).GetHashCode
                RouteSetData(2)
            Case RoutePreBt(4).GetHashCode
                RouteSetData(3)
            ' This case has no statements, so this preset leaves the all-off state from
            ' RouteSetAllOff.
            Case RoutePreBt(5).GetHashCode

        End Select
    End Sub

    ''' <summary>
    ''' The bridge state is kept only in this button's BackColor: LimeGreen means bridged. Each
    ''' branch rewrites crosspoints 0 to 15 and sends each one.
    ''' </summary>
    Private Sub ButtonABbridge_Click(sender As Object, e As EventArgs) Handles ButtonABbridge.Click
        If sender.BackColor = Color.LimeGreen Then
            sender.BackColor = SystemColors.Highlight    '开
            ' Sends the bridge flag as 0 before resending the 16 crosspoints as enabled, off and
            ' at -60.
            SendData("0604 00 01 0")
            For i = 0 To 15
                RouteBt(i).Enabled = True
                RouteBt(i).Text = FontOff
                RouteBt(i).BackColor = SystemColors.Highlight
                RouteVol(i).Value = -60
                RouteBt_Send(RouteBt(i))
            Next
        Else
            sender.BackColor = Color.LimeGreen    '关
            SendData("0604 00 01 1")
            For i = 0 To 15
                ' While bridged, indices 0, 4, 9 and 13 are turned on at 0. All others are
                ' disabled and switched off so they cannot be clicked. The kept four are not
                ' re-enabled here, so they keep their current Enabled state.
                If i = 0 Or i = 4 Or i = 9 Or i = 13 Then
                    RouteBt(i).Text = FontOn
                    RouteBt(i).BackColor = Color.LimeGreen
                    RouteVol(i).Value = 0
                Else
                    RouteBt(i).Enabled = False
                    RouteBt(i).Text = FontOff
                    RouteBt(i).BackColor = SystemColors.Highlight
                    RouteVol(i).Value = -60
                End If
                RouteBt_Send(RouteBt(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Works like the A/B bridge but only on indices 8 to 15, turning on 9 and 13. It sends no
    ''' "0604" flag of its own.
    ''' </summary>
    Private Sub ButtonCDbridge_Click(sender As Object, e As EventArgs) Handles ButtonCDbridge.Click
        If sender.BackColor = Color.LimeGreen Then
            sender.BackColor = SystemColors.Highlight    '开
            For i = 8 To 15
                RouteBt(i).Enabled = True
                RouteBt(i).Text = FontOff
                RouteBt(i).BackColor = SystemColors.Highlight
                RouteVol(i).Value = -60
                RouteBt_Send(RouteBt(i))
            Next
        Else
            sender.BackColor = Color.LimeGreen    '关
            For i = 8 To 15
                If i = 8 + 1 Or i = 8 + 4 + 1 Then    '9,13
                    RouteBt(i).Text = FontOn
                    RouteBt(i).BackColor = Color.LimeGreen
                    RouteVol(i).Value = 0
                Else
                    RouteBt(i).Enabled = False
                    RouteBt(i).Text = FontOff
                    RouteBt(i).BackColor = SystemColors.Highlight
                    RouteVol(i).Value = -60
                End If
                RouteBt_Send(RouteBt(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Resets both bridge indicators and sends the bridge flag as 0. It then enables, switches off
    ''' and sets every crosspoint to -60, sending each button. Volumes already at -60 raise no
    ''' ValueChanged and are not resent. RouteVol must be at least as long as RouteBt.
    ''' </summary>
    Private Sub RouteSetAllOff()
        ButtonABbridge.BackColor = SystemColors.Highlight    'A/B桥接
        ButtonCDbridge.BackColor = SystemColors.Highlight    'C/D桥接
        SendData("0604 00 01 0")
        For i = 0 To UBound(RouteBt)
            RouteBt(i).Enabled = True
            RouteBt(i).Text = FontOff
            RouteBt(i).BackColor = SystemColors.Highlight
            RouteVol(i).Value = -60
            RouteBt_Send(RouteBt(i))
        Next
    End Sub

    ''' <summary>
    ''' Turns on four crosspoints spaced 4 apart, starting at index. For example, index 3 turns on
    ''' 3, 7, 11 and 15. It does not touch Enabled and relies on RouteSetAllOff having enabled every
    ''' button first.
    ''' </summary>
    Private Sub RouteSetData(index As Int16)
        RouteBt(index).Text = FontOn
        RouteBt(index).BackColor = Color.LimeGreen
        RouteVol(index).Value = 0
        RouteBt_Send(RouteBt(index))
        RouteBt(index + &H4).Text = FontOn
        RouteBt(index + &H4).BackColor = Color.LimeGreen
        RouteVol(index + &H4).Value = 0
        RouteBt_Send(RouteBt(index + &H4))
        RouteBt(index + &H4 + &H4).Text = FontOn
        RouteBt(index + &H4 + &H4).BackColor = Color.LimeGreen
        RouteVol(index + &H4 + &H4).Value = 0
        RouteBt_Send(RouteBt(index + &H4 + &H4))
        RouteBt(index + &H4 + &H4 + &H4).Text = FontOn
        RouteBt(index + &H4 + &H4 + &H4).BackColor = Color.LimeGreen
        RouteVol(index + &H4 + &H4 + &H4).Value = 0
        RouteBt_Send(RouteBt(index + &H4 + &H4 + &H4))
    End Sub

#End Region

#Region "Delay"
    ''' <summary>
    ''' Fills DelayValue and DelayLabel, selects the first delay unit, clears DelayTimeMs and
    ''' attaches the shared delay handler.
    ''' </summary>
    Private Sub initDelay()
        ' DelayValue(i) is sent as address &H1050 + i, so the array order sets the device address.
        DelayValue(0) = NumericUpDown35
        DelayValue(1) = NumericUpDown36
        DelayValue(2) = NumericUpDown37
        DelayValue(3) = NumericUpDown38
        DelayValue(4) = NumericUpDown42
        DelayValue(5) = NumericUpDown41
        DelayValue(6) = NumericUpDown40
        DelayValue(7) = NumericUpDown39
        DelayValue(8) = NumericUpDown313
        DelayValue(9) = NumericUpDown312
        DelayValue(10) = NumericUpDown311
        DelayValue(11) = NumericUpDown310

        DelayLabel(0) = Label35
        DelayLabel(1) = Label38
        DelayLabel(2) = Label40
        DelayLabel(3) = Label42
        DelayLabel(4) = Label50
        DelayLabel(5) = Label48
        DelayLabel(6) = Label46
        DelayLabel(7) = Label44
        DelayLabel(8) = Label614
        DelayLabel(9) = Label612
        DelayLabel(10) = Label610
        DelayLabel(11) = Label608

        ' Sets the unit before any delay handler is attached, so this change sends nothing through
        ' DelayValue_ValueChanged.
        sysDelayUnit.Text = sysDelayUnit.Items(0)
        ' The loop bound comes from DelayTimeMs but also indexes DelayValue, so DelayValue needs
        ' at least as many elements.
        For i = 0 To UBound(DelayTimeMs)
            DelayTimeMs(i) = 0
            AddHandler DelayValue(i).ValueChanged, AddressOf DelayValue_ValueChanged
        Next
    End Sub

    ''' <summary>
    ''' Finds the changed delay control and, unless DelayChangeFlag is set, converts its value to
    ''' milliseconds and sends it.
    ''' </summary>
    Private Sub DelayValue_ValueChanged(sender As Object, e As EventArgs)
        ' The counter goes up on every change, even when DelayChangeFlag blocks the send.
        userChangeDspData += 1
        zDebug("userChangeDspData=0")
        For i = 0 To UBound(DelayValue)
            If DelayValue(i).GetHashCode = sender.GetHashCode Then
                ' Any nonzero DelayChangeFlag suppresses both the conversion and the send, so
                ' DelayTimeMs keeps its previous value. Only the first matching control is handled
                ' either way.
                If DelayChangeFlag = 0 Then
                    ' The converted value is stored in DelayTimeMs(i) and sent as it is. For
                    ' example, index 11 uses address "105B".
                    DelayTimeMs(i) = getDelayMs(i)    '得到ms
                    ' For example, i = 4 gives address "1054", followed by the delay in ms as
                    ' decimal text.
                    SendData(String.Format("{0:X4}", &H1050 + i) & " 00 01 " & DelayTimeMs(i))
                End If
                Exit For
            End If
        Next
    End Sub
#End Region

End Class
