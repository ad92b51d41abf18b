' Renders the parametric EQ response view into the shared Graphics PeqG. It clears the surface,
' paints shaded bands, a gain grid and a logarithmic frequency grid, shows the bypass state, then
' computes and draws one filter's curve, and finally draws node markers and labels. eqNum selects
' the filter: indices up to UBound(PeqEqP) are EQ bands shaped by daType (0 peaking, 1 low shelf,
' 2 high shelf), UBound+1 is the high-pass and UBound+2 the low-pass. Each curve is built into pF
' with one point per pixel column, plus a tail that runs back along the center line so the shape
' can be filled; the outline is drawn from PeqPmain after setPMainY folds the new values in. Node
' positions persist between calls in PeqEqP, PeqHpP and PeqLpP, and nothing is drawn unless Peqsw
' is 1.
Imports System.IO.Ports
Imports Microsoft.VisualBasic.Devices
Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' 将计算后的一组Peq数值画到主面板上
    Private Sub Peqdraw(ByVal eqNum As Short, ByVal daFc As Single, ByVal daQ As Single, ByVal daGain As Single, ByVal daType As Short, ByVal FillCurve As Boolean)
        ' Drawing requires Peqsw to be exactly 1; any other value leaves PeqG and the shared curve
        ' arrays untouched.
        If Not (Peqsw = 1) Then
            Exit Sub
        End If
        ' One less than the client size, so the border rectangle drawn with width w and height h
        ' stays inside the visible area; center is the left end of the 0 gain line, halfway down.
        Dim w As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim h As Single = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim center As PointF
        center.X = 0
        center.Y = h / 2
        ' The whole picture is repainted from scratch on every call, so the grid and every enabled
        ' node marker must be drawn again below, not just the band that changed.
        PeqG.Clear(Color.Transparent)

        ' Four gradients, each h/4 tall, alternate between transparent-to-dark and
        ' dark-to-transparent, giving two soft dark bands that peak at h/4 and 3h/4; the +1
        ' offsets start each band one pixel below the previous one.
        Dim brush1 As New Drawing2D.LinearGradientBrush(New PointF(0, 0), New PointF(0, h / 4), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
        Dim brush2 As New Drawing2D.LinearGradientBrush(New PointF(0, h / 4 + 1), New PointF(0, h / 2), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))
        Dim brush3 As New Drawing2D.LinearGradientBrush(New PointF(0, h / 2 + 1), New PointF(0, h / 4 * 3), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
        Dim brush4 As New Drawing2D.LinearGradientBrush(New PointF(0, h / 4 * 3 + 1), New PointF(0, h), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))

        PeqG.FillRectangle(brush1, New RectangleF(0, 0, w, h / 4))
        PeqG.FillRectangle(brush2, New RectangleF(0, h / 4 + 1, w, h / 4))
        PeqG.FillRectangle(brush3, New RectangleF(0, h / 2 + 1, w, h / 4))
        PeqG.FillRectangle(brush4, New RectangleF(0, h / 4 * 3 + 1, w, h / 4))
        brush1.Dispose()
        brush2.Dispose()
        brush3.Dispose()
        brush4.Dispose()

        Dim pen1 As Pen = New Pen(Color.FromArgb(128, 128, 128, 128))
        ' Horizontal grid lines are h/12 apart. The curves use a gain scale of h/36 per unit, so
        ' each line marks 3 gain units, the five lines on each side cover ±15, and the frame edges
        ' sit at ±18.
        PeqG.DrawLine(pen1, center.X, center.Y - h / 12 * 5, center.X + w, center.Y - h / 12 * 5)
        PeqG.DrawLine(pen1, center.X, center.Y - h / 12 * 4, center.X + w, center.Y - h / 12 * 4)
        PeqG.DrawLine(pen1, center.X, center.Y - h / 12 * 3, center.X + w, center.Y - h / 12 * 3)
        PeqG.DrawLine(pen1, center.X, center.Y - h / 12 * 2, center.X + w, center.Y - h / 12 * 2)
        PeqG.DrawLine(pen1, center.X, center.Y - h / 12, center.X + w, center.Y - h / 12)
        ' The 0 gain line uses solid gray so it stands out from the translucent grid.
        PeqG.DrawLine(Pens.Gray, center, New Point(center.X + w, center.Y))
        PeqG.DrawLine(pen1, center.X, center.Y + h / 12, center.X + w, center.Y + h / 12)
        PeqG.DrawLine(pen1, center.X, center.Y + h / 12 * 2, center.X + w, center.Y + h / 12 * 2)
        PeqG.DrawLine(pen1, center.X, center.Y + h / 12 * 3, center.X + w, center.Y + h / 12 * 3)
        PeqG.DrawLine(pen1, center.X, center.Y + h / 12 * 4, center.X + w, center.Y + h / 12 * 4)
        PeqG.DrawLine(pen1, center.X, center.Y + h / 12 * 5, center.X + w, center.Y + h / 12 * 5)
        ' 竖线：20、30、40、50、60、70、80、90、100、200、300、400、500、600、700、800、900、1K、2K、3K、4K、5K、6K、7K、8K、9K、10K、20K
        PeqG.DrawLine(pen1, center.X + 69, center.Y - h / 2, center.X + 69, center.Y + h / 2)
        ' Short gray ticks at the bottom edge mark the first and fourth lines of each decade
        ' (offsets 69 and 159).
        PeqG.DrawLine(Pens.Gray, center.X + 69, center.Y + h / 2 - 9, center.X + 69, center.Y + h / 2 - 1)
        ' The offsets inside a decade add up to 69, 109, 137, 159, 177, 193, 206 and 218 pixels,
        ' close to 228·log10 of 2 through 9, so the grid is logarithmic with 228 pixels per
        ' decade.
        PeqG.DrawLine(pen1, center.X + 69 + 40, center.Y - h / 2, center.X + 69 + 40, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28, center.Y - h / 2, center.X + 69 + 40 + 28, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28 + 22, center.Y - h / 2, center.X + 69 + 40 + 28 + 22, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 69 + 40 + 28 + 22, center.Y + h / 2 - 9, center.X + 69 + 40 + 28 + 22, center.Y + h / 2 - 1)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28 + 22 + 18, center.Y - h / 2, center.X + 69 + 40 + 28 + 22 + 18, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28 + 22 + 18 + 16, center.Y - h / 2, center.X + 69 + 40 + 28 + 22 + 18 + 16, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y - h / 2, center.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y - h / 2, center.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y + h / 2)

        ' Each decade repeats the same pattern shifted by 228 pixels and begins with a full-height
        ' gray line, at x = 228, 456 and 684.
        PeqG.DrawLine(Pens.Gray, center.X + 228, center.Y - h / 2, center.X + 228, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69, center.Y - h / 2, center.X + 228 + 69, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 69, center.Y + h / 2 - 9, center.X + 228 + 69, center.Y + h / 2 - 1)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40, center.Y - h / 2, center.X + 228 + 69 + 40, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28, center.Y - h / 2, center.X + 228 + 69 + 40 + 28, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28 + 22, center.Y - h / 2, center.X + 228 + 69 + 40 + 28 + 22, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 69 + 40 + 28 + 22, center.Y + h / 2 - 9, center.X + 228 + 69 + 40 + 28 + 22, center.Y + h / 2 - 1)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28 + 22 + 18, center.Y - h / 2, center.X + 228 + 69 + 40 + 28 + 22 + 18, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, center.Y - h / 2, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y - h / 2, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y - h / 2, center.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y + h / 2)

        PeqG.DrawLine(Pens.Gray, center.X + 228 + 228, center.Y - h / 2, center.X + 228 + 228, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69, center.Y - h / 2, center.X + 228 + 228 + 69, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 228 + 69, center.Y + h / 2 - 9, center.X + 228 + 228 + 69, center.Y + h / 2 - 1)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40, center.Y - h / 2, center.X + 228 + 228 + 69 + 40, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28 + 22, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28 + 22, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 228 + 69 + 40 + 28 + 22, center.Y + h / 2 - 9, center.X + 228 + 228 + 69 + 40 + 28 + 22, center.Y + h / 2 - 1)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y - h / 2, center.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, center.Y + h / 2)

        ' The last block ends after one line at 684 + 69 = 753 pixels.
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 228 + 228, center.Y - h / 2, center.X + 228 + 228 + 228, center.Y + h / 2)
        PeqG.DrawLine(pen1, center.X + 228 + 228 + 228 + 69, center.Y - h / 2, center.X + 228 + 228 + 228 + 69, center.Y + h / 2)
        PeqG.DrawLine(Pens.Gray, center.X + 228 + 228 + 228 + 69, center.Y + h / 2 - 9, center.X + 228 + 228 + 228 + 69, center.Y + h / 2 - 1)


        pen1.Dispose()
        ' The frame is drawn after the grid, so it covers the line ends.
        PeqG.DrawRectangle(Pens.Gray, center.X, center.Y - h / 2, w, h)
        ' The bypass state is shown both as text near the top right and by the button colour, so
        ' the button colour is reset on every redraw.
        If Peqbypass = 1 Then
            Dim font2 As New Font(New FontFamily(Common.myFontName), 20, FontStyle.Bold)
            PeqG.DrawString("Bypassed", font2, Brushes.LightGray, w - 155, 0)
            font2.Dispose()
            PeqBtBypass.BackColor = Color.LimeGreen
        Else
            PeqBtBypass.BackColor = System.Drawing.SystemColors.Highlight
        End If

        '                  如下是画曲线
        If eqNum > UBound(PeqEqP) Then
            ' True: 设置高低通
            Dim x, y As Single
            Dim i, j As Integer
            ' pF holds Peqn + 1 curve points (indices 0..Peqn, one per pixel column) followed by
            ' Peqn return points on the center line, 2·Peqn + 1 entries in all.
            Dim pF(Peqn * 2) As PointF
            Dim z, k As Integer
            ' k walks down from the last index while the return points are written.
            k = Peqn * 2
            k = Peqn * 2
            If eqNum = UBound(PeqEqP) + 1 Then
                ' The high-pass takes its corner column, gain and slope factor from the HP
                ' controls, so the daGain and daQ passed in are overwritten here.
                PeqdataFc = CInt(setDataFc(PeqEqDataHPFc.Value))
                daGain = setDataHLFGain(PeqEqDataHPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataHPFilter.Text)
                ' The left side is built outward from the corner: z starts at the corner column
                ' and steps down to 0, and each point comes from its right neighbour via
                ' setHLpYLeft; y only counts the PeqdataFc + 1 iterations.
                z = PeqdataFc
                For y = 0 To PeqdataFc Step 1
                    pF(z).X = z
                    If z = PeqdataFc Then
                        ' daGain is used directly as the Y coordinate of the corner point.
                        pF(z).Y = daGain
                    Else
                        pF(z).Y = setHLpYLeft(pF(z + 1).Y, daQ)
                        ' Values below the plot are capped at twice the height, so the filled
                        ' shape stays bounded however far the slope runs.
                        If pF(z).Y > h * 2 Then
                            pF(z).Y = h * 2
                        End If

                    End If
                    z -= 1
                Next
                ' The right side starts again at the corner and extends each point from its left
                ' neighbour up to column Peqn.
                For x = PeqdataFc To Peqn Step 1
                    pF(x).X = x
                    If x = PeqdataFc Then
                        pF(x).Y = daGain
                    Else
                        pF(x).Y = setHLpYRight(pF(x - 1).Y, daQ)
                    End If
                Next
                ' The return points copy the X of columns 0..Peqn-1 in reverse order at center.Y,
                ' so the closed curve runs along the top edge and back along the 0 line. Example
                ' with Peqn = 4: pF(8) gets column 0 and pF(5) gets column 3.
                For i = 0 To Peqn - 1
                    pF(k).X = pF(i).X
                    pF(k).Y = center.Y
                    k -= 1
                Next

                ' Only the X of the high-pass marker is set here; PeqHpP.Y is left as it was.
                PeqHpP.X = PeqdataFc     '保存高通滤波器拐点FC相关数值
            ElseIf eqNum = UBound(PeqEqP) + 2 Then
                ' The low-pass mirrors the high-pass with the two functions swapped: the left side
                ' uses setHLpYRight, and the right side uses setHLpYLeft with the 2·h cap.
                PeqdataFc = CInt(setDataFc(PeqEqDataLPFc.Value))
                daGain = setDataHLFGain(PeqEqDataLPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataLPFilter.Text)
                z = PeqdataFc
                For y = 0 To PeqdataFc Step 1
                    pF(z).X = z
                    If z = PeqdataFc Then
                        pF(z).Y = daGain
                    Else
                        pF(z).Y = setHLpYRight(pF(z + 1).Y, daQ)
                    End If
                    z -= 1
                Next
                For x = PeqdataFc To Peqn Step 1
                    pF(x).X = x
                    If x = PeqdataFc Then
                        pF(x).Y = daGain
                    Else
                        pF(x).Y = setHLpYLeft(pF(x - 1).Y, daQ)
                        If pF(x).Y > h * 2 Then
                            pF(x).Y = h * 2
                        End If
                    End If
                Next
                ' Here the return points copy columns 1..Peqn, so pF(2·Peqn) gets column 1 and
                ' pF(Peqn + 1) gets column Peqn.
                For i = 1 To Peqn
                    pF(k).X = pF(i).X
                    pF(k).Y = center.Y
                    k -= 1
                Next
                PeqLpP.X = PeqdataFc     '保存低通滤波器拐点FC相关数值
            End If
            ' pF2 is the outline. It takes the PeqPmain points rather than pF, so the line shows
            ' the main curve with this call's values folded in, while the fill shows this filter
            ' alone.
            Dim pF2(Peqn) As PointF
            For j = 0 To Peqn
                If Not (Peqsw = 2) Then
                    ' setPMainY gets the current main value, the value stored for this column on
                    ' the previous call, and the new value; the new value is then saved as the
                    ' previous one for the next call.
                    PeqPmain(j).Y = setPMainY(PeqPmain(j).Y, PeqPmainTemp(j).Y, pF(j).Y)
                    PeqPmainTemp(j).Y = pF(j).Y
                End If
                pF2(j) = PeqPmain(j)
            Next
            Dim x1, y1 As Single
            ' The fill gradient starts at the outer end of the curve, column 0 for the high-pass
            ' and column Peqn for the low-pass, with its Y capped at h so it starts within the
            ' plot.
            If eqNum = UBound(PeqEqP) + 1 Then ' 高通的左起始点
                x1 = 0
                If pF(0).Y > h Then
                    y1 = h
                Else
                    y1 = pF(0).Y
                End If
            ElseIf eqNum = UBound(PeqEqP) + 2 Then ' 低通的左起始点
                x1 = Peqn
                If pF(Peqn).Y > h Then
                    y1 = h
                Else
                    y1 = pF(Peqn).Y
                End If
            End If
            ' 填充曲线图案
            If Not (y1 = center.Y) Then   ' Y值不等于中心线
                ' This is reached only when the start Y differs from center.Y, because a gradient
                ' whose two points coincide has zero length.
                Dim bgGB As New Drawing2D.LinearGradientBrush(New PointF(x1, y1), New PointF(x1, center.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244))
                ' With FillCurve False the curve is still computed and PeqPmain still updated;
                ' only the fill is left out.
                If FillCurve Then
                    PeqG.FillClosedCurve(bgGB, pF)
                End If
                bgGB.Dispose()
            End If
            ' 绘制曲线轮廓线
            Dim line As Pen = New Pen(Color.FromArgb(255, 99, 154, 244), 3)
            PeqG.DrawLines(line, pF2)
            line.Dispose()
        Else
            ' For EQ bands, daType picks the shape; each branch builds pF with the same reversed
            ' center-line tail and updates PeqPmain before drawing.
            If daType = 0 Then ' Peaking
                PeqdataFc = setDataFc(daFc)
                PeqdataQ = setDataQ(daQ)

                ' When the band's flat option is checked, the curve is computed with 0 gain, so
                ' this band feeds a flat line into PeqPmain.
                If PeqEqPingZhiCheck(eqNum).Checked Then   '该测试频道的频率响应加入平直线
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If

                ' 计算曲线
                Dim pF(Peqn * 2) As PointF
                Dim x, y, k As Single
                Dim i, j As Integer
                k = Peqn * 2
                k = Peqn * 2
                ' x is increased before first use, so column i samples mathY2 at x = (i + 1)/Peqz;
                ' the gain is passed already scaled to pixels at h/36 per unit.
                For i = 0 To Peqn
                    x += 1 / Peqz
                    pF(i).X = x
                    pF(i).Y = mathY2(x, h / 36 * PeqdataGain, PeqdataFc, PeqdataQ)
                    ' k equals 2·Peqn − i, so return points are written only while i is below
                    ' Peqn, giving the same reversed center-line tail as the filters.
                    If k > Peqn Then
                        pF(k).X = pF(i).X
                        pF(k).Y = center.Y
                    End If
                    k -= 1
                Next
                Dim pF2(Peqn) As PointF
                For j = 0 To Peqn
                    PeqPmain(j).Y = setPMainY(PeqPmain(j).Y, PeqPmainTemp(j).Y, pF(j).Y)
                    PeqPmainTemp(j).Y = pF(j).Y
                    pF2(j) = PeqPmain(j)
                Next

                ' fill颜色
                If Not PeqdataGain = 0 Then  ' has gain
                    ' The gradient runs vertically at the center column, from the gain level down
                    ' to the 0 line; it is skipped at 0 gain, where both points would be equal.
                    Dim bgGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, center.Y - h / 36 * PeqdataGain), New PointF(PeqdataFc, center.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244))
                    If FillCurve Then
                        PeqG.FillClosedCurve(bgGB, pF)
                    End If
                    bgGB.Dispose()
                End If
                ' 边线颜色
                Dim line As Pen = New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(line, pF2)
                line.Dispose()
            ElseIf daType = 1 Then ' Low shelf
                ' PeqdataFc is rounded to a whole column because it indexes pF directly in the
                ' loops below, so it must lie within 0..2·Peqn.
                PeqdataFc = CInt(setDataFc(daFc))
                ' Both shelf shapes take their slope factor from setDataLowShelfQ and apply it per
                ' column as a fraction of the remaining distance, so a factor between 0 and 1
                ' keeps the curve between the 0 line and the full-gain level.
                PeqdataQ = setDataLowShelfQ(daQ)
                If PeqEqPingZhiCheck(eqNum).Checked Then   '有平直线
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If
                Dim pF(Peqn * 2) As PointF
                Dim x, y, k As Single
                Dim i, j As Integer
                k = Peqn * 2
                k = Peqn * 2
                i = PeqdataFc
                While Not (i < 0)
                    pF(i).X = i
                    If i = PeqdataFc Then
                        ' At the corner column the curve sits at half the gain. Example with h =
                        ' 360 (10 pixels per gain unit), center.Y = 180 and gain 6: the corner is
                        ' at 150 and the full-gain level at 120.
                        pF(i).Y = center.Y - h / 36 * (PeqdataGain / 2)
                    Else
                        ' Each step left keeps (1 − Q) of the distance to the full-gain level, so
                        ' the curve approaches the shelf; with Q = 0.1, the column left of the
                        ' corner gets 120 + 30·0.9 = 147.
                        pF(i).Y = (center.Y - h / 36 * PeqdataGain) + (pF(i + 1).Y - (center.Y - h / 36 * PeqdataGain)) * (1 - PeqdataQ)
                    End If
                    i -= 1
                End While
                For x = PeqdataFc To Peqn Step 1
                    pF(x).X = x
                    If x = PeqdataFc Then
                        pF(x).Y = center.Y - h / 36 * (PeqdataGain / 2)
                    Else
                        ' Each step right keeps (1 − Q) of the distance to the center line, so the
                        ' curve falls back toward 0 gain; the first column gets 180 − 30·0.9 =
                        ' 153.
                        pF(x).Y = center.Y - (center.Y - pF(x - 1).Y) * (1 - PeqdataQ)
                    End If
                Next
                For i = 1 To Peqn
                    pF(k).X = pF(i).X
                    pF(k).Y = center.Y
                    k -= 1
                Next
                Dim pF2(Peqn) As PointF
                For j = 0 To Peqn
                    PeqPmain(j).Y = setPMainY(PeqPmain(j).Y, PeqPmainTemp(j).Y, pF(j).Y)
                    PeqPmainTemp(j).Y = pF(j).Y
                    pF2(j) = PeqPmain(j)
                Next
                If Not PeqdataGain = 0 Then  ' has gain
                    Dim bgGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, center.Y - h / 36 * PeqdataGain), New PointF(PeqdataFc, center.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244))
                    If FillCurve Then
                        PeqG.FillClosedCurve(bgGB, pF)
                    End If
                    bgGB.Dispose()
                End If
                ' 边线颜色
                Dim line As Pen = New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(line, pF2)
                line.Dispose()
            ElseIf daType = 2 Then ' High shelf
                PeqdataFc = CInt(setDataFc(daFc))
                ' The high shelf reuses the low-shelf factor but reverses direction: left of the
                ' corner it moves toward the center line, and right of it toward the full-gain
                ' level.
                PeqdataQ = setDataLowShelfQ(daQ)
                If PeqEqPingZhiCheck(eqNum).Checked Then   '有平直线
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If
                Dim pF(Peqn * 2) As PointF
                Dim x, y, k As Single
                Dim i, j As Integer
                k = Peqn * 2
                k = Peqn * 2
                i = PeqdataFc
                While Not (i < 0)
                    pF(i).X = i
                    If i = PeqdataFc Then
                        pF(i).Y = center.Y - h / 36 * (PeqdataGain / 2)
                    Else
                        ' Each step left moves the fraction Q of the remaining distance toward
                        ' center.Y; with the numbers above and Q = 0.1, 150 + 30·0.1 = 153.
                        pF(i).Y = pF(i + 1).Y + (center.Y - pF(i + 1).Y) * PeqdataQ
                    End If
                    i -= 1
                End While
                For x = PeqdataFc To Peqn Step 1
                    pF(x).X = x
                    If x = PeqdataFc Then
                        pF(x).Y = center.Y - h / 36 * (PeqdataGain / 2)
                    Else
                        ' Each step right moves the fraction Q toward the full-gain level: 150 −
                        ' 30·0.1 = 147.
                        pF(x).Y = pF(x - 1).Y - (pF(x - 1).Y - (center.Y - h / 36 * PeqdataGain)) * PeqdataQ
                    End If
                Next
                For i = 1 To Peqn
                    pF(k).X = pF(i).X
                    pF(k).Y = center.Y
                    k -= 1
                Next
                Dim pF2(Peqn) As PointF
                For j = 0 To Peqn
                    PeqPmain(j).Y = setPMainY(PeqPmain(j).Y, PeqPmainTemp(j).Y, pF(j).Y)
                    PeqPmainTemp(j).Y = pF(j).Y
                    pF2(j) = PeqPmain(j)
                Next
                If Not PeqdataGain = 0 Then  ' has gain
                    Dim bgGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, center.Y - h / 36 * PeqdataGain), New PointF(PeqdataFc, center.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244))
                    If FillCurve Then
                        PeqG.FillClosedCurve(bgGB, pF)
                    End If
                    bgGB.Dispose()
                End If
                ' 边线颜色
                Dim line As Pen = New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(line, pF2)
                line.Dispose()
            End If
            ' When the flat option is checked and PeqEqPingZhi is 1, the node keeps its previous
            ' position; otherwise it is placed at the corner column and the real gain, even if the
            ' curve was drawn flat.
            If PeqEqPingZhiCheck(eqNum).Checked And PeqEqPingZhi = 1 Then
            Else
                PeqdataGain = daGain
                PeqEqP(eqNum).X = PeqdataFc
                PeqEqP(eqNum).Y = center.Y - h / 36 * PeqdataGain
            End If
        End If
        Dim dd, r As Single
        ' dd offsets the 10-pixel marker square so it sits roughly centred on the node; r shifts
        ' the number label left.
        dd = 5.5
        r = 6
        Dim font1 As New Font(New FontFamily(Common.myFontName), 10, FontStyle.Regular)
        Dim dr As Integer
        ' Every enabled node is redrawn because the surface was cleared at the start.
        For n As Integer = 0 To UBound(PeqEqP)
            If PeqEqCheckBox(n).Checked Then
                ' The node being dragged (PeqEqMouseDownLR non-zero) is filled, and the others are
                ' outlined.
                If n = eqNum And Not (PeqEqMouseDownLR = 0) Then  ' 此频道内有鼠标点下
                    PeqG.FillRectangle(Brushes.Yellow, PeqEqP(eqNum).X - dd, PeqEqP(eqNum).Y - dd, 10, 10)
                Else
                    PeqG.DrawRectangle(Pens.Yellow, PeqEqP(n).X - dd, PeqEqP(n).Y - dd, 10, 10)   ' 节点标记
                End If
                ' Labels go 25 pixels above nodes that sit above the 0 line and 8 pixels below the
                ' rest, since a dr of −8 adds to Y.
                If PeqEqP(n).Y < center.Y Then
                    dr = 25
                Else
                    dr = -8
                End If
                ' Numbers from 10 up are two digits wide, so they move 3 more pixels left.
                If n < 9 Then
                    PeqG.DrawString(n + 1, font1, Brushes.White, PeqEqP(n).X - r, PeqEqP(n).Y - dr)
                Else
                    PeqG.DrawString(n + 1, font1, Brushes.White, PeqEqP(n).X - r - 3, PeqEqP(n).Y - dr)
                End If
            End If
        Next
        ' The selected node is filled again after the loop so later markers and labels cannot
        ' cover it; the test excludes the last band index and the filter indices.
        If eqNum < UBound(PeqEqP) Then
            If Not (PeqEqMouseDownLR = 0) Then
                If PeqEqCheckBox(eqNum).Checked Then
                    PeqG.FillRectangle(Brushes.Yellow, PeqEqP(eqNum).X - dd, PeqEqP(eqNum).Y - dd, 10, 10)  ' 自己
                End If
            End If
        End If
        ' The HP and LP markers appear only when PeqChN is at least 3 and TestMode is non-zero;
        ' each is filled while that filter is being dragged.
        If PeqChN < 3 Or TestMode = 0 Then
        Else
            ' Hi Lo 通滤波器 标点
            If eqNum = UBound(PeqEqP) + 1 And Not (PeqEqMouseDownLR = 0) Then
                PeqG.FillRectangle(Brushes.Yellow, PeqHpP.X - dd, PeqHpP.Y - dd, 10, 10)
            Else
                PeqG.DrawRectangle(Pens.Yellow, PeqHpP.X - dd, PeqHpP.Y - dd, 10, 10)
            End If
            ' Filter labels sit 8 pixels below their marker, whatever its height.
            PeqG.DrawString("HP", font1, Brushes.White, PeqHpP.X - 9, PeqHpP.Y + 8)

            If eqNum = UBound(PeqEqP) + 2 And Not (PeqEqMouseDownLR = 0) Then
                PeqG.FillRectangle(Brushes.Yellow, PeqLpP.X - dd, PeqLpP.Y - dd, 10, 10)
            Else
                PeqG.DrawRectangle(Pens.Yellow, PeqLpP.X - dd, PeqLpP.Y - dd, 10, 10)
            End If
            PeqG.DrawString("LP", font1, Brushes.White, PeqLpP.X - 9, PeqLpP.Y + 8)
        End If
        font1.Dispose()

        ' While selectPeqChInitFlag is set the picture box is not refreshed, so several bands can
        ' be drawn before a single repaint.
        If Not (selectPeqChInitFlag) Then
            TabPagePeqPictureBox.Refresh()
        End If
    End Sub



End Class
