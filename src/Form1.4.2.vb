' Handles the equalizer reset and bypass buttons for input and output channels, draws the dB scale
' bitmaps shown behind twelve gain sliders, and moves those sliders on mouse clicks. The reset and
' bypass handlers first resolve the channel with getInNum or getOutNum. They then change the band
' controls and point arrays and redraw, and each action passes its own code to TimerEqSendStart.
' When InputABSameCheckBox is ticked, input changes on channel 0 or 1 are copied to the other
' channel. Each gain slider pairs a PictureBox that carries a drawn scale with a Button that moves
' vertically, and the mouse handlers share GainNum and startMove to track which slider is active
' and where the press began.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maximum level read by GainPictureBox_MouseDown to set the top limit of slider 11 when
    ''' AuxVolMax1Button shows FontOn.
    ''' </summary>
    Friend WithEvents AuxVolMax1 As System.Windows.Forms.NumericUpDown


#Region "input"
    ''' <summary>
    ''' Input channel being edited, read right after getInNum(sender) runs and used as the first
    ''' index into the input arrays.
    ''' </summary>
    Dim InNum As Int16
    ''' <summary>
    ''' Band controls indexed (channel, band); the reset code uses bands 0 to 9.
    ''' </summary>
    Dim InEqDataFc(,) As NumericUpDown
    Dim InEqDataQ(,) As NumericUpDown
    Dim InEqDataGain(,) As NumericUpDown
#End Region
#Region "output"
    Dim OutNum As Int16
    ''' <summary>
    ''' Current band per output channel; OutResetAllPeq sets it before each OutsetEqPxyTemp call and
    ''' leaves it at 9.
    ''' </summary>
    Dim OutEqN() As Int16
    ''' <summary>
    ''' Bypass flag per output channel, toggled between 0 and 1 by OutBtBypass_Click.
    ''' </summary>
    Dim Outbypass() As Int16
    Dim OutEqDataFc(,) As NumericUpDown
    Dim OutEqDataQ(,) As NumericUpDown
    Dim OutEqDataGain(,) As NumericUpDown
    ''' <summary>
    ''' Per-band check box; when it is ticked, OutResetAllPeq passes a gain of 0 for that band
    ''' instead of the band's current gain.
    ''' </summary>
    Dim OutEqPingZhiCheck(,) As CheckBox
    Dim TabPageOutPictureBox() As PictureBox
#End Region
    ''' <summary>
    ''' Scale bitmap shared as BackgroundImage by the gain boxes; each draw routine replaces it with
    ''' a new one.
    ''' </summary>
    Dim PictureBoxGainImage As Bitmap
    Dim PictureBoxGainG As Graphics
    Dim PictureBoxGainOutImage As Bitmap
    Dim PictureBoxGainOutG As Graphics
    ''' <summary>
    ''' Scale boxes and their buttons, twelve of each, matched by index; indices above 3 use the
    ''' po0/po1 images, the others p0/p1.
    ''' </summary>
    Dim GainPictureBox() As PictureBox
    Dim GainBt() As Button
    ''' <summary>
    ''' Mouse state: 0 after release, 1 after a press on a slider button, 2 after a click on a
    ''' scale; only 2 makes the mouse-up handlers send.
    ''' </summary>
    Dim startMove
    ''' <summary>
    ''' Pixel distance of one 6 dB step on the scale drawn by drawPictureBoxGain6dB0, so jiange / 6
    ''' is pixels per dB in GainPictureBox_MouseDown.
    ''' </summary>
    Dim jiange As Single
    Private Sub InBtResetAllPeq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        getInNum(sender)
        ' DefaultButton2 makes No the default answer, and declining returns before anything is
        ' sent.
        If MsgBox(BtResetAllPeqMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, BtResetAllPeqMsgBoxTitle) = MsgBoxResult.Yes Then
            InResetAllPeq(InNum)
        Else
            Return
        End If

        ' Each action passes its own code to TimerEqSendStart: 4 here, 5 for output reset, 6 and 7
        ' for bypass.
        TimerEqSendStart(4)
    End Sub
    ''' <summary>
    ''' The parameter shadows the InNum field. Every band's gain goes to 0 and its point moves to
    ''' the vertical centre of the graph, and then the drawn curve is flattened onto that same line.
    ''' </summary>
    Private Sub InResetAllPeq(ByVal InNum As Byte)
        Dim w As Integer = TabPageInPictureBox(InNum).ClientSize.Width - 1
        Dim h As Integer = TabPageInPictureBox(InNum).ClientSize.Height - 1
        Dim O As New PointF
        O.X = 0
        ' The centre line stands for 0 dB.
        O.Y = h / 2
        For i = 0 To 9
            InEqDataGain(InNum, i).Value = 0
            InEqP(InNum, i).X = Common.winAPI.setDataFc(InEqDataFc(InNum, i).Value)
            ' h / 36 pixels per dB spreads 36 dB over the height. For example, h = 359 gives Y =
            ' 179.5 - 9.97 * gain, and with the gain just set to 0 the point sits at 179.5.
            InEqP(InNum, i).Y = O.Y - (h / 36) * CDbl(InEqDataGain(InNum, i).Value)
            ' Copies the band to the partner channel; only channels 0 and 1 are paired, and Case 2
            ' does nothing.
            If InputABSameCheckBox.Checked Then
                Select Case InNum
                    Case 0
                        InEqDataFc(1, i).Value = InEqDataFc(InNum, i).Value
                        InEqDataQ(1, i).Value = InEqDataQ(InNum, i).Value
                        InEqDataGain(1, i).Value = InEqDataGain(InNum, i).Value
                        InEqP(1, i).X = InEqP(InNum, i).X
                        InEqP(1, i).Y = InEqP(InNum, i).Y
                    Case 1

                        InEqDataFc(0, i).Value = InEqDataFc(InNum, i).Value
                        InEqDataQ(0, i).Value = InEqDataQ(InNum, i).Value
                        InEqDataGain(0, i).Value = InEqDataGain(InNum, i).Value
                        InEqP(0, i).X = InEqP(InNum, i).X
                        InEqP(0, i).Y = InEqP(InNum, i).Y
                    Case 2
                End Select
            End If
        Next i
        ' The loop runs to Inn(InNum) inclusive. Both InPmain and InPmainTemp are flattened so
        ' that the redraw shows a flat line.
        For i5 = 0 To Inn(InNum)
            InPmain(InNum, i5).Y = O.Y
            InPmainTemp(InNum, i5).Y = O.Y
            If InputABSameCheckBox.Checked Then
                Select Case InNum
                    Case 0
                        InPmain(1, i5).Y = O.Y
                        InPmainTemp(1, i5).Y = O.Y
                    Case 1
                        InPmain(0, i5).Y = O.Y
                        InPmainTemp(0, i5).Y = O.Y
                    Case 2
                End Select
            End If
        Next i5
        InDrawUpdate()
    End Sub
    Private Sub OutBtResetAllPeq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        getOutNum(sender)
        If MsgBox(BtResetAllPeqMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, BtResetAllPeqMsgBoxTitle) = MsgBoxResult.Yes Then
            OutResetAllPeq(OutNum)
        Else
            Return
        End If
        TimerEqSendStart(5)
    End Sub

    ''' <summary>
    ''' Unlike the input reset, this routine mirrors no partner channel and calls no redraw.
    ''' </summary>
    Private Sub OutResetAllPeq(ByVal OutNum As Byte)
        Dim w As Integer = TabPageOutPictureBox(OutNum).ClientSize.Width - 1
        Dim h As Integer = TabPageOutPictureBox(OutNum).ClientSize.Height - 1
        Dim O As New PointF
        O.X = 0
        O.Y = h / 2
        ' Bands 10 and 11 are passed Fc, Q and gain all set to 0.
        OutEqN(OutNum) = 10
        OutsetEqPxyTemp(OutNum, OutEqN(OutNum), 0, 0, 0)
        OutEqN(OutNum) = 11
        OutsetEqPxyTemp(OutNum, OutEqN(OutNum), 0, 0, 0)
        For i = 0 To 9
            ' OutEqN(OutNum) is set first because the band controls below are indexed through it.
            OutEqN(OutNum) = i
            If OutEqPingZhiCheck(OutNum, OutEqN(OutNum)).Checked Then
                ' A ticked box passes gain 0. Otherwise the band's current gain is passed, because
                ' the control is zeroed only after this call.
                OutsetEqPxyTemp(OutNum, OutEqN(OutNum), OutEqDataFc(OutNum, OutEqN(OutNum)).Value, OutEqDataQ(OutNum, OutEqN(OutNum)).Value, 0)
            Else
                OutsetEqPxyTemp(OutNum, OutEqN(OutNum), OutEqDataFc(OutNum, OutEqN(OutNum)).Value, OutEqDataQ(OutNum, OutEqN(OutNum)).Value, OutEqDataGain(OutNum, OutEqN(OutNum)).Value)
            End If
            OutEqDataGain(OutNum, OutEqN(OutNum)).Value = 0
        Next i
    End Sub

    ''' <summary>
    ''' Toggle: 1 becomes 0 and any other value becomes 1.
    ''' </summary>
    Private Sub InBtBypass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        getInNum(sender)
        If Inbypass(InNum) = 1 Then
            Inbypass(InNum) = 0
        Else
            Inbypass(InNum) = 1
        End If
        ' Copies the new flag to the partner channel, but only for channels 0 and 1.
        If InputABSameCheckBox.Checked Then
            Select Case InNum
                Case 0
                    Inbypass(1) = Inbypass(InNum)
                Case 1
                    Inbypass(0) = Inbypass(InNum)
                Case 2
            End Select
        End If
        InDrawUpdate()
        TimerEqSendStart(6)
    End Sub
    ''' <summary>
    ''' Output bypass toggles the same way as input bypass but is never copied to another channel.
    ''' </summary>
    Private Sub OutBtBypass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        getOutNum(sender)
        If Outbypass(OutNum) = 1 Then
            Outbypass(OutNum) = 0
        Else
            Outbypass(OutNum) = 1
        End If
        OutDrawUpdate()

        TimerEqSendStart(7)

    End Sub
    ''' <summary>
    ''' Draws a +6 to -60 dB scale with twelve labels one jiange apart and sizes PictureBox2 to fit.
    ''' A height of 11 * jiange + 10 leaves 5 px below the last tick at 5 + 11 * jiange; for
    ''' example, jiange = 20 gives a height of 230 and a last tick at 225.
    ''' </summary>
    Private Sub drawPictureBoxGain6dB0()

        PictureBox2.Height = CInt(jiange * 11.0F + 10.0F)
        PictureBoxGainImage = New Bitmap(PictureBox2.Width, PictureBox2.Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(Color.Transparent)
        Dim b As New SolidBrush(Color.White)
        Dim myFont As System.Drawing.Font
        myFont = Common.myFontYH9
        Dim p As Pen = Pens.White
        Dim j As Single = jiange
        ''刻度
        PictureBoxGainG.DrawString("+6", myFont, b, 6, CInt(jiange * 0.0F))
        PictureBoxGainG.DrawString("0dB", myFont, b, 0, j * 1.0F)
        PictureBoxGainG.DrawString("-6", myFont, b, 6, j * 2.0F)
        PictureBoxGainG.DrawString("-12", myFont, b, 0, j * 3.0F)
        PictureBoxGainG.DrawString("-18", myFont, b, 0, j * 4.0F)
        PictureBoxGainG.DrawString("-24", myFont, b, 0, j * 5.0F)
        PictureBoxGainG.DrawString("-30", myFont, b, 0, j * 6.0F)
        PictureBoxGainG.DrawString("-36", myFont, b, 0, j * 7.0F)
        PictureBoxGainG.DrawString("-42", myFont, b, 0, j * 8.0F)
        PictureBoxGainG.DrawString("-48", myFont, b, 0, j * 9.0F)
        PictureBoxGainG.DrawString("-54", myFont, b, 0, j * 10.0F)
        PictureBoxGainG.DrawString("-60", myFont, b, 0, j * 11.0F)

        ' Each tick sits 5 px below the top of its label, on the left of the bar between x 20 and
        ' 30.
        PictureBoxGainG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 1.0F, 30, 5 + j * 1.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 2.0F, 30, 5 + j * 2.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 3.0F, 30, 5 + j * 3.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 4.0F, 30, 5 + j * 4.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 5.0F, 30, 5 + j * 5.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 6.0F, 30, 5 + j * 6.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 7.0F, 30, 5 + j * 7.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 8.0F, 30, 5 + j * 8.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 9.0F, 30, 5 + j * 9.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 10.0F, 30, 5 + j * 10.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 11.0F, 30, 5 + j * 11.0F)
        ' A thick bar at x = 33 spans all the ticks and runs one pixel past the last.
        PictureBoxGainG.DrawLine(New Pen(New SolidBrush(Color.White), 3), 33, 5, 33, 5 + j * 11.0F + 1)

        ' Short ticks to the right of the bar, between x 36 and 40, match the left ones.
        PictureBoxGainG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 1.0F, 40, 5 + j * 1.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 2.0F, 40, 5 + j * 2.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 3.0F, 40, 5 + j * 3.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 4.0F, 40, 5 + j * 4.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 5.0F, 40, 5 + j * 5.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 6.0F, 40, 5 + j * 6.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 7.0F, 40, 5 + j * 7.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 8.0F, 40, 5 + j * 8.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 9.0F, 40, 5 + j * 9.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 10.0F, 40, 5 + j * 10.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 11.0F, 40, 5 + j * 11.0F)

        ' All twelve boxes share one bitmap, and each height is set to PictureBox2's so the scale
        ' is not cut off.
        For i = 0 To 11
            ''设置保护画面越界
            GainPictureBox(i).Height = PictureBox2.Height

            GainPictureBox(i).BackgroundImage = PictureBoxGainImage
        Next i
    End Sub
    ''' <summary>
    ''' Draws an output scale from +15 to -40 dB at 5 px per dB: 30 px per 6 dB step, 15 px from +15
    ''' to +12, and 20 px from -36 to -40. For example, the 0 dB tick lands at 20 + 2 * 30 = 80 and
    ''' the -40 tick at 20 + 240 + 20 = 280.
    ''' </summary>
    Private Sub drawPictureBoxGainOut15dB()
        PictureBoxGainOutImage = New Bitmap(PictureBoxGainOut.Width, PictureBoxGainOut.Height)
        PictureBoxGainOutG = Graphics.FromImage(PictureBoxGainOutImage)
        PictureBoxGainOutG.Clear(Color.Transparent)
        Dim b As New SolidBrush(Color.White)
        Dim myFont As System.Drawing.Font
        myFont = Common.myFontYH9
        Dim p As Pen = Pens.White
        Dim j As Single = 30
        ''刻度
        PictureBoxGainOutG.DrawString("+15", myFont, b, CInt(0), CInt(0))
        PictureBoxGainOutG.DrawString("+12", myFont, b, 0, CInt(15))
        PictureBoxGainOutG.DrawString("+6", myFont, b, 6, (CInt(15 + j * 1)))
        PictureBoxGainOutG.DrawString("0dB", myFont, b, 0, (CInt(15 + j * 2)))
        PictureBoxGainOutG.DrawString("-6", myFont, b, 6, (CInt(15 + j * 3)))
        PictureBoxGainOutG.DrawString("-12", myFont, b, 0, (CInt(15 + j * 4)))
        PictureBoxGainOutG.DrawString("-18", myFont, b, 0, (CInt(15 + j * 5)))
        PictureBoxGainOutG.DrawString("-24", myFont, b, 0, (CInt(15 + j * 6)))
        PictureBoxGainOutG.DrawString("-30", myFont, b, 0, (CInt(15 + j * 7)))
        PictureBoxGainOutG.DrawString("-36", myFont, b, 0, (CInt(15 + j * 8)))

        PictureBoxGainOutG.DrawString("-40", myFont, b, 0, (CInt(15 + j * 8 + 20)))

        ' The +15 tick is at 5 and the +12 tick at 20; later ticks sit 5 px below their labels.
        PictureBoxGainOutG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainOutG.DrawLine(p, 20, 20, 30, 20)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 1, 30, 20 + j * 1)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 2, 30, 20 + j * 2)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 3, 30, 20 + j * 3)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 4, 30, 20 + j * 4)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 5, 30, 20 + j * 5)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 6, 30, 20 + j * 6)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 7, 30, 20 + j * 7)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 8, 30, 20 + j * 8)
        PictureBoxGainOutG.DrawLine(p, 20, 20 + j * 8 + 20, 30, 20 + j * 8 + 20)
        PictureBoxGainOutG.DrawLine(New Pen(New SolidBrush(Color.White), 3), 33, 5, 33, 20 + j * 8 + 20)

        PictureBoxGainOutG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainOutG.DrawLine(p, 36, 20, 40, 20)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 1, 40, 20 + j * 1)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 2, 40, 20 + j * 2)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 3, 40, 20 + j * 3)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 4, 40, 20 + j * 4)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 5, 40, 20 + j * 5)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 6, 40, 20 + j * 6)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 7, 40, 20 + j * 7)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 8, 40, 20 + j * 8)
        PictureBoxGainOutG.DrawLine(p, 36, 20 + j * 8 + 20, 40, 20 + j * 8 + 20)

        ' Only boxes 4 to 11 get this scale; boxes 0 to 3 keep their current background.
        For i = 4 To 11
            GainPictureBox(i).BackgroundImage = PictureBoxGainOutImage
        Next i
    End Sub
    ''' <summary>
    ''' Draws a 0 to -40 dB scale at 30 px per 6 dB, with the last step 20 px for 4 dB. The old
    ''' Graphics is disposed first, and the old bitmap is kept until every box points at the new
    ''' one, so no box is left showing a disposed image.
    ''' </summary>
    Private Sub drawPictureBoxGain0dB()
        Dim oldImage As Bitmap = PictureBoxGainImage
        If PictureBoxGainG IsNot Nothing Then PictureBoxGainG.Dispose()
        PictureBoxGainImage = New Bitmap(PictureBoxGain.Width, PictureBoxGain.Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(Color.Transparent)
        Dim b As New SolidBrush(Color.White)
        Dim myFont As System.Drawing.Font
        myFont = Common.myFontYH9
        Dim p As Pen = Pens.White
        Dim j As Single = 30
        ''刻度
        PictureBoxGainG.DrawString("0dB", myFont, b, 0, CInt(0))
        PictureBoxGainG.DrawString("-6", myFont, b, 6, CInt(j * 1.0F))
        PictureBoxGainG.DrawString("-12", myFont, b, 0, (CInt(j * 2)))
        PictureBoxGainG.DrawString("-18", myFont, b, 0, (CInt(j * 3)))
        PictureBoxGainG.DrawString("-24", myFont, b, 0, (CInt(j * 4)))
        PictureBoxGainG.DrawString("-30", myFont, b, 0, (CInt(j * 5)))
        PictureBoxGainG.DrawString("-36", myFont, b, 0, (CInt(j * 6)))
        PictureBoxGainG.DrawString("-40", myFont, b, 0, (CInt(j * 6 + 20)))
        PictureBoxGainG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 1.0F, 30, 5 + j * 1.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 2.0F, 30, 5 + j * 2.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 3.0F, 30, 5 + j * 3.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 4.0F, 30, 5 + j * 4.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 5.0F, 30, 5 + j * 5.0F)
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 6.0F, 30, 5 + j * 6.0F)
        ' The -40 tick lands at 5 + 180 + 20 = 205.
        PictureBoxGainG.DrawLine(p, 20, 5 + j * 6.0F + 20, 30, 5 + j * 6.0F + 20)
        Using thickPen As New Pen(Color.White, 3)
            PictureBoxGainG.DrawLine(thickPen, 33, 5, 33, 5 + j * 6.0F + 20 + 1)
        End Using
        PictureBoxGainG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 1.0F, 40, 5 + j * 1.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 2.0F, 40, 5 + j * 2.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 3.0F, 40, 5 + j * 3.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 4.0F, 40, 5 + j * 4.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 5.0F, 40, 5 + j * 5.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 6.0F, 40, 5 + j * 6.0F)
        PictureBoxGainG.DrawLine(p, 36, 5 + j * 6.0F + 20, 40, 5 + j * 6.0F + 20)
        ' The brush is freed here; Pens.White is a shared system pen and is not disposed.
        b.Dispose()
        For i = 0 To 11
            GainPictureBox(i).BackgroundImage = PictureBoxGainImage
        Next i
        ' The previous bitmap is freed only now, after all boxes have switched to the new image.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub
    ''' <summary>
    ''' Draws a +6 to -40 dB scale in black on the system highlight colour at fixed coordinates: 30
    ''' px per 6 dB, with ticks 5 px below each label.
    ''' </summary>
    Private Sub drawPictureBoxGain6dB()
        PictureBoxGainImage = New Bitmap(PictureBoxGain.Width, PictureBoxGain.Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(SystemColors.Highlight)
        Dim b As New SolidBrush(Color.Black)
        Dim myFont As System.Drawing.Font
        myFont = Common.myFontYH9
        PictureBoxGainG.DrawString("+6", myFont, b, 6, 0)
        PictureBoxGainG.DrawString("0dB", myFont, b, 0, 30)
        PictureBoxGainG.DrawString("-6", myFont, b, 6, 60)
        PictureBoxGainG.DrawString("-12", myFont, b, 0, 90)
        PictureBoxGainG.DrawString("-18", myFont, b, 0, 120)
        PictureBoxGainG.DrawString("-24", myFont, b, 0, 150)
        PictureBoxGainG.DrawString("-30", myFont, b, 0, 180)
        PictureBoxGainG.DrawString("-36", myFont, b, 0, 210)
        PictureBoxGainG.DrawString("-40", myFont, b, 0, 230)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 35, 30, 35)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 65, 30, 65)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 95, 30, 95)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 125, 30, 125)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 155, 30, 155)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 185, 30, 185)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 215, 30, 215)
        PictureBoxGainG.DrawLine(Pens.Black, 20, 235, 30, 235)
        PictureBoxGainG.DrawLine(New Pen(New SolidBrush(Color.Black), 3), 33, 5, 33, 235)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 35, 40, 35)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 65, 40, 65)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 95, 40, 95)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 125, 40, 125)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 155, 40, 155)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 185, 40, 185)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 215, 40, 215)
        PictureBoxGainG.DrawLine(Pens.Black, 36, 235, 40, 235)
        For i = 0 To 11
            GainPictureBox(i).BackgroundImage = PictureBoxGainImage
        Next i
    End Sub
    ''' <summary>
    ''' A click on the scale strip, x from 20 to 40, moves that slider's button toward the click.
    ''' The button then has the box bounds applied and a top limit taken from the max-level setting.
    ''' </summary>
    Private Sub GainPictureBox_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        startP = e.Location
        If e.X > 19 And e.X < 41 Then
            startMove = 2
            For i As Int16 = 0 To 11
                ' The box is found by comparing hash codes with sender; if none matches, GainNum
                ' keeps its previous value.
                If GainPictureBox(i).GetHashCode = sender.GetHashCode Then
                    GainNum = i
                    Exit For
                End If
            Next i
            If GainNum > 3 Then
                GainBt(GainNum).BackgroundImage = My.Resources.po1
            Else
                GainBt(GainNum).BackgroundImage = My.Resources.p1

            End If
            Dim sv As New Integer
            ' Converts the click to parent coordinates; the -10 offset and the -7 and -16 bounds
            ' keep the button inside its box.
            sv = e.Y + GainPictureBox(GainNum).Location.Y - 10
            If sv < GainPictureBox(GainNum).Location.Y - 7 Then sv = GainPictureBox(GainNum).Location.Y - 7
            If sv > GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then sv = GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16
            ' The button moves exactly 5 dB (jiange / 6 * 5 px) toward the click, however near or
            ' far the click was, as long as that step stays inside the bounds; otherwise sv keeps
            ' the clamped click position. For example, jiange = 30 gives 25 px, so a button at 100
            ' with sv at 110 moves to 125.
            If sv > GainBt(GainNum).Location.Y Then
                If GainBt(GainNum).Location.Y + (jiange / 6.0F) * 5.0F < GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then
                    sv = CInt(GainBt(GainNum).Location.Y + (jiange / 6.0F) * 5.0F)
                End If
            ElseIf sv < GainBt(GainNum).Location.Y Then
                If GainBt(GainNum).Location.Y - (jiange / 6.0F) * 5.0F > GainPictureBox(GainNum).Location.Y - 7 Then
                    sv = CInt(GainBt(GainNum).Location.Y - (jiange / 6.0F) * 5.0F)
                End If
            End If
            ' Decibels above the getGainPy0 line that the button may reach. It is VolMax - 6 for
            ' sliders 1, 4, 7 and 11 when their max button shows FontOn, and 0 otherwise.
            Dim gain0dBHighLeght As Decimal = 0
            Select Case GainNum
                Case 1
                    If InputVolMaxButton.Text = FontOn Then
                        gain0dBHighLeght = InputVolMax.Value - 6
                    End If
                Case 4
                    If OutVolMaxButton.Text = FontOn Then
                        gain0dBHighLeght = OutVolMax.Value - 6
                    End If
                Case 7
                    If AuxVolMax0Button.Text = FontOn Then
                        gain0dBHighLeght = AuxVolMax0.Value - 6
                    End If
                Case 11
                    If AuxVolMax1Button.Text = FontOn Then
                        gain0dBHighLeght = AuxVolMax1.Value - 6
                    End If
            End Select
            ' Top limit: VolMax 0 gives -6, which puts the limit jiange pixels below getGainPy0 of
            ' the box top, while VolMax 6 puts it on that line itself.
            If (sv < Common.winAPI.getGainPy0(GainPictureBox(GainNum).Location.Y) - CType(gain0dBHighLeght, Single) * jiange / 6.0F) Then
                sv = CInt(Common.winAPI.getGainPy0(GainPictureBox(GainNum).Location.Y) - CType(gain0dBHighLeght, Single) * jiange / 6.0F)
            End If
            GainBt(GainNum).Location = New Point(GainBt(GainNum).Location.X, sv)

            setTextGain()

            ' Sliders 7 and 11 are linked. The text is copied and setPbGain runs with GainNum
            ' switched to the partner, and then GainNum is restored to the clicked slider.
            If GainNum = 7 Then
                GainText(11).Text = GainText(7).Text
                GainNum = 11
                setPbGain()
                GainNum = 7

            ElseIf GainNum = 11 Then
                GainText(7).Text = GainText(11).Text
                GainNum = 7
                setPbGain()
                GainNum = 11
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends only when the press came from a scale click, then restores the po0 or p0 image of the
    ''' box found by hash code.
    ''' </summary>
    Private Sub GainPictureBox_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If startMove = 2 Then
            TimerSendStart(8)
        End If
        startMove = 0
        For i As Int16 = 0 To 11
            If GainPictureBox(i).GetHashCode = sender.GetHashCode Then
                GainNum = i
                If GainNum > 3 Then
                    GainBt(GainNum).BackgroundImage = My.Resources.po0
                Else
                    GainBt(GainNum).BackgroundImage = My.Resources.p0

                End If
                Exit For
            End If
        Next i

    End Sub
    ''' <summary>
    ''' The slider is found by which button has focus; if none has focus, GainNum is unchanged.
    ''' </summary>
    Private Sub GainBt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        startP = e.Location
        startMove = 1

        For i As Int16 = 0 To 11
            If GainBt(i).Focused Then
                GainNum = i

                If GainNum > 3 Then
                    GainBt(GainNum).BackgroundImage = My.Resources.po1
                Else
                    GainBt(GainNum).BackgroundImage = My.Resources.p1

                End If

                Exit For
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Only startMove 2 triggers the send. GainBt_MouseDown sets 1, so the send here depends on
    ''' startMove having become 2 since the press.
    ''' </summary>
    Private Sub GainBt_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If startMove = 2 Then
            TimerSendStart(8)
        End If
        startMove = 0
    End Sub


End Class
