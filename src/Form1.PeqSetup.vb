' Builds and drives the Peq page. initPeq binds the designer controls into per-band arrays
' (labels, enable boxes, Fc, Q, gain, type, PingZhi), sets their ranges and defaults, and prepares
' the curve point buffers and the drawing bitmap; it then wires the handlers and draws band 0.
' initOut fills the per-channel Out* tables and reads some defaults back from those controls, so
' it must run after initPeq. Btitle_Click switches the visible GroupBoxMain panel and, for the
' twelve channel buttons, updates PeqChN and loads that channel through selectPeq. Changing a
' band's type resets its Q limits through setPeqEqDataQMaxMin before the curve is redrawn.
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Math
Imports System.Drawing.Imaging


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Handles clicks on the Btitle buttons. It highlights the clicked button and shows its panel.
    ''' For buttons 6 to 17 it also selects output channel (button index minus 6), so button 9 gives
    ''' PeqChN 3.
    ''' </summary>
    Private Sub Btitle_Click(sender As Object, e As EventArgs)

        ' The sender is found by comparing hash codes with each array element. Every button that
        ' does not match gets the dark grey background, so at most one button stays highlighted.
        For ChN As Integer = 0 To UBound(Btitle)
            If sender.GetHashCode = Btitle(ChN).GetHashCode Then
                Btitle(ChN).BackColor = SystemColors.Highlight
                showGroupBoxMain(CShort(ChN))
            Else
                Btitle(ChN).BackColor = Color.FromArgb(255, 50, 50, 50)
            End If
        Next

        ' Only buttons 6 to 17 do anything here. The cases for 0 to 5 and for 18 are empty, so
        ' those buttons only switch panels.
        Select Case sender.GetHashCode
            Case Btitle(0).GetHashCode

            Case Btitle(1).GetHashCode

            Case Btitle(2).GetHashCode

            Case Btitle(3).GetHashCode

            Case Btitle(4).GetHashCode

            Case Btitle(5).GetHashCode

            Case Btitle(6).GetHashCode
                ' selectPeq runs only when the channel actually changes, so clicking the current
                ' channel again does not reload its data; the same guard repeats for each channel
                ' below.
                If (PeqChN <> 0) Then
                    PeqChN = 0
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(7).GetHashCode
                If (PeqChN <> 1) Then
                    PeqChN = 1
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(8).GetHashCode
                If (PeqChN <> 2) Then
                    PeqChN = 2
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(9).GetHashCode
                If (PeqChN <> 3) Then
                    PeqChN = 3
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(10).GetHashCode
                If (PeqChN <> 4) Then
                    PeqChN = 4
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(11).GetHashCode
                If (PeqChN <> 5) Then
                    PeqChN = 5
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(12).GetHashCode
                If (PeqChN <> 6) Then
                    PeqChN = 6
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(13).GetHashCode
                If (PeqChN <> 7) Then
                    PeqChN = 7
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(14).GetHashCode
                If (PeqChN <> 8) Then
                    PeqChN = 8
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(15).GetHashCode
                If (PeqChN <> 9) Then
                    PeqChN = 9
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(16).GetHashCode
                If (PeqChN <> 10) Then
                    PeqChN = 10
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(17).GetHashCode
                If (PeqChN <> 11) Then
                    PeqChN = 11
                    selectPeq(CInt(PeqChN))
                End If
            Case Btitle(18).GetHashCode
        End Select

    End Sub

    ''' <summary>
    ''' Maps a button index to a panel index and shows only that panel. Indexes 0 to 5 map to
    ''' themselves, 18 and 19 map to 7 and 8, and any other index is used unchanged.
    ''' </summary>
    Private Sub showGroupBoxMain(Index As Int16)
        Select Case Index
            Case 0
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            ' All twelve channel buttons share panel 6, so index 11 shows GroupBoxMain(6); which
            ' channel is shown comes from PeqChN and selectPeq in Btitle_Click.
            Case 6 To 17 : Index = 6
            Case 18 : Index = 7
            Case 19 : Index = 8
        End Select

        ' Every other panel is hidden, and if Index is above UBound(GroupBoxMain), no panel stays
        ' visible.
        For i As Integer = 0 To UBound(GroupBoxMain)
            If i = Index Then
                GroupBoxMain(i).Visible = True
            Else
                GroupBoxMain(i).Visible = False
            End If
        Next
    End Sub


    ''' <summary>
    ''' Resets the output tables for channels 0 to PeqChNMax. Per band it sets Fc, Q, enable, gain,
    ''' type and PingZhi; per channel it sets the HP/LP corner, filter number and bypass. Q, PingZhi
    ''' and the HP/LP corners are copied from the page controls, so initPeq must already have bound
    ''' them.
    ''' </summary>
    Private Sub initOut()
        ' These are declared outside the loops, so the range carries over from channel to channel
        ' unless a branch below overwrites it. Outside TestMode 0 and 1 it stays 10 to 30000 for
        ' every channel.
        Dim PeqStartFc As Integer = 10
        Dim PeqEndFc As Integer = 30000

        For CH As Integer = 0 To PeqChNMax
            For EqN As Integer = 0 To UBound(PeqEqP)
                ' In TestMode 0 and 1, channels 0 to 2 cover the full 10 to 30000 span, channel 3
                ' takes 2500 to 30000 and channel 4 takes 10 to 2500. This matches the HP and LP
                ' corners forced on those two channels after the loop.
                If TestMode = 0 Or TestMode = 1 Then
                    If CH < 3 Then
                        PeqStartFc = 10
                        PeqEndFc = 30000
                    ElseIf CH = 3 Then
                        PeqStartFc = 2500
                        PeqEndFc = 30000
                    ElseIf CH = 4 Then
                        PeqStartFc = 10
                        PeqEndFc = 2500
                    End If
                End If


                ' Default spacing for bands 16 and up. The span is split evenly in setDataFc units
                ' into UBound(PeqEqP)+2 steps, band EqN sits at step EqN+1, and getDataFc converts
                ' the result back, so no band lands on either end of the range.
                OutPeqDataFc(CH, EqN) = getDataFc(setDataFc(PeqStartFc) + (setDataFc(PeqEndFc) - setDataFc(PeqStartFc)) / (UBound(PeqEqP) + 2) * (EqN + 1))

                OutPeqDataQ(CH, EqN) = Convert.ToSingle(PeqEqDataQ(EqN).Value)
                ' Bands 0 to 15 are respaced over 18 steps instead, so band 0 sits 1/18 and band
                ' 15 sits 16/18 of the way across the setDataFc span.
                If EqN < 16 Then '头 尾部分提示点特殊处理
                    If TestMode = 0 Then
                        OutPeqDataFc(CH, EqN) = getDataFc(setDataFc(PeqStartFc) + (setDataFc(PeqEndFc) - setDataFc(PeqStartFc)) / 18 * (EqN + 1))
                        ' In TestMode 0, channels 3 and 4 place bands 0 to 7 over 10 steps, so
                        ' band 7 sits at 8/10 of their narrower span. Bands 8 to 15 keep their
                        ' 18-step positions but are disabled below.
                        If (CH = 3 Or CH = 4) Then
                            If EqN < 8 Then
                                OutPeqDataFc(CH, EqN) = getDataFc(setDataFc(PeqStartFc) + (setDataFc(PeqEndFc) - setDataFc(PeqStartFc)) / 10 * (EqN + 1))

                            End If
                        End If
                    Else
                        OutPeqDataFc(CH, EqN) = getDataFc(setDataFc(PeqStartFc) + (setDataFc(PeqEndFc) - setDataFc(PeqStartFc)) / 18 * (EqN + 1))
                    End If
                    ' Bands 0 to 15 start enabled. The exception is channels 3 and 4 in TestMode
                    ' 0, where only bands 0 to 7 stay on; bands 16 and above always start
                    ' disabled.
                    OutPeqCheckBox(CH, EqN) = True
                    If CH = 3 Or CH = 4 Then
                        If (EqN < 8) Then
                        Else
                            If TestMode = 0 Then
                                OutPeqCheckBox(CH, EqN) = False
                            Else
                                OutPeqCheckBox(CH, EqN) = True
                            End If
                        End If
                    End If
                Else
                    OutPeqCheckBox(CH, EqN) = False
                End If
                ' Every band starts with gain 0 and type index 0, and its PingZhi flag is copied
                ' from the band's PingZhi checkbox.
                OutPeqDataGain(CH, EqN) = 0
                OutPeqEqType(CH, EqN) = 0
                OutPeqDataPingZhi(CH, EqN) = PeqEqPingZhiCheck(EqN).Checked
            Next

            ' The HP and LP corners take the current values of the page's HP and LP boxes, and
            ' every channel starts with filter number 0 and bypass 0.
            OutPeqDataHPFc(CH) = Convert.ToSingle(PeqEqDataHPFc.Value)
            OutPeqDataLPFc(CH) = Convert.ToSingle(PeqEqDataLPFc.Value)
            OutPeqDataHPFilterNum(CH) = 0
            OutPeqDataLPFilterNum(CH) = 0
            OutPeqBypass(CH) = 0
        Next

        ' In TestMode 0 and 1, channel 3 is overridden to HP 2500 with filter number 6 and LP
        ' 28000, and channel 4 to HP 11 and LP 2500 with filter number 6. The two channels
        ' therefore meet at 2500, the same split used for their band ranges.
        If TestMode = 0 Or TestMode = 1 Then
            OutPeqDataHPFc(3) = 2500
            OutPeqDataHPFilterNum(3) = 6
            OutPeqDataLPFc(3) = 28000
            OutPeqDataLPFilterNum(3) = 0

            OutPeqDataHPFc(4) = 11
            OutPeqDataHPFilterNum(4) = 0
            OutPeqDataLPFc(4) = 2500
            OutPeqDataLPFilterNum(4) = 6

        End If

    End Sub

    ''' <summary>
    ''' Prepares the Peq page and ends by setting Peqsw to 1 and drawing band 0. Most defaults are
    ''' set before the matching ValueChanged or SelectedIndexChanged handler is attached, so they do
    ''' not trigger those handlers.
    ''' </summary>
    Private Sub initPeq()

        TabPagePeqPictureBox = PictureBox18
        PeqBtResetAllPeq = Button105
        PeqBtBypass = Button104

        PeqEqDataHPFc = NumericUpDown135
        PeqEqDataLPFc = NumericUpDown134
        PeqEqDataHPFilter = ComboBox5
        PeqEqDataLPFilter = ComboBox6

        ' Peqsw, PeqEqMouseDownLR and Peqbypass start at 0, and Peqsw is set to 1 only near the
        ' end of this method.
        Peqsw = 0
        PeqEqMouseDownLR = 0
        Peqbypass = 0
        ' W and H are the last usable pixel coordinates of the client area, one less than its
        ' width and height.
        Dim W As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim H As Integer = TabPagePeqPictureBox.ClientSize.Height - 1

        zDebug("W=" & W & " H=" & H)


        ' Every point starts on the horizontal midline, H/2, with X set in the loop below, so the
        ' initial curve is flat.
        Dim pCenter As PointF
        pCenter.X = 0
        pCenter.Y = H / 2

        ' The curve holds Peqz points per pixel of width. Beishu is incremented before use, so
        ' point i gets X = (i+1)/Peqz; with Peqz = 2, point 0 sits at 0.5 and point 1 at 1.0.
        ' PeqPmain and PeqPmainTemp are sized here to hold Peqn+1 points.
        Peqn = W * Peqz
        ReDim PeqPmain(Peqn), PeqPmainTemp(Peqn)

        Dim Beishu As Single = 0
        For i = 0 To Peqn

            Beishu = Beishu + 1 / Peqz

            PeqPmain(i).X = Beishu
            PeqPmain(i).Y = pCenter.Y

            ' PointF is a structure, so this assignment copies the point, and PeqPmainTemp starts
            ' as an independent copy of the flat curve.
            PeqPmainTemp(i) = PeqPmain(i)

        Next

        ' The bitmap uses the picture box's full Width and Height, not the client size used for W
        ' and H. PeqG draws into this bitmap, and the same bitmap is the box's Image, so drawing
        ' on PeqG changes what the box shows once it repaints.
        PeqbgImage = New Bitmap(TabPagePeqPictureBox.Width, TabPagePeqPictureBox.Height)
        PeqG = Graphics.FromImage(PeqbgImage)
        PeqG.SmoothingMode = SmoothingMode.HighQuality

        TabPagePeqPictureBox.Image = PeqbgImage

        '01-15
        PeqEqLabel(0) = Label254
        ' The array index is the band number used by all the handlers. The designer names do not
        ' follow band order, so replacing a control means changing the entry at its index.
        PeqEqLabel(1) = Label253
        PeqEqLabel(2) = Label252
        PeqEqLabel(3) = Label251
        PeqEqLabel(4) = Label250
        PeqEqLabel(5) = Label249
        PeqEqLabel(6) = Label248
        PeqEqLabel(7) = Label247
        PeqEqLabel(8) = Label246
        PeqEqLabel(9) = Label245
        PeqEqLabel(10) = Label9
        PeqEqLabel(11) = Label10
        PeqEqLabel(12) = Label11
        PeqEqLabel(13) = Label12
        PeqEqLabel(14) = Label13
        PeqEqLabel(15) = Label14
        '16-30
        PeqEqLabel(16) = Label595
        PeqEqLabel(17) = Label594
        PeqEqLabel(18) = Label593
        PeqEqLabel(19) = Label592
        PeqEqLabel(20) = Label591
        PeqEqLabel(21) = Label590
        PeqEqLabel(22) = Label589
        PeqEqLabel(23) = Label588
        PeqEqLabel(24) = Label587
        PeqEqLabel(25) = Label586
        PeqEqLabel(26) = Label585
        PeqEqLabel(27) = Label584
        PeqEqLabel(28) = Label583
        PeqEqLabel(29) = Label582
        PeqEqLabel(30) = Label581

        '01-15
        PeqEqCheckBox(0) = CheckBox90
        PeqEqCheckBox(1) = CheckBox89
        PeqEqCheckBox(2) = CheckBox88
        PeqEqCheckBox(3) = CheckBox87
        PeqEqCheckBox(4) = CheckBox86
        PeqEqCheckBox(5) = CheckBox85
        PeqEqCheckBox(6) = CheckBox84
        PeqEqCheckBox(7) = CheckBox83
        PeqEqCheckBox(8) = CheckBox82
        PeqEqCheckBox(9) = CheckBox81
        PeqEqCheckBox(10) = CheckBox2
        PeqEqCheckBox(11) = CheckBox4
        PeqEqCheckBox(12) = CheckBox6
        PeqEqCheckBox(13) = CheckBox8
        PeqEqCheckBox(14) = CheckBox10
        PeqEqCheckBox(15) = CheckBox13
        '16-30
        PeqEqCheckBox(16) = CheckBox45
        PeqEqCheckBox(17) = CheckBox44
        PeqEqCheckBox(18) = CheckBox43
        PeqEqCheckBox(19) = CheckBox42
        PeqEqCheckBox(20) = CheckBox41
        PeqEqCheckBox(21) = CheckBox40
        PeqEqCheckBox(22) = CheckBox39
        PeqEqCheckBox(23) = CheckBox38
        PeqEqCheckBox(24) = CheckBox37
        PeqEqCheckBox(25) = CheckBox36
        PeqEqCheckBox(26) = CheckBox25
        PeqEqCheckBox(27) = CheckBox23
        PeqEqCheckBox(28) = CheckBox21
        PeqEqCheckBox(29) = CheckBox19
        PeqEqCheckBox(30) = CheckBox17

        '01-15

        PeqEqDataFc(0) = NumericUpDown129
        PeqEqDataFc(1) = NumericUpDown131
        PeqEqDataFc(2) = NumericUpDown126
        PeqEqDataFc(3) = NumericUpDown123
        PeqEqDataFc(4) = NumericUpDown120
        PeqEqDataFc(5) = NumericUpDown115
        PeqEqDataFc(6) = NumericUpDown117
        PeqEqDataFc(7) = NumericUpDown112
        PeqEqDataFc(8) = NumericUpDown109
        PeqEqDataFc(9) = NumericUpDown106
        PeqEqDataFc(10) = NumericUpDown3
        PeqEqDataFc(11) = NumericUpDown6
        PeqEqDataFc(12) = NumericUpDown9
        PeqEqDataFc(13) = NumericUpDown12
        PeqEqDataFc(14) = NumericUpDown15
        PeqEqDataFc(15) = NumericUpDown18
        '16-30
        PeqEqDataFc(16) = NumericUpDown304
        PeqEqDataFc(17) = NumericUpDown306
        PeqEqDataFc(18) = NumericUpDown301
        PeqEqDataFc(19) = NumericUpDown298
        PeqEqDataFc(20) = NumericUpDown295
        PeqEqDataFc(21) = NumericUpDown290
        PeqEqDataFc(22) = NumericUpDown292
        PeqEqDataFc(23) = NumericUpDown287
        PeqEqDataFc(24) = NumericUpDown284
        PeqEqDataFc(25) = NumericUpDown281
        PeqEqDataFc(26) = NumericUpDown278
        PeqEqDataFc(27) = NumericUpDown275
        PeqEqDataFc(28) = NumericUpDown272
        PeqEqDataFc(29) = NumericUpDown269
        PeqEqDataFc(30) = NumericUpDown266

        '01-15

        PeqEqDataQ(0) = NumericUpDown127
        PeqEqDataQ(1) = NumericUpDown130
        PeqEqDataQ(2) = NumericUpDown125
        PeqEqDataQ(3) = NumericUpDown122
        PeqEqDataQ(4) = NumericUpDown119
        PeqEqDataQ(5) = NumericUpDown113
        PeqEqDataQ(6) = NumericUpDown116
        PeqEqDataQ(7) = NumericUpDown111
        PeqEqDataQ(8) = NumericUpDown108
        PeqEqDataQ(9) = NumericUpDown105
        PeqEqDataQ(10) = NumericUpDown2
        PeqEqDataQ(11) = NumericUpDown5
        PeqEqDataQ(12) = NumericUpDown8
        PeqEqDataQ(13) = NumericUpDown11
        PeqEqDataQ(14) = NumericUpDown14
        PeqEqDataQ(15) = NumericUpDown17

        '16-30
        PeqEqDataQ(16) = NumericUpDown302
        PeqEqDataQ(17) = NumericUpDown305
        PeqEqDataQ(18) = NumericUpDown300
        PeqEqDataQ(19) = NumericUpDown297
        PeqEqDataQ(20) = NumericUpDown294
        PeqEqDataQ(21) = NumericUpDown288
        PeqEqDataQ(22) = NumericUpDown291
        PeqEqDataQ(23) = NumericUpDown286
        PeqEqDataQ(24) = NumericUpDown283
        PeqEqDataQ(25) = NumericUpDown280
        PeqEqDataQ(26) = NumericUpDown277
        PeqEqDataQ(27) = NumericUpDown274
        PeqEqDataQ(28) = NumericUpDown271
        PeqEqDataQ(29) = NumericUpDown268
        PeqEqDataQ(30) = NumericUpDown265

        '01-15
        PeqEqDataGain(0) = NumericUpDown132
        PeqEqDataGain(1) = NumericUpDown128
        PeqEqDataGain(2) = NumericUpDown124
        PeqEqDataGain(3) = NumericUpDown121
        PeqEqDataGain(4) = NumericUpDown118
        PeqEqDataGain(5) = NumericUpDown133
        PeqEqDataGain(6) = NumericUpDown114
        PeqEqDataGain(7) = NumericUpDown110
        PeqEqDataGain(8) = NumericUpDown107
        PeqEqDataGain(9) = NumericUpDown104
        PeqEqDataGain(10) = NumericUpDown1
        PeqEqDataGain(11) = NumericUpDown4
        PeqEqDataGain(12) = NumericUpDown7
        PeqEqDataGain(13) = NumericUpDown10
        PeqEqDataGain(14) = NumericUpDown13
        PeqEqDataGain(15) = NumericUpDown16
        '16-30
        PeqEqDataGain(16) = NumericUpDown307
        PeqEqDataGain(17) = NumericUpDown303
        PeqEqDataGain(18) = NumericUpDown299
        PeqEqDataGain(19) = NumericUpDown296
        PeqEqDataGain(20) = NumericUpDown293
        PeqEqDataGain(21) = NumericUpDown308
        PeqEqDataGain(22) = NumericUpDown289
        PeqEqDataGain(23) = NumericUpDown285
        PeqEqDataGain(24) = NumericUpDown282
        PeqEqDataGain(25) = NumericUpDown279
        PeqEqDataGain(26) = NumericUpDown276
        PeqEqDataGain(27) = NumericUpDown273
        PeqEqDataGain(28) = NumericUpDown270
        PeqEqDataGain(29) = NumericUpDown267
        PeqEqDataGain(30) = NumericUpDown264

        '01-15

        PeqEqType(0) = ComboBox1
        PeqEqType(1) = ComboBox2
        PeqEqType(2) = ComboBox3
        PeqEqType(3) = ComboBox4
        PeqEqType(4) = ComboBox7
        PeqEqType(5) = ComboBox8
        PeqEqType(6) = ComboBox9
        PeqEqType(7) = ComboBox10
        PeqEqType(8) = ComboBox11
        PeqEqType(9) = ComboBox12
        PeqEqType(10) = ComboBox13
        PeqEqType(11) = ComboBox14
        PeqEqType(12) = ComboBox15
        PeqEqType(13) = ComboBox16
        PeqEqType(14) = ComboBox17
        PeqEqType(15) = ComboBox18
        '16-30
        PeqEqType(16) = ComboBox34
        PeqEqType(17) = ComboBox33
        PeqEqType(18) = ComboBox32
        PeqEqType(19) = ComboBox31
        PeqEqType(20) = ComboBox30
        PeqEqType(21) = ComboBox29
        PeqEqType(22) = ComboBox28
        PeqEqType(23) = ComboBox27
        PeqEqType(24) = ComboBox26
        PeqEqType(25) = ComboBox25
        PeqEqType(26) = ComboBox24
        PeqEqType(27) = ComboBox23
        PeqEqType(28) = ComboBox22
        PeqEqType(29) = ComboBox21
        PeqEqType(30) = ComboBox20

        '1-15
        PeqEqPingZhiCheck(0) = CheckBox80
        PeqEqPingZhiCheck(1) = CheckBox79
        PeqEqPingZhiCheck(2) = CheckBox78
        PeqEqPingZhiCheck(3) = CheckBox77
        PeqEqPingZhiCheck(4) = CheckBox76
        PeqEqPingZhiCheck(5) = CheckBox75
        PeqEqPingZhiCheck(6) = CheckBox74
        PeqEqPingZhiCheck(7) = CheckBox73
        PeqEqPingZhiCheck(8) = CheckBox72
        PeqEqPingZhiCheck(9) = CheckBox11
        PeqEqPingZhiCheck(10) = CheckBox1
        PeqEqPingZhiCheck(11) = CheckBox3
        PeqEqPingZhiCheck(12) = CheckBox5
        PeqEqPingZhiCheck(13) = CheckBox7
        PeqEqPingZhiCheck(14) = CheckBox9
        PeqEqPingZhiCheck(15) = CheckBox12
        '16-30
        PeqEqPingZhiCheck(16) = CheckBox35
        PeqEqPingZhiCheck(17) = CheckBox34
        PeqEqPingZhiCheck(18) = CheckBox33
        PeqEqPingZhiCheck(19) = CheckBox32
        PeqEqPingZhiCheck(20) = CheckBox31
        PeqEqPingZhiCheck(21) = CheckBox30
        PeqEqPingZhiCheck(22) = CheckBox29
        PeqEqPingZhiCheck(23) = CheckBox28
        PeqEqPingZhiCheck(24) = CheckBox27
        PeqEqPingZhiCheck(25) = CheckBox26
        PeqEqPingZhiCheck(26) = CheckBox24
        PeqEqPingZhiCheck(27) = CheckBox22
        PeqEqPingZhiCheck(28) = CheckBox20
        PeqEqPingZhiCheck(29) = CheckBox18
        PeqEqPingZhiCheck(30) = CheckBox16

        '---testmode---

        Dim PeqStartFc As Integer = 10
        Dim PeqEndFc As Integer = 30000
        ' Fixed default centre frequencies for bands 0 to 15, rising from 30.1 to 14168.8. Since p
        ' is indexed by every EqN below 16, it needs at least 16 entries.
        Dim p() As Double = {30.1, 45.7, 67.9, 102.8, 161.1, 233.5, 348.7, 521.6, 777.8, 1222.5, 1805.6, 2670.6, 3966.4, 5960.8, 8877.5, 14168.8}
        For EqN As Integer = 0 To UBound(PeqEqP)
            ' The limits are set before Value because NumericUpDown rejects a Value outside
            ' Minimum and Maximum with an exception.
            PeqEqDataFc(EqN).Minimum = PeqStartFc
            PeqEqDataFc(EqN).Maximum = PeqEndFc
            ' Bands 16 and up get the same even spacing initOut uses; bands 0 to 15 are then
            ' overwritten from the fixed table.
            PeqEqDataFc(EqN).Value = getDataFc(setDataFc(PeqStartFc) + (setDataFc(PeqEndFc) - setDataFc(PeqStartFc)) / (UBound(PeqEqP) + 2) * (EqN + 1))
            If EqN < 16 Then '头 尾部分提示点特殊处理
                PeqEqDataFc(EqN).Value = p(EqN)
            End If

            ' Type index 0 is selected before the extra items are removed in the second loop, and
            ' index 0 survives that removal.
            PeqEqType(EqN).SelectedIndex = 0

            ' Bands 16 to 30 are unchecked and their input controls hidden, matching initOut,
            ' where bands 16 and up start disabled.
            If EqN > 15 Then
                PeqEqCheckBox(EqN).Checked = False
                PeqEqCheckBox(EqN).Visible = False
                PeqEqDataFc(EqN).Visible = False
                PeqEqDataQ(EqN).Visible = False
                PeqEqDataGain(EqN).Visible = False
                PeqEqType(EqN).Visible = False
                PeqEqPingZhiCheck(EqN).Visible = False
            End If
        Next

        ' The HP box starts at the low limit, 10, and the LP box at the high limit, 30000.
        PeqEqDataHPFc.Minimum = PeqStartFc
        PeqEqDataHPFc.Maximum = PeqEndFc
        PeqEqDataHPFc.Value = PeqStartFc

        PeqEqDataLPFc.Minimum = PeqStartFc
        PeqEqDataLPFc.Maximum = PeqEndFc
        PeqEqDataLPFc.Value = PeqEndFc


        For EqN As Integer = 0 To UBound(PeqEqP)
            ' These are the same Q limits and default as type 0 in setPeqEqDataQMaxMin: 0.8 to 16
            ' in steps of 0.1, starting at 1.5.
            PeqEqDataQ(EqN).Minimum = 0.8
            PeqEqDataQ(EqN).Maximum = 16
            PeqEqDataQ(EqN).DecimalPlaces = 1
            PeqEqDataQ(EqN).Increment = 0.1
            PeqEqDataQ(EqN).Value = 1.5
            PeqEqDataGain(EqN).Minimum = -15
            PeqEqDataGain(EqN).Maximum = 6

            ' Items are removed from the highest index down, so each RemoveAt still hits the
            ' intended original item. Items 3 to 7 go and 0 to 2 remain, which are the three types
            ' setPeqEqDataQMaxMin handles. Each combo box needs at least 8 items, or RemoveAt(7)
            ' throws.
            PeqEqType(EqN).Items.RemoveAt(7)
            PeqEqType(EqN).Items.RemoveAt(6)
            PeqEqType(EqN).Items.RemoveAt(5)
            PeqEqType(EqN).Items.RemoveAt(4)
            PeqEqType(EqN).Items.RemoveAt(3)

            ' Changes to the enable box, Fc and Q all go to PeqEqCheckBox_CheckedChanged. Gain,
            ' PingZhi and type have their own handlers, and focus on any band control goes to
            ' PeqEqDataFc_GotFocus.
            AddHandler PeqEqCheckBox(EqN).CheckedChanged, AddressOf PeqEqCheckBox_CheckedChanged
            AddHandler PeqEqDataFc(EqN).ValueChanged, AddressOf PeqEqCheckBox_CheckedChanged
            AddHandler PeqEqDataQ(EqN).ValueChanged, AddressOf PeqEqCheckBox_CheckedChanged

            AddHandler PeqEqDataFc(EqN).MouseWheel, AddressOf PeqEqDataFc_MouseWheel
            AddHandler PeqEqDataQ(EqN).MouseWheel, AddressOf PeqEqDataFc_MouseWheel
            AddHandler PeqEqDataGain(EqN).MouseWheel, AddressOf PeqEqDataFc_MouseWheel

            AddHandler PeqEqDataGain(EqN).ValueChanged, AddressOf PeqEqDataGain_ValueChanged

            AddHandler PeqEqCheckBox(EqN).GotFocus, AddressOf PeqEqDataFc_GotFocus

            AddHandler PeqEqDataFc(EqN).GotFocus, AddressOf PeqEqDataFc_GotFocus
            AddHandler PeqEqDataQ(EqN).GotFocus, AddressOf PeqEqDataFc_GotFocus
            AddHandler PeqEqDataGain(EqN).GotFocus, AddressOf PeqEqDataFc_GotFocus

            AddHandler PeqEqPingZhiCheck(EqN).CheckedChanged, AddressOf PeqEqPingZhiCheck_CheckedChanged
            AddHandler PeqEqType(EqN).SelectedIndexChanged, AddressOf PeqEqType_SelectedIndexChanged
            AddHandler PeqEqType(EqN).GotFocus, AddressOf PeqEqDataFc_GotFocus
        Next

        AddHandler TabPagePeqPictureBox.MouseDown, AddressOf TabPagePeqPictureBox_MouseDown
        AddHandler TabPagePeqPictureBox.MouseUp, AddressOf TabPagePeqPictureBox_MouseUp
        AddHandler TabPagePeqPictureBox.MouseMove, AddressOf TabPagePeqPictureBox_MouseMove
        AddHandler PeqBtResetAllPeq.Click, AddressOf PeqBtResetAllPeq_Click
        AddHandler PeqBtBypass.Click, AddressOf PeqBtBypass_Click

        ' The HP/LP corner boxes and the two filter selectors all go to PeqEqDataFc_ValueChanged,
        ' unlike the band Fc boxes, which use PeqEqCheckBox_CheckedChanged.
        AddHandler PeqEqDataHPFc.ValueChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataLPFc.ValueChanged, AddressOf PeqEqDataFc_ValueChanged

        AddHandler PeqEqDataHPFc.GotFocus, AddressOf PeqEqDataFc_GotFocus
        AddHandler PeqEqDataLPFc.GotFocus, AddressOf PeqEqDataFc_GotFocus

        AddHandler PeqEqDataHPFilter.SelectedIndexChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataLPFilter.SelectedIndexChanged, AddressOf PeqEqDataFc_ValueChanged

        AddHandler PeqEqDataHPFilter.GotFocus, AddressOf PeqEqDataFc_GotFocus
        AddHandler PeqEqDataLPFilter.GotFocus, AddressOf PeqEqDataFc_GotFocus


        AddHandler PeqEqDataHPFc.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataLPFc.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataHPFilter.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataLPFilter.MouseWheel, AddressOf PeqEqDataFc_MouseWheel

        ' The filter boxes' SelectedIndexChanged handlers are already wired, so these assignments
        ' can run PeqEqDataFc_ValueChanged while Peqsw is still 0.
        PeqEqDataHPFilter.Text = PeqEqDataHPFilter.Items(0)
        PeqEqDataLPFilter.Text = PeqEqDataLPFilter.Items(0)

        ' PeqInitEqPxy runs while Peqsw is still 0, and Peqsw becomes 1 only after it returns.
        PeqInitEqPxy()
        Peqsw = 1

        ' Band 0 becomes the current band, and Peqdraw receives its Fc, Q, gain and type as read
        ' from its controls.
        PeqEqN = 0
        Peqdraw(PeqEqN, CSng(PeqEqDataFc(PeqEqN).Value), CSng(PeqEqDataQ(PeqEqN).Value), CSng(PeqEqDataGain(PeqEqN).Value), CShort(PeqEqType(PeqEqN).SelectedIndex), True)
    End Sub

    ''' <summary>
    ''' Sets a band's Q limits, step and default by type index. Type 0 uses 0.8 to 16 in steps of
    ''' 0.1 with default 1.5; types 1 and 2 use 0.01 to 2 in steps of 0.01 with default 0.71. Any
    ''' other type leaves the box unchanged, and for the handled types any Q the user had set is
    ''' replaced by the default.
    ''' </summary>
    Private Sub setPeqEqDataQMaxMin(EqNum As Int16, TypeNum As Int16)
        Select Case TypeNum
            ' Changing Minimum or Maximum makes NumericUpDown clamp the current value into range.
            ' Going from type 1 at 0.71 to type 0, the value is first lifted to 0.8, which raises
            ' ValueChanged and so runs PeqEqCheckBox_CheckedChanged before Value becomes 1.5.
            Case 0
                PeqEqDataQ(EqNum).Minimum = 0.8
                PeqEqDataQ(EqNum).Maximum = 16
                PeqEqDataQ(EqNum).DecimalPlaces = 1
                PeqEqDataQ(EqNum).Increment = 0.1
                PeqEqDataQ(EqNum).Value = 1.5
            Case 1, 2
                PeqEqDataQ(EqNum).Minimum = 0.01
                PeqEqDataQ(EqNum).Maximum = 2
                PeqEqDataQ(EqNum).DecimalPlaces = 2
                PeqEqDataQ(EqNum).Increment = 0.01
                PeqEqDataQ(EqNum).Value = 0.71

        End Select
    End Sub

    ''' <summary>
    ''' Makes the band whose type box raised the event current; if no box matches, PeqEqN keeps its
    ''' previous band. The Q reset runs before PeqDrawUpdate, so the redraw already sees the new
    ''' default Q.
    ''' </summary>
    Private Sub PeqEqType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        For EqN As Integer = 0 To UBound(PeqEqP)
            If sender.GetHashCode = PeqEqType(EqN).GetHashCode Then
                PeqEqN = CShort(EqN)
            End If
        Next
        setPeqEqDataQMaxMin(PeqEqN, CShort(PeqEqType(PeqEqN).SelectedIndex))
        PeqDrawUpdate()
    End Sub

End Class
