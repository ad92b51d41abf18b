' Handles the parametric EQ editing page, keeping the per-band numeric controls, the high-pass and
' low-pass filter controls and the graph picture box in step. Control events and mouse presses on
' the graph choose a selected index PeqEqN: values 0 to UBound(PeqEqP) are bands, UBound+1 is the
' high-pass filter and UBound+2 is the low-pass filter. Each path then rebuilds the temporary
' curve in PeqPmainTemp with PeqsetEqPxyTemp, redraws through PeqDrawUpdate and Peqdraw, and
' starts the send timer with TimerSendStart(1). PeqEqMouseDownLR and PeqEqPingZhi are flags that
' last only across a drag or a single Peqdraw call.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prefix for the status label when a control sits at its maximum; FontValueMin plays the same
    ''' role for the minimum.
    ''' </summary>
    Dim FontValueMax As String
    Dim FontValueMin As String
    ''' <summary>
    ''' Hit-test tolerance for the graph icons; the accepted box runs from two tolerances before the
    ''' icon centre to one tolerance after it.
    ''' </summary>
    Private ReadOnly PrecisionNum As Single

    ''' <summary>
    ''' Set only on a right-button press over a band icon.
    ''' </summary>
    Dim startP As PointF '右键按下鼠标位置

    ''' <summary>
    ''' Icon centres used to hit-test presses on the graph; PeqLpP plays the same role for the
    ''' low-pass icon.
    ''' </summary>
    Dim PeqHpP As PointF '高通图标
    Dim PeqLpP As PointF '低通图标

    ''' <summary>
    ''' Set by PeqsetEqPxyTemp for high-pass, low-pass and shelf curves; PeqdataQ and PeqdataGain
    ''' are set only for the shelf types.
    ''' </summary>
    Dim PeqdataFc As Single
    Dim PeqdataQ As Single
    Dim PeqdataGain As Single

    Dim PeqEqPingZhi As Short '均衡手动屏蔽时，不自动发生复选事件
    ''' <summary>
    ''' 0 means no drag; MouseUp puts it back to 0.
    ''' </summary>
    Dim PeqEqMouseDownLR As Short '均衡鼠标按下标记：1左键拖动，2右键拖动
    Dim TabPagePeqPictureBox As PictureBox

    ''' <summary>
    ''' Shared by band checkboxes and Fc/Q controls. It finds the band by comparing hash codes and
    ''' shows the range status only for Fc and Q. If no control matches, PeqEqN keeps its old value
    ''' and the redraw still runs.
    ''' </summary>
    Private Sub PeqEqCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        For n = 0 To UBound(PeqEqP)
            If sender.GetHashCode = PeqEqDataFc(n).GetHashCode Or sender.GetHashCode = PeqEqDataQ(n).GetHashCode Then LabelStatusShow(sender)
            If sender.GetHashCode = PeqEqCheckBox(n).GetHashCode Or sender.GetHashCode = PeqEqDataFc(n).GetHashCode Or sender.GetHashCode = PeqEqDataQ(n).GetHashCode Then
                PeqEqN = n
            End If
        Next
        PeqDrawUpdate()
    End Sub

    ''' <summary>
    ''' Late-bound through Object, so the sender must expose value, Minimum and Maximum. For
    ''' example, a control at 100 with range 0 to 100 shows the max prefix followed by ": 0 to 100";
    ''' a value strictly inside the range clears the label.
    ''' </summary>
    Private Sub LabelStatusShow(sender As Object)
        If sender.value = sender.Maximum Then
            LabelStatus.Text = FontValueMax & ": " & sender.Minimum & " to " & sender.Maximum
        ElseIf sender.value = sender.Minimum Then
            LabelStatus.Text = FontValueMin & ": " & sender.Minimum & " to " & sender.Maximum
        Else
            LabelStatus.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A band index draws with that band's control values; a filter index passes zeros, so Peqdraw
    ''' works from the selection alone. Every path starts the send timer.
    ''' </summary>
    Private Sub PeqDrawUpdate() '绘制更新
        If PeqEqN < UBound(PeqEqP) + 1 Then
            Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)
            TimerSendStart(1)
        Else
            Peqdraw(PeqEqN, 0, 0, 0, 0, True)
            If PeqEqN = UBound(PeqEqP) + 1 Then
                TimerSendStart(1)
            Else
                TimerSendStart(1)
            End If
        End If
    End Sub

    Private Sub PeqEqDataFc_MouseWheel(sender As Object, e As EventArgs)
        ' Moves focus to the control being scrolled, so the focus-driven colouring follows the
        ' wheel.
        sender.Focus()
    End Sub

    ''' <summary>
    ''' Same band lookup as the checkbox handler, but the status line is refreshed for any gain
    ''' change.
    ''' </summary>
    Private Sub PeqEqDataGain_ValueChanged(sender As Object, e As EventArgs)
        For n = 0 To UBound(PeqEqP)
            If sender.GetHashCode = PeqEqDataGain(n).GetHashCode Then PeqEqN = n
        Next
        LabelStatusShow(sender)
        PeqDrawUpdate()
    End Sub

    Private Sub PeqEqDataFc_GotFocus(sender As Object, e As EventArgs)
        PeqsetEqTextColor()
    End Sub

    ''' <summary>
    ''' There are three cases: a focused high-pass control, a focused low-pass control, or any
    ''' control of a band. The selection and the highlight colours follow whichever case matches.
    ''' </summary>
    Private Sub PeqsetEqTextColor() '设置均衡焦点对应色彩
        If PeqEqDataHPFc.Focused Or PeqEqDataHPFilter.Focused Then
            PeqEqN = UBound(PeqEqP) + 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.BackColor = myTextSelectBackColor
            PeqEqDataHPFilter.BackColor = myTextSelectBackColor
            PeqEqDataLPFc.BackColor = myTextBackColor
            PeqEqDataLPFilter.BackColor = myTextBackColor
            PeqSetEqDataDefaultColor()
        ElseIf PeqEqDataLPFc.Focused Or PeqEqDataLPFilter.Focused Then
            PeqEqN = UBound(PeqEqP) + 2
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.BackColor = myTextBackColor
            PeqEqDataHPFilter.BackColor = myTextBackColor
            PeqEqDataLPFc.BackColor = myTextSelectBackColor
            PeqEqDataLPFilter.BackColor = myTextSelectBackColor
            PeqSetEqDataDefaultColor()
        Else
            For n = 0 To UBound(PeqEqP)
                If PeqEqCheckBox(n).Focused Or PeqEqDataFc(n).Focused Or PeqEqDataQ(n).Focused Or
                    PeqEqDataGain(n).Focused Or PeqEqType(n).Focused Then
                    ' The curve is rebuilt only when focus moves to a different band, so moving
                    ' between one band's own controls costs no redraw.
                    If PeqEqN <> n Then
                        PeqEqN = n
                        ' A checked PingZhi box builds the temporary curve with gain 0.
                        If PeqEqPingZhiCheck(PeqEqN).Checked Then
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
                        Else
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
                        End If
                        PeqDrawUpdate()
                    End If
                End If
            Next
            ' Exactly the selected band is highlighted; the filter controls return to the normal
            ' colour.
            For n = 0 To UBound(PeqEqP)
                If PeqEqN = n Then
                    PeqEqDataFc(n).BackColor = myTextSelectBackColor
                    PeqEqDataQ(n).BackColor = myTextSelectBackColor
                    PeqEqDataGain(n).BackColor = myTextSelectBackColor
                    PeqEqType(n).BackColor = myTextSelectBackColor
                Else
                    PeqEqDataFc(n).BackColor = myTextBackColor
                    PeqEqDataQ(n).BackColor = myTextBackColor
                    PeqEqDataGain(n).BackColor = myTextBackColor
                    PeqEqType(n).BackColor = myTextBackColor
                End If
            Next
            PeqEqDataHPFc.BackColor = myTextBackColor
            PeqEqDataLPFc.BackColor = myTextBackColor
            PeqEqDataHPFilter.BackColor = myTextBackColor
            PeqEqDataLPFilter.BackColor = myTextBackColor
        End If
    End Sub

    Private Sub PeqSetEqDataDefaultColor() '设置均衡非焦点对应色彩
        For n = 0 To UBound(PeqEqP)
            PeqEqDataFc(n).BackColor = myTextBackColor
            PeqEqDataQ(n).BackColor = myTextBackColor
            PeqEqDataGain(n).BackColor = myTextBackColor
            PeqEqType(n).BackColor = myTextBackColor
        Next
    End Sub

    ''' <summary>
    ''' Fills the Y values of PeqPmainTemp(0..Peqn) for one band or filter. The local PeqP has
    ''' 2*Peqn+1 points. Its second half repeats the X values in reverse with Y on the middle line,
    ''' but only the first half is copied out. Gain is scaled at ymax/36 pixels per unit: with ymax
    ''' 359, a gain of 6 sits about 60 pixels above the midline.
    ''' </summary>
    Private Sub PeqsetEqPxyTemp(ByVal eqNum As Short, ByVal daFc As Single, ByVal daQ As Single, ByVal daGain As Single, ByVal daType As Short)
        '设置全局Peq曲线
        Dim xmax As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim ymax As Integer = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim startPt As PointF
        startPt.X = 0
        startPt.Y = ymax / 2
        ' Indices past the last band select the high-pass (UBound+1) or low-pass (UBound+2)
        ' filter; their gain and Q come from the filter text, not from the arguments.
        If eqNum > UBound(PeqEqP) Then
            Dim PeqP(Peqn * 2) As PointF
            Dim PeqHPLPx As Single = 0
            Dim PeqHPLPx2 As Single = Peqn * 2
            Dim Px As Single
            If eqNum = UBound(PeqEqP) + 1 Then
                PeqdataFc = CInt(setDataFc(PeqEqDataHPFc.Value))
                daGain = setDataHLFGain(PeqEqDataHPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataHPFilter.Text)
                PeqHPLPx = PeqdataFc
                ' Walks left from the corner index down to 0, deriving each point from its right
                ' neighbour. Y is capped at twice ymax so a steep slope cannot run away.
                For Px = 0 To PeqdataFc
                    PeqP(PeqHPLPx).X = PeqHPLPx
                    If PeqHPLPx = PeqdataFc Then
                        PeqP(PeqHPLPx).Y = daGain
                    Else
                        PeqP(PeqHPLPx).Y = setHLpYLeft(PeqP(PeqHPLPx + 1).Y, daQ)
                        If PeqP(PeqHPLPx).Y > ymax * 2 Then
                            PeqP(PeqHPLPx).Y = ymax * 2
                        End If
                    End If
                    PeqHPLPx -= 1
                Next
                ' Walks right from the corner, deriving each point from its left neighbour; the
                ' corner point is written by both loops with the same value.
                For Px = PeqdataFc To Peqn
                    PeqP(Px).X = Px
                    If Px = PeqdataFc Then
                        PeqP(Px).Y = daGain
                    Else
                        PeqP(Px).Y = setHLpYRight(PeqP(Px - 1).Y, daQ)
                    End If
                Next
                For Px = 0 To Peqn - 1
                    PeqP(PeqHPLPx2).X = PeqP(Px).X
                    PeqP(PeqHPLPx2).Y = startPt.Y
                    PeqHPLPx2 -= 1
                Next
            ElseIf eqNum = UBound(PeqEqP) + 2 Then
                ' Mirror of the high-pass case: the left and right slope functions swap sides, and
                ' the cap applies on the right.
                PeqdataFc = CInt(setDataFc(PeqEqDataLPFc.Value))
                daGain = setDataHLFGain(PeqEqDataLPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataLPFilter.Text)
                PeqHPLPx = PeqdataFc
                For Px = 0 To PeqdataFc
                    PeqP(PeqHPLPx).X = PeqHPLPx
                    If PeqHPLPx = PeqdataFc Then
                        PeqP(PeqHPLPx).Y = daGain
                    Else
                        PeqP(PeqHPLPx).Y = setHLpYRight(PeqP(PeqHPLPx + 1).Y, daQ)
                    End If
                    PeqHPLPx -= 1
                Next
                For Px = PeqdataFc To Peqn
                    PeqP(Px).X = Px
                    If Px = PeqdataFc Then
                        PeqP(Px).Y = daGain
                    Else
                        PeqP(Px).Y = setHLpYLeft(PeqP(Px - 1).Y, daQ)
                        If PeqP(Px).Y > ymax * 2 Then
                            PeqP(Px).Y = ymax * 2
                        End If
                    End If
                Next
                For Px = 1 To Peqn
                    PeqP(PeqHPLPx2).X = PeqP(Px).X
                    PeqP(PeqHPLPx2).Y = startPt.Y
                    PeqHPLPx2 -= 1
                Next
            End If
            ' Only Y is copied; the X values of PeqPmainTemp are left as they are.
            For n = 0 To Peqn
                PeqPmainTemp(n).Y = PeqP(n).Y
            Next
        Else
            ' Type 0 computes each point directly with mathY2. X starts at 1/Peqz because it is
            ' advanced before use.
            If daType = 0 Then
                daFc = setDataFc(daFc)
                daQ = setDataQ(daQ)
                Dim PeqP(Peqn * 2) As PointF
                Dim PeqPx As Single = 0
                Dim PeqPx2 As Single = Peqn * 2
                PeqPx2 = Peqn * 2
                For n = 0 To Peqn
                    PeqPx += 1 / Peqz
                    PeqP(n).X = PeqPx
                    PeqP(n).Y = mathY2(PeqPx, ymax / 36 * daGain, daFc, daQ)
                    PeqPmainTemp(n).Y = PeqP(n).Y
                    PeqP(PeqPx2).X = PeqP(n).X
                    PeqP(PeqPx2).Y = startPt.Y
                    PeqPx2 -= 1
                Next
            ElseIf daType = 1 Then
                PeqdataFc = CInt(setDataFc(daFc))
                PeqdataQ = setDataLowShelfQ(daQ)
                PeqdataGain = daGain
                Dim PeqP(Peqn * 2) As PointF
                Dim PeqPx As Integer = 0
                Dim PeqPx2 As Integer = Peqn * 2
                PeqPx2 = Peqn * 2
                PeqPx = PeqdataFc
                ' Runs down to index 0 inclusive.
                While Not PeqPx < 0
                    PeqP(PeqPx).X = PeqPx
                    If PeqPx = PeqdataFc Then
                        PeqP(PeqPx).Y = startPt.Y - ymax / 36 * (PeqdataGain / 2)
                    Else
                        PeqP(PeqPx).Y = (startPt.Y - ymax / 36 * PeqdataGain) + (PeqP(PeqPx + 1).Y - (startPt.Y - ymax / 36 * PeqdataGain)) * (1 - PeqdataQ)
                    End If
                    PeqPx -= 1
                End While
                For PeqPx = PeqdataFc To Peqn
                    PeqP(PeqPx).X = PeqPx
                    If PeqPx = PeqdataFc Then
                        PeqP(PeqPx).Y = startPt.Y - ymax / 36 * (PeqdataGain / 2)
                    Else
                        PeqP(PeqPx).Y = startPt.Y - (startPt.Y - PeqP(PeqPx - 1).Y) * (1 - PeqdataQ)
                    End If
                Next
                For PeqPx = 1 To Peqn
                    PeqP(PeqPx2).X = PeqP(PeqPx).X
                    PeqP(PeqPx2).Y = startPt.Y
                    PeqPx2 -= 1
                Next
                For n = 0 To Peqn
                    PeqPmainTemp(n).Y = PeqP(n).Y
                Next
            ElseIf daType = 2 Then
                ' Type 2 mirrors type 1, and each step removes a Q share of the remaining
                ' distance. With the same numbers, left of the corner Y is 150 (toward the
                ' midline) and right of it Y is 90 (toward the gain line).
                PeqdataFc = CInt(setDataFc(daFc))
                PeqdataQ = setDataLowShelfQ(daQ)
                PeqdataGain = daGain
                Dim PeqP(Peqn * 2) As PointF
                Dim PeqPx As Integer = 0
                Dim PeqPx2 As Integer = Peqn * 2
                PeqPx2 = Peqn * 2
                PeqPx = PeqdataFc
                While Not PeqPx < 0
                    PeqP(PeqPx).X = PeqPx
                    If PeqPx = PeqdataFc Then
                        PeqP(PeqPx).Y = startPt.Y - ymax / 36 * (PeqdataGain / 2)
                    Else
                        PeqP(PeqPx).Y = PeqP(PeqPx + 1).Y + (startPt.Y - PeqP(PeqPx + 1).Y) * PeqdataQ
                    End If
                    PeqPx -= 1
                End While
                For PeqPx = PeqdataFc To Peqn
                    PeqP(PeqPx).X = PeqPx
                    If PeqPx = PeqdataFc Then
                        PeqP(PeqPx).Y = startPt.Y - ymax / 36 * (PeqdataGain / 2)
                    Else
                        PeqP(PeqPx).Y = PeqP(PeqPx - 1).Y - (PeqP(PeqPx - 1).Y - (startPt.Y - ymax / 36 * PeqdataGain)) * PeqdataQ
                    End If
                Next
                For PeqPx = 1 To Peqn
                    PeqP(PeqPx2).X = PeqP(PeqPx).X
                    PeqP(PeqPx2).Y = startPt.Y
                    PeqPx2 -= 1
                Next

                For n = 0 To Peqn
                    PeqPmainTemp(n).Y = PeqP(n).Y
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only on the first checkbox matching the sender and focuses that band's Fc control. The
    ''' temporary curve and the drawn curve get opposite gains: checked builds with full gain and
    ''' draws with 0, unchecked does the reverse.
    ''' </summary>
    Private Sub PeqEqPingZhiCheck_CheckedChanged(sender As Object, e As EventArgs)
        For n = 0 To UBound(PeqEqP)
            If PeqEqPingZhiCheck(n).GetHashCode = sender.GetHashCode Then
                PeqEqDataFc(n).Focus()
                If PeqEqPingZhiCheck(n).Checked = True Then
                    PeqsetEqPxyTemp(n, PeqEqDataFc(n).Value, PeqEqDataQ(n).Value, PeqEqDataGain(n).Value, PeqEqType(n).SelectedIndex)
                    ' The flag stays raised only for the duration of this one Peqdraw call.
                    PeqEqPingZhi = 1
                    Peqdraw(n, PeqEqDataFc(n).Value, PeqEqDataQ(n).Value, 0, PeqEqType(n).SelectedIndex, True)
                    PeqEqPingZhi = 0
                Else
                    PeqsetEqPxyTemp(n, PeqEqDataFc(n).Value, PeqEqDataQ(n).Value, 0, PeqEqType(n).SelectedIndex)
                    Peqdraw(n, PeqEqDataFc(n).Value, PeqEqDataQ(n).Value, PeqEqDataGain(n).Value, PeqEqType(n).SelectedIndex, True)
                End If
                TimerSendStart(1)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hit tests run in order: high-pass icon, low-pass icon, then bands; the first hit wins and
    ''' exits. With a tolerance of 5 and an icon at X=100, e.X from 91 to 104 counts as a hit.
    ''' </summary>
    Private Sub TabPagePeqPictureBox_MouseDown(sender As Object, e As MouseEventArgs)
        If e.X > PeqHpP.X - PrecisionNum - PrecisionNum And e.X < PeqHpP.X + PrecisionNum And e.Y > PeqHpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqHpP.Y + PrecisionNum Then
            ' A filter icon always starts a both-axis drag, whichever button is pressed.
            PeqEqN = UBound(PeqEqP) + 1 'HP电平调节
            TabPagePeqPictureBox.Cursor = Cursors.SizeAll
            PeqEqMouseDownLR = 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.Focus()
            Exit Sub
        End If

        If e.X > PeqLpP.X - PrecisionNum - PrecisionNum And e.X < PeqLpP.X + PrecisionNum And e.Y > PeqLpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqLpP.Y + PrecisionNum Then
            PeqEqN = UBound(PeqEqP) + 2 'LP电平调节
            TabPagePeqPictureBox.Cursor = Cursors.SizeAll
            PeqEqMouseDownLR = 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataLPFc.Focus()
            Exit Sub
        End If

        For n = 0 To UBound(PeqEqP) '均衡图标中心点
            ' Bands whose checkbox is cleared cannot be picked on the graph.
            If PeqEqCheckBox(n).Checked Then
                If e.X > PeqEqP(n).X - PrecisionNum - PrecisionNum And e.X < PeqEqP(n).X + PrecisionNum And
                    e.Y > PeqEqP(n).Y - PrecisionNum - PrecisionNum And e.Y < PeqEqP(n).Y + PrecisionNum Then
                    ' Reads the live button state rather than e.Button. Left starts a two-axis
                    ' drag; right starts a horizontal drag and records startP. Any other button
                    ' leaves the flag unchanged but still selects the band.
                    If System.Windows.Forms.Control.MouseButtons = MouseButtons.Left Then
                        TabPagePeqPictureBox.Cursor = Cursors.SizeAll
                        PeqEqMouseDownLR = 1
                    ElseIf System.Windows.Forms.Control.MouseButtons = MouseButtons.Right Then
                        TabPagePeqPictureBox.Cursor = Cursors.SizeWE
                        PeqEqMouseDownLR = 2
                        startP = e.Location
                    End If
                    PeqEqN = n
                    If PeqEqPingZhiCheck(PeqEqN).Checked = True Then
                        PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
                    Else
                        PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
                    End If
                    PeqDrawUpdate()
                    PeqEqDataFc(n).Focus()
                    Exit Sub
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ends any drag, restores the default cursor and redraws with the final values.
    ''' </summary>
    Private Sub TabPagePeqPictureBox_MouseUp(sender As Object, e As MouseEventArgs)
        TabPagePeqPictureBox.Cursor = myCursorStyle0
        PeqEqMouseDownLR = 0
        PeqDrawUpdate()
    End Sub

End Class
