' Handles the PEQ curve editor. Mouse drags on the picture box move the point of a band, the
' high-pass or the low-pass, and the resulting frequency, gain or Q is written back into the
' matching numeric controls. The buttons either reset every band or toggle bypass, then call
' TimerSendStart. The shared index PeqEqN picks the target: 0 to UBound(PeqEqP) are the bands,
' UBound + 1 is the high-pass and UBound + 2 is the low-pass. setDataFc and getDataFc convert
' between hertz and X pixels on a log-like axis of 228 px per decade, and PeqInitEqPxy uses
' setDataFc with a dB-to-pixel scale to place the points. The other functions are curve and Q
' helpers: Gaussian shapes, a first-order smoothing step and lookup tables that map Q values.
Imports System.Math
Partial Public Class Form1
    Inherits Form
#Region "参数设置界面 PEQ 调频器部分"

    ''' <summary>
    ''' Text and caption of the Yes/No confirmation box shown by PeqBtResetAllPeq_Click.
    ''' </summary>
    Dim BtResetAllPeqMsgBoxMsg As String
    Dim BtResetAllPeqMsgBoxTitle As String

    ''' <summary>
    ''' Drives the curve editor from mouse moves. With PeqEqMouseDownLR = 1 the drag sets frequency
    ''' from X and, for bands, gain from Y. With 2 a horizontal drag changes the selected band's Q.
    ''' Otherwise the method only hit-tests the points to choose the cursor. The pixel limits come
    ''' from passing the target control's frequency Minimum and Maximum through setDataFc, so the
    ''' dragged X stays inside the span that maps back to that control's range.
    ''' </summary>
    Private Sub TabPagePeqPictureBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim mmin As Decimal = 69
        Dim mmax As Decimal = 753
        ' The pixel range comes from the high-pass control, the low-pass control, or, for any
        ' band, band 0's frequency limits.
        If PeqEqN = UBound(PeqEqP) + 1 Then
            mmin = setDataFc(PeqEqDataHPFc.Minimum)
            mmax = setDataFc(PeqEqDataHPFc.Maximum)
        ElseIf PeqEqN = UBound(PeqEqP) + 2 Then
            mmin = setDataFc(PeqEqDataLPFc.Minimum)
            mmax = setDataFc(PeqEqDataLPFc.Maximum)
        Else
            mmin = setDataFc(PeqEqDataFc(0).Minimum)
            mmax = setDataFc(PeqEqDataFc(0).Maximum)
        End If

        Dim p As PointF = e.Location
        If PeqEqMouseDownLR = 1 Then
            ' When X hits either end, band drags show the band's frequency control in the status
            ' label; high-pass and low-pass drags clamp without this call.
            If p.X < mmin Then
                p.X = mmin
                If PeqEqN < UBound(PeqEqP) + 1 Then LabelStatusShow(PeqEqDataFc(PeqEqN))
            ElseIf p.X > mmax Then
                p.X = mmax
                If PeqEqN < UBound(PeqEqP) + 1 Then LabelStatusShow(PeqEqDataFc(PeqEqN))
            End If
            ' Y is kept inside 0 to H so the gain formula below stays within +18 to -18 dB before
            ' the control's own limits are applied.
            If p.Y < 0 Then
                p.Y = 0
            ElseIf p.Y > H Then
                p.Y = H
            End If
            Dim gNumber As String
            If PeqEqN < UBound(PeqEqP) + 1 Then
                ' Y 0 to H (the box as shown, 312 at the designer size) maps linearly to +18 to
                ' -18 dB: Y 0 gives +18.0, H / 2 gives 0.0 and H gives -18.0. The string is
                ' compared and assigned through implicit numeric conversion.
                gNumber = FormatNumber(18 - 36 * p.Y / H, 1)
                ' Gain is then held to the control's own Minimum and Maximum before it is written.
                If gNumber > PeqEqDataGain(PeqEqN).Maximum Then
                    gNumber = PeqEqDataGain(PeqEqN).Maximum
                ElseIf gNumber < PeqEqDataGain(PeqEqN).Minimum Then
                    gNumber = PeqEqDataGain(PeqEqN).Minimum
                End If
                PeqEqDataGain(PeqEqN).Value = gNumber
            End If
            ' getDataFc turns the clamped X back into hertz; for example X 262.5 gives 150 Hz.
            Dim hNumber As Decimal = getDataFc(p.X)

            If PeqEqN = UBound(PeqEqP) + 1 Then
                PeqEqDataHPFc.Value = hNumber
            ElseIf PeqEqN = UBound(PeqEqP) + 2 Then
                PeqEqDataLPFc.Value = hNumber
            Else
                PeqEqDataFc(PeqEqN).Value = hNumber
            End If
        ElseIf PeqEqMouseDownLR = 2 Then
            ' Q applies to bands only. Dragging right lowers Q and dragging left raises it, by 0.1
            ' per pixel for type index 0 and 0.01 per pixel for other types; for example Q 2.0
            ' moved 5 px right with type 0 becomes 1.5.
            If PeqEqN < UBound(PeqEqP) + 1 Then
                Dim qNumber As Decimal

                If PeqEqType(PeqEqN).SelectedIndex = 0 Then
                    qNumber = PeqEqDataQ(PeqEqN).Value - (p.X - startP.X) / 10
                Else
                    qNumber = PeqEqDataQ(PeqEqN).Value - (p.X - startP.X) / 100
                End If

                If qNumber < PeqEqDataQ(PeqEqN).Minimum Then
                    qNumber = PeqEqDataQ(PeqEqN).Minimum
                ElseIf qNumber > PeqEqDataQ(PeqEqN).Maximum Then
                    qNumber = PeqEqDataQ(PeqEqN).Maximum

                End If

                PeqEqDataQ(PeqEqN).Value = qNumber
                ' startP moves to the current point so each event applies only the movement since
                ' the previous event, not since the button went down.
                startP = p
            End If
        Else
            ' The hit box runs from 2 * PrecisionNum left of and above a point to PrecisionNum
            ' right of and below it. The high-pass is tested first, then the low-pass, then the
            ' bands.
            If e.X > PeqHpP.X - PrecisionNum - PrecisionNum And e.X < PeqHpP.X + PrecisionNum And e.Y > PeqHpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqHpP.Y + PrecisionNum Then
                TabPagePeqPictureBox.Cursor = Common.myCursorStyle1
            ElseIf e.X > PeqLpP.X - PrecisionNum - PrecisionNum And e.X < PeqLpP.X + PrecisionNum And e.Y > PeqLpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqLpP.Y + PrecisionNum Then
                TabPagePeqPictureBox.Cursor = Common.myCursorStyle1
            Else
                ' Only checked bands are tested. Each checked band that misses sets
                ' myCursorStyle0, and the loop stops at the first hit so myCursorStyle1 stays.
                For q As Integer = 0 To UBound(PeqEqP)
                    If PeqEqCheckBox(q).Checked = True Then
                        If e.X > PeqEqP(q).X - PrecisionNum - PrecisionNum And e.X < PeqEqP(q).X + PrecisionNum And e.Y > PeqEqP(q).Y - PrecisionNum - PrecisionNum And e.Y < PeqEqP(q).Y + PrecisionNum Then
                            TabPagePeqPictureBox.Cursor = Common.myCursorStyle1
                            Exit For
                        End If
                        TabPagePeqPictureBox.Cursor = Common.myCursorStyle0
                    End If

                Next
            End If

        End If
    End Sub

    Private Sub PeqBtResetAllPeq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' No is the default button, so Enter answers No.
        Dim Ret = MsgBox(BtResetAllPeqMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, BtResetAllPeqMsgBoxTitle)
        If Ret = MsgBoxResult.Yes Then
            PeqResetAllPeq()
            TimerSendStart(2)
        Else
        End If

    End Sub

    ''' <summary>
    ''' Resets every band's type index and gain to 0. The high-pass and low-pass are handed to
    ''' PeqsetEqPxyTemp with all zeros. Each band is handed its current frequency, Q, gain and type
    ''' before those controls change, with gain passed as 0 when its PeqEqPingZhiCheck box is
    ''' checked. PeqEqN is changed along the way and ends on the last band.
    ''' </summary>
    Private Sub PeqResetAllPeq()
        Dim w As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim h As Integer = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim pmod As PointF
        pmod.X = 0
        pmod.Y = h / 2
        PeqEqN = UBound(PeqEqP) + 1
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
        PeqEqN = UBound(PeqEqP) + 2
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
        For q As Integer = 0 To UBound(PeqEqP)
            PeqEqN = q
            If PeqEqPingZhiCheck(q).Checked Then
                PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
            Else
                PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
            End If
            PeqEqType(q).SelectedIndex = 0
            PeqEqDataGain(PeqEqN).Value = 0
        Next

    End Sub

    ''' <summary>
    ''' A Peqbypass of 1 becomes 0 and any other value becomes 1, before the redraw and
    ''' TimerSendStart(3).
    ''' </summary>
    Private Sub PeqBtBypass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Peqbypass = 1 Then
            Peqbypass = 0
        Else
            Peqbypass = 1
        End If
        PeqDrawUpdate()
        TimerSendStart(3)
    End Sub


    ''' <summary>
    ''' Shared frequency handler. The high-pass and low-pass controls, picked out by comparing hash
    ''' codes, also update the status label; every change redraws the curve.
    ''' </summary>
    Private Sub PeqEqDataFc_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.GetHashCode = PeqEqDataHPFc.GetHashCode Or sender.GetHashCode = PeqEqDataLPFc.GetHashCode Then
            LabelStatusShow(sender)
        End If
        PeqDrawUpdate()
    End Sub

    ''' <summary>
    ''' Places every point from the controls. X comes through setDataFc, and Y sits h / 36 px per dB
    ''' from the vertical middle, moving upward for boost. With h = 311 the middle is 155.5, and +6
    ''' dB gives 155.5 - 6 * 311 / 36 ≈ 103.7. The high-pass and low-pass points sit on the middle
    ''' line.
    ''' </summary>
    Private Sub PeqInitEqPxy()
        Dim w As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim h As Integer = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim pmod As PointF
        pmod.X = 0
        pmod.Y = h / 2
        For q As Integer = 0 To UBound(PeqEqP)
            PeqEqP(q).X = setDataFc(PeqEqDataFc(q).Value)
            PeqEqP(q).Y = pmod.Y - h / 36 * PeqEqDataGain(q).Value
        Next
        PeqHpP.X = setDataFc(PeqEqDataHPFc.Value)
        PeqHpP.Y = pmod.Y
        PeqLpP.X = setDataFc(PeqEqDataLPFc.Value)
        PeqLpP.Y = pmod.Y
    End Sub
    Public Sub zDebug(ByVal s As String)
        Debug.WriteLine(s)
    End Sub
    ''' <summary>
    ''' With a = 0.25, newValue 1 and OldValue 4, the result is 0.25 * 1 + 4 * 0.75 = 3.25.
    ''' </summary>
    Public Function firstLFilter(ByVal newValue As Single, ByVal a As Single, ByVal OldValue As Single) As Single
        ' a = 1 returns newValue, a = 0 returns OldValue, and values between blend the two.
        firstLFilter = a * newValue + OldValue * (1.0F - a)
    End Function
    ''' <summary>
    ''' Gaussian bell of height a centred on x = b with width c, subtracted from poY so that a
    ''' positive a rises above the baseline on screen, where Y grows downward. At x = b the result
    ''' is poY - a.
    ''' </summary>
    Private Function mathY2(ByVal x As Single, ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Dim y As Single
        y = a * Exp(-((x - b) ^ 2) / (2 * (c ^ 2)))
        mathY2 = poY - y
    End Function

    ''' <summary>
    ''' Normal density with mean u and standard deviation a. Its peak at x = u is 1 / (Sqrt(2 * PI)
    ''' * a), about 0.399 for a = 1.
    ''' </summary>
    Private Function mathY(ByVal x As Single, ByVal u As Single, ByVal a As Single) As Single
        Dim y As Single
        y = 1 / (Sqrt(2 * PI) * a) * Exp(-((x - u) ^ 2) / (2 * (a ^ 2)))
        mathY = y
    End Function

    ''' <summary>
    ''' Maps hertz to X pixels. Each decade takes 228 px, split across its nine steps as 69, 40, 28,
    ''' 22, 18, 16, 13, 12 and 10 px. So 10 Hz is 0, 100 Hz is 228, 1 kHz is 456, 10 kHz is 684, 20
    ''' kHz is 753 and 30 kHz is 793. Inside a step the mapping is linear: 150 Hz gives 228 + 69 *
    ''' 50 / 100 = 262.5. Input below 10 or above 30000 is returned unchanged.
    ''' </summary>
    Public Function setDataFc(ByVal daFc As Single) As Single
        If daFc >= 10 And daFc <= 20 Then
            daFc = 69 * (daFc - 10) / 10
        ElseIf daFc > 20 And daFc <= 30 Then
            daFc = 69 + 40 * (daFc - 20) / 10
        ElseIf daFc > 30 And daFc <= 40 Then
            daFc = 69 + 40 + 28 * (daFc - 30) / 10
        ElseIf daFc > 40 And daFc <= 50 Then
            daFc = 69 + 40 + 28 + 22 * (daFc - 40) / 10
        ElseIf daFc > 50 And daFc <= 60 Then
            daFc = 69 + 40 + 28 + 22 + 18 * (daFc - 50) / 10
        ElseIf daFc > 60 And daFc <= 70 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 * (daFc - 60) / 10
        ElseIf daFc > 70 And daFc <= 80 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 70) / 10
        ElseIf daFc > 80 And daFc <= 90 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 80) / 10
        ElseIf daFc > 90 And daFc <= 100 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 90) / 10

        ElseIf daFc > 100 And daFc <= 200 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 100) / 100
        ElseIf daFc > 200 And daFc <= 300 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 200) / 100
        ElseIf daFc > 300 And daFc <= 400 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 * (daFc - 300) / 100
        ElseIf daFc > 400 And daFc <= 500 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 * (daFc - 400) / 100
        ElseIf daFc > 500 And daFc <= 600 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 * (daFc - 500) / 100
        ElseIf daFc > 600 And daFc <= 700 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 * (daFc - 600) / 100
        ElseIf daFc > 700 And daFc <= 800 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 700) / 100
        ElseIf daFc > 800 And daFc <= 900 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 800) / 100
        ElseIf daFc > 900 And daFc <= 1000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 900) / 100
        ElseIf daFc > 1000 And daFc <= 2000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 1000) / 1000

        ElseIf daFc > 2000 And daFc <= 3000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 2000) / 1000

        ElseIf daFc > 3000 And daFc <= 4000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 * (daFc - 3000) / 1000

        ElseIf daFc > 4000 And daFc <= 5000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 * (daFc - 4000) / 1000
        ElseIf daFc > 5000 And daFc <= 6000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 * (daFc - 5000) / 1000
        ElseIf daFc > 6000 And daFc <= 7000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 * (daFc - 6000) / 1000
        ElseIf daFc > 7000 And daFc <= 8000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 7000) / 1000
        ElseIf daFc > 8000 And daFc <= 9000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 8000) / 1000
        ElseIf daFc > 9000 And daFc <= 10000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 9000) / 1000

        ElseIf daFc > 10000 And daFc <= 20000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 10000) / 10000

        ElseIf daFc > 20000 And daFc <= 30000 Then
            daFc = 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 20000) / 10000

        End If
        Return daFc
    End Function

    ''' <summary>
    ''' Returns the table entry at index daQ * 10 - 1, rounded to Short, so daQ 0.1 gives 128 and
    ''' 1.0 gives 36. daQ has to lie between 0.1 and the table length / 10; an index outside the
    ''' array throws.
    ''' </summary>
    Public Function setDataQ(ByVal daQ As Single) As Single
        Dim qTable() As Single = New Single() {128, 108, 102, 96, 89, 77, 65, 50, 40, 36, 34, 30, 28, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18.5, 18, 17, 16.5, 16, 15, 14.5, 14, 13.5, 13, 12.5, 12, 11.5, 11, 10.5, 10, 9.95, 9.9, 9.85, 9.8, 9.766, 9.733, 9.7, 9.666, 9.633, 9.6, 9.55, 9.5, 9.34, 9.17, 9, 8.875, 8.75, 8.625, 8.5, 8.33, 8.17, 8, 7.87, 7.73, 7.6, 7.475, 7.35, 7.225, 7.1, 7, 6.9, 6.8, 6.7, 6.62, 6.54, 6.46, 6.38, 6.3, 6.225, 6.15, 6.075, 6, 5.94, 5.88, 5.82, 5.76, 5.7, 5.62, 5.54, 5.46, 5.38, 5.3, 5.24, 5.18, 5.12, 5.06, 5, 4.97, 4.93, 4.9, 4.87, 4.83, 4.8, 4.75, 4.7, 4.65, 4.6, 4.55, 4.5, 4.45, 4.4, 4.35, 4.3, 4.25, 4.2, 4.171, 4.143, 4.114, 4.086, 4.057, 4.028, 4, 3.971, 3.943, 3.914, 3.886, 3.857, 3.8283, 3.8, 3.775, 3.75, 3.725, 3.7, 3.675, 3.65, 3.625, 3.6, 3.56, 3.52, 3.48, 3.44, 3.4, 3.38, 3.36, 3.34, 3.32, 3.3, 3.28, 3.26, 3.24, 3.22, 3.2, 3.18, 3.16, 3.14, 3.12, 3.1, 3.08, 3.06, 3.04, 3.02, 3, 2.97, 2.94, 2.91, 2.88, 2.85, 2.83, 2.8, 2.77, 2.74, 2.71, 2.68, 2.65, 2.62, 2.6, 2.57, 2.54, 2.51, 2.48, 2.45, 2.42, 2.4, 2.37, 2.34, 2.31, 2.28, 2.25, 2.23, 2.2, 2.17, 2.14, 2.11, 2.08, 2.05, 2.02, 2, 2, 2, 2, 2, 2}
        Dim tempQ As Short
        tempQ = daQ * 10 - 1
        Return qTable(tempQ)
    End Function
    ''' <summary>
    ''' Finds the first i where daQ lies between the descending qTable(i) and qTable(i + 1), then
    ''' returns qTable2 at the mirrored index UBound(qTable) - i. daQ 0 matches only the last pair,
    ''' giving index 1 and 120. daQ above 128 or below 0 matches nothing, and index 0 returns 128.
    ''' qTable2 needs at least as many entries as qTable.
    ''' </summary>
    Public Function setDataQ1(ByVal daQ As Single) As Single
        Dim qTable() As Single = New Single() {128, 121, 114, 108, 102, 96, 91, 85, 81, 76, 72, 68, 64, 60, 57, 54, 51, 48, 45, 43, 40, 38, 36, 34, 32, 30, 29, 27, 25, 24, 23, 21, 20, 19, 18, 17, 16, 15, 14, 13.5, 12.7, 12, 11.3, 10.7, 10.1, 9.5, 9, 8.5, 8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6, 3.4, 3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5, 1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.5, 0.4, 0.3, 0.2, 0.1, 0}
        Dim qTable2() As Single = New Single() {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 38, 36, 34, 32, 30, 29, 28, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14, 13, 12, 11, 10, 9.9, 9.8, 9.7, 9.6, 9.5, 9, 8.5, 8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6, 3.4, 3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5, 1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.53, 0.5, 0.47, 0.45, 0.42, 0.4}

        Dim tempQ As Short = 0
        Dim i As Integer
        For i = 0 To UBound(qTable) - 1
            If qTable(i) >= daQ And qTable(i + 1) <= daQ Then
                tempQ = UBound(qTable) - i
                Exit For
            End If
        Next
        Return qTable2(tempQ)
    End Function

    ''' <summary>
    ''' Returns a table entry at index daQ * 100 / 16, rounded to Short. daQ 1.6 gives index 10 and
    ''' 65, and daQ 8 gives index 50 and about 6.3.
    ''' </summary>
    Public Function setDataQ0(ByVal daQ As Single) As Single
        Dim qTable() As Single = New Single() {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 35, 30, 25, 20, 16, 13, 11, 10, 9.5, 9.1, 8.8, 8.6, 8.5, 8.4, 8.41, 8.38, 8.36, 8.34, 18, 17, 16, 15, 14, 13.5, 12.7, 12, 11.3, 10.7, 10.1, 9.5, 9, 8.5, 8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6, 3.4, 3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5, 1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.53, 0.5, 0.47, 0.45, 0.42, 0.4}

        Dim i As Integer
        ' Entries 30 to 100 are rebuilt on each call, each 0.1 below the one before, starting from
        ' entry 29 (8.4). Their literal values are replaced, and entry 100 ends near 1.3. The
        ' table therefore needs at least 101 entries.
        For i = 30 To 100
            qTable(i) = (qTable(i - 1) - 0.1)
        Next
        Dim tempQ As Short = 0
        tempQ = daQ * 100 / 16

        Return qTable(tempQ)
    End Function

    ''' <summary>
    ''' Linear map that sends 0.26 to 0.01 and 1.0 to 0.026; each 0.74 of daQ adds 0.016.
    ''' </summary>
    Public Function setDataLowShelfQ(ByVal daQ As Single) As Single
        Return (daQ - 0.26) * 0.016 / 0.74 + 0.01
    End Function


    ''' <summary>
    ''' Scales PtY's distance from poY by 1 + daQ; with poY 150, PtY 100 and daQ 0.2 the result is
    ''' 90. setHLpYRight uses 1 - daQ instead, giving 110 for the same input and poY itself when daQ
    ''' is 1.
    ''' </summary>
    Public Function setHLpYLeft(ByVal PtY As Single, ByVal daQ As Single) As Single
        Dim y As Single
        y = poY + (PtY - poY) * (1 + daQ)
        Return y
    End Function

    Public Function setHLpYRight(ByVal PtY As Single, ByVal daQ As Single) As Single
        Dim y As Single
        y = poY + (PtY - poY) * (1 - daQ)
        Return y
    End Function
    ''' <summary>
    ''' Moves PmainY by the amount PtY differs from PmainTempY: PmainY 200, PmainTempY 120 and PtY
    ''' 100 give 180.
    ''' </summary>
    Public Function setPMainY(ByVal PmainY As Single, ByVal PmainTempY As Single, ByVal PtY As Single) As Single
        Dim y As Single
        y = PmainY - (PmainTempY - PtY)
        Return y
    End Function

    ''' <summary>
    ''' Inverse of setDataFc. The same 228 px per decade breakpoints turn X back into hertz; for
    ''' example X 262.5 gives 100 + 100 * 34.5 / 69 = 150. X below 0 or above 793 matches no branch
    ''' and returns 0. The Decimal result is converted to Single on return.
    ''' </summary>
    Public Function getDataFc(ByVal pX As Single) As Single
        '10 20 30 40 50 60 70 80 90 100 200 300 400 500 600 700 800 900
        '1000 2000 3000 4000 5000 6000 7000 8000 9000 10000 11000 12000 13000 14000 15000 16000 17000 18000 19000 20000
        Dim dafc2000 As Decimal = 0
        If pX >= 0 And pX <= 69 Then
            dafc2000 = 10 + 10 * pX / 69
        ElseIf pX > 69 And pX <= 109 Then
            dafc2000 = 20 + 10 * (pX - 69) / 40
        ElseIf pX > 109 And pX <= 137 Then
            dafc2000 = 30 + 10 * (pX - 69 - 40) / 28
        ElseIf pX > 137 And pX <= 159 Then
            dafc2000 = 40 + 10 * (pX - 69 - 40 - 28) / 22
        ElseIf pX > 159 And pX <= 177 Then
            dafc2000 = 50 + 10 * (pX - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 177 And pX <= 193 Then
            dafc2000 = 60 + 10 * (pX - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 193 And pX <= 206 Then
            dafc2000 = 70 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 206 And pX <= 218 Then
            dafc2000 = 80 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 218 And pX <= 228 Then
            dafc2000 = 90 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10

        ElseIf pX > 228 And pX <= 297 Then
            dafc2000 = 100 + 100 * (pX - 228) / 69
        ElseIf pX > 297 And pX <= 337 Then
            dafc2000 = 200 + 100 * (pX - 228 - 69) / 40
        ElseIf pX > 337 And pX <= 365 Then
            dafc2000 = 300 + 100 * (pX - 228 - 69 - 40) / 28
        ElseIf pX > 365 And pX <= 387 Then
            dafc2000 = 400 + 100 * (pX - 228 - 69 - 40 - 28) / 22
        ElseIf pX > 387 And pX <= 405 Then
            dafc2000 = 500 + 100 * (pX - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 405 And pX <= 421 Then
            dafc2000 = 600 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 421 And pX <= 434 Then
            dafc2000 = 700 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 434 And pX <= 446 Then
            dafc2000 = 800 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 446 And pX <= 456 Then
            dafc2000 = 900 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10

        ElseIf pX > 456 And pX <= 525 Then
            dafc2000 = 1000 + 1000 * (pX - 228 - 228) / 69
        ElseIf pX > 525 And pX <= 565 Then
            dafc2000 = 2000 + 1000 * (pX - 228 - 228 - 69) / 40
        ElseIf pX > 565 And pX <= 593 Then
            dafc2000 = 3000 + 1000 * (pX - 228 - 228 - 69 - 40) / 28
        ElseIf pX > 593 And pX <= 615 Then
            dafc2000 = 4000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28) / 22
        ElseIf pX > 615 And pX <= 633 Then
            dafc2000 = 5000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 633 And pX <= 649 Then
            dafc2000 = 6000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 649 And pX <= 662 Then
            dafc2000 = 7000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 662 And pX <= 674 Then
            dafc2000 = 8000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 674 And pX <= 684 Then
            dafc2000 = 9000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10

        ElseIf pX > 684 And pX <= 753 Then
            ' Past 10 kHz only two steps exist, 69 px up to 20 kHz and 40 px up to 30 kHz,
            ' matching the last two branches of setDataFc.
            dafc2000 = 10000 + 10000 * (pX - 228 - 228 - 228) / 69
        ElseIf pX > 753 And pX <= 793 Then
            dafc2000 = 20000 + 10000 * (pX - 228 - 228 - 228 - 69) / 40

        End If
        Return dafc2000
    End Function


#End Region

End Class
