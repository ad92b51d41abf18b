' Draws the equalizer response graph for one of several picture boxes, selected by Index, and
' keeps that graph's state in arrays indexed the same way. Indraw is the only drawing routine
' here, and it does nothing until FormOn is 1. Each call repaints from scratch: a shaded
' background, gain grid lines, a logarithmic frequency scale, a filled and stroked response curve,
' and the band markers. The curve is not drawn straight from the new values. InPmain holds the
' displayed curve and InPmainTemp holds the last computed one, and the two are blended through
' Common.winAPI.setPMainY on every call. Because of this, successive calls depend on earlier ones.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '========绘图参数=========

#Region "IN  Graph Declarations"
    ''' <summary>
    ''' Font for the "Bypassed" caption drawn in the top-right of a bypassed graph.
    ''' </summary>
    Private FontYaHei As Font

    ''' <summary>
    ''' Per graph, the divisor of the horizontal step between curve points. Each point sits 1 / Inz
    ''' further right than the one before.
    ''' </summary>
    Private Inz As Short()
    ''' <summary>
    ''' Per graph, the highest curve-point index. The curve has Inn + 1 points, and the fill outline
    ''' has twice that many.
    ''' </summary>
    Private Inn As Integer()

    ''' <summary>
    ''' Displayed curve per graph, indexed (graph, point). Only Y is rewritten in Indraw; each
    ''' point's X is used as it already stands.
    ''' </summary>
    Private InPmain As PointF(,)
    ''' <summary>
    ''' Curve computed on the previous call, per graph and point. It is handed back to setPMainY so
    ''' the displayed curve can move from the old target to the new one.
    ''' </summary>
    Private InPmainTemp As PointF(,)

    ''' <summary>
    ''' Marker position for each graph and band, indexed (graph, band 0 to 9). X is the processed Fc
    ''' and Y is the centre line minus V/36 per unit of gain.
    ''' </summary>
    Private InEqP As PointF(,)

    ''' <summary>
    ''' Processed Fc, Q and gain of the band last drawn on each graph.
    ''' </summary>
    Private IndataFc As Single()
    Private IndataQ As Single()
    Private IndataGain As Single()

    ''' <summary>
    ''' Graphics object per graph that Indraw draws through. Its matching picture box is refreshed
    ''' when drawing ends.
    ''' </summary>
    Private InG As Graphics()

    ''' <summary>
    ''' Combined with a checked flat box, a value of 1 also leaves the band's marker where it was,
    ''' instead of moving it to the real gain.
    ''' </summary>
    Private InEqPingZhi As Short() '平直线 (0 为默认 ; 1 为平直线)
    ''' <summary>
    ''' Any nonzero value makes Indraw fill the marker of the band being drawn solid, not only
    ''' outline it.
    ''' </summary>
    Private InEqMouseDownLR As Short()   '滚动
    ''' <summary>
    ''' 1 marks a graph as bypassed: the caption is drawn and its bypass button turns LimeGreen. Any
    ''' other value gives the button SystemColors.Highlight.
    ''' </summary>
    Private Inbypass As Short()

#End Region

    ''' <summary>
    ''' Redraws graph Index for band eqNum, using that band's raw Fc, Q and gain. Nothing is drawn
    ''' until FormOn equals 1.
    ''' </summary>
    Private Sub Indraw(ByVal Index As Short, ByVal eqNum As Short, ByVal daFc As Single, ByVal daQ As Single, ByVal daGain As Single)

        If FormOn = 1 Then '第一次加载窗体时不绘制

            ' Width and height minus one, so lines at offset H or V land on the last pixel row or
            ' column, not just outside it.
            Dim H As Integer = TabPageInPictureBox(Index).ClientSize.Width - 1
            Dim V As Integer = TabPageInPictureBox(Index).ClientSize.Height - 1

            ' Origin of the plot: the left edge at mid-height. Gain 0 sits on this line.
            Dim iniP As New PointF

            iniP.X = 0
            iniP.Y = V / 2

            ' Clearing to transparent removes the previous frame, so each call must draw
            ' everything again.
            InG(Index).Clear(Color.Transparent)

            ' Four bands, each V/4 tall, alternate between fading in and fading out. This gives
            ' two dark stripes centred at V/4 and 3V/4.
            Dim lgb1 As New Drawing2D.LinearGradientBrush(New PointF(0.0F, 0.0F), New PointF(0, V / 4), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
            Dim lgb2 As New Drawing2D.LinearGradientBrush(New PointF(0.0F, V / 4 + 1), New PointF(0, V / 2), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))
            Dim lgb3 As New Drawing2D.LinearGradientBrush(New PointF(0.0F, V / 2 + 1), New PointF(0, V / 4 * 3), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
            Dim lgb4 As New Drawing2D.LinearGradientBrush(New PointF(0.0F, V / 4 * 3 + 1), New PointF(0, V), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))

            InG(Index).FillRectangle(lgb1, New RectangleF(0.0F, 0.0F, H, V / 4))
            InG(Index).FillRectangle(lgb2, New RectangleF(0.0F, V / 4 + 1, H, V / 4))
            InG(Index).FillRectangle(lgb3, New RectangleF(0.0F, V / 2 + 1, H, V / 4))
            InG(Index).FillRectangle(lgb4, New RectangleF(0.0F, V / 4 * 3 + 1, H, V / 4))
            lgb1.Dispose()
            lgb2.Dispose()
            lgb3.Dispose()
            lgb4.Dispose()

            Dim penred As Pen
            penred = New Pen(Color.FromArgb(128, 128, 128, 128))
            ' Five grey lines above and five below the centre, V/12 apart. Gain moves a point V/36
            ' per unit, so each line is 3 gain units; with V = 360 they sit 30 px apart and the
            ' outermost is at ±15.
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y - V / 12 * 5), iniP.X + H, CSng(iniP.Y - V / 12 * 5))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y - V / 12 * 4), iniP.X + H, CSng(iniP.Y - V / 12 * 4))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y - V / 12 * 3), iniP.X + H, CSng(iniP.Y - V / 12 * 3))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y - V / 12 * 2), iniP.X + H, CSng(iniP.Y - V / 12 * 2))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y - V / 12), iniP.X + H, CSng(iniP.Y - V / 12))

            InG(Index).DrawLine(Pens.Gray, iniP, New Point(iniP.X + H, iniP.Y))

            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y + V / 12), iniP.X + H, CSng(iniP.Y + V / 12))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y + V / 12 * 2), iniP.X + H, CSng(iniP.Y + V / 12 * 2))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y + V / 12 * 3), iniP.X + H, CSng(iniP.Y + V / 12 * 3))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y + V / 12 * 4), iniP.X + H, CSng(iniP.Y + V / 12 * 4))
            InG(Index).DrawLine(penred, iniP.X, CSng(iniP.Y + V / 12 * 5), iniP.X + H, CSng(iniP.Y + V / 12 * 5))


            '频率刻度 

            InG(Index).DrawLine(penred, iniP.X + 69, CInt(iniP.Y - V / 2), iniP.X + 69, CInt(iniP.Y + V / 2)) '20   10
            ' The offsets within each 228-pixel step (69, 109, 137, 159, 177, 193, 206, 218) equal
            ' 228·log10(n) for n = 2 to 9, rounded. So the vertical lines form a logarithmic scale
            ' that repeats every 228 px. The short grey ticks, 9 px tall at the bottom, mark the 2
            ' and 5 positions.
            InG(Index).DrawLine(Pens.Gray, iniP.X + 69, CInt(iniP.Y + V / 2 - 9), iniP.X + 69, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 69 + 40, CInt(iniP.Y - V / 2), iniP.X + 69 + 40, CInt(iniP.Y + V / 2)) '30   20
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28, CInt(iniP.Y + V / 2)) '40   30
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28 + 22, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2)) '50   40
            InG(Index).DrawLine(Pens.Gray, iniP.X + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 9), iniP.X + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y + V / 2)) '60   50
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y + V / 2)) '70   60
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y + V / 2)) '80   70
            InG(Index).DrawLine(penred, iniP.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y - V / 2), iniP.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y + V / 2)) '90   80
            ' A full grey line at each multiple of 228 px (228, 456, 684) begins the next repeat
            ' of the scale.
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228, CInt(iniP.Y - V / 2), iniP.X + 228, CInt(iniP.Y + V / 2)) '100   90
            InG(Index).DrawLine(penred, iniP.X + 228 + 69, CInt(iniP.Y - V / 2), iniP.X + 228 + 69, CInt(iniP.Y + V / 2)) '20   110
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 69, CInt(iniP.Y + V / 2 - 9), iniP.X + 228 + 69, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40, CInt(iniP.Y + V / 2)) '30   20
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28, CInt(iniP.Y + V / 2)) '40   30
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2)) '50   40
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 9), iniP.X + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y + V / 2)) '60   50
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y + V / 2)) '70   60
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y + V / 2)) '80   70
            InG(Index).DrawLine(penred, iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y - V / 2), iniP.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y + V / 2)) '90   80
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 228, CInt(iniP.Y - V / 2), iniP.X + 228 + 228, CInt(iniP.Y + V / 2)) '100   90
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69, CInt(iniP.Y + V / 2)) '20   110
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 228 + 69, CInt(iniP.Y + V / 2 - 9), iniP.X + 228 + 228 + 69, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40, CInt(iniP.Y + V / 2)) '30   20
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28, CInt(iniP.Y + V / 2)) '40   30
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2)) '50   40
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 9), iniP.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(iniP.Y + V / 2 - 1)) '20   10
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(iniP.Y + V / 2)) '60   50
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(iniP.Y + V / 2)) '70   60
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(iniP.Y + V / 2)) '80   70
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(iniP.Y + V / 2)) '90   80
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 228 + 228, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 228, CInt(iniP.Y + V / 2)) '100   90
            ' The last repeat stops after its 2 line, at 684 + 69 = 753 px.
            InG(Index).DrawLine(penred, iniP.X + 228 + 228 + 228 + 69, CInt(iniP.Y - V / 2), iniP.X + 228 + 228 + 228 + 69, CInt(iniP.Y + V / 2)) '20   110
            InG(Index).DrawLine(Pens.Gray, iniP.X + 228 + 228 + 228 + 69, CInt(iniP.Y + V / 2 - 9), iniP.X + 228 + 228 + 228 + 69, CInt(iniP.Y + V / 2 - 1)) '20   10

            penred.Dispose()
            ' The border spans 0 to H and 0 to V, which is why H and V were taken one pixel short
            ' of the client size.
            InG(Index).DrawRectangle(Pens.Gray, iniP.X, CInt(iniP.Y - V / 2), H, V)

            If Inbypass(Index) = 1 Then
                InG(Index).DrawString("Bypassed", FontYaHei, Brushes.LightGray, H - 155, 0)


                InBtBypass(Index).BackColor = Color.LimeGreen
            Else

                InBtBypass(Index).BackColor = SystemColors.Highlight

            End If

            ' Fc and Q go through the Common.winAPI helpers before use. The processed Fc is used
            ' directly as the marker's X pixel below.
            IndataFc(Index) = Common.winAPI.setDataFc(daFc)
            IndataQ(Index) = Common.winAPI.setDataQ(daQ)

            ' When this band's flat box is checked, the curve is computed with zero gain, drawing
            ' a flat line.
            If InEqPingZhiCheck(Index, eqNum).Checked Then
                IndataGain(Index) = 0
            Else
                IndataGain(Index) = daGain
            End If

            Dim iP() As PointF
            Dim minP As Single
            Dim maxP As Single
            ' iP holds 2·Inn + 2 points. The lower indices trace the curve left to right. The
            ' upper indices return along the zero-gain line in reverse, so the array closes into
            ' one shape for FillClosedCurve.
            ReDim iP(Inn(Index) * 2 + 1)

            ' maxP starts at the last index of iP and counts down, filling the return half while
            ' i1 fills the forward half.
            minP = 0
            maxP = Inn(Index) * 2 + 1

            Dim i1 As Integer

            For i1 = 0 To Inn(Index)

                ' The step is added before use, so the first point is at X = 1 / Inz, not 0. For
                ' example, with Inz = 1 and Inn = 799, X runs from 1 to 800.
                minP += 1 / Inz(Index)

                iP(i1).X = minP
                ' The gain is scaled by V/36 pixels per unit before mathY2 computes each point's
                ' Y.
                iP(i1).Y = Common.winAPI.mathY2(minP, V / 36 * IndataGain(Index), IndataFc(Index), IndataQ(Index))

                ' The mirror point shares the curve point's X and lies on the centre line. For Inn
                ' = 2, points 0, 1, 2 are the curve and points 5, 4, 3 return beneath them.
                iP(maxP).X = iP(i1).X
                iP(maxP).Y = iniP.Y
                maxP -= 1

            Next

            Dim Pmain As PointF()

            ReDim Pmain(Inn(Index))

            For i1 = 0 To Inn(Index)
                ' setPMainY receives the shown Y, the previous target Y and the new target Y. Its
                ' result becomes the Y drawn now, so the displayed curve can lag behind or ease
                ' toward the new curve.
                InPmain(Index, i1).Y = Common.winAPI.setPMainY(InPmain(Index, i1).Y, InPmainTemp(Index, i1).Y, iP(i1).Y)
                ' The new target is stored after blending, so the next call compares against this
                ' call's curve.
                InPmainTemp(Index, i1).Y = iP(i1).Y
                Pmain(i1) = InPmain(Index, i1)
            Next

            ' With zero gain, both gradient points would coincide on the centre line, so the fill
            ' is skipped.
            If Not IndataGain(Index) = 0 Then
                Dim lgb As New Drawing2D.LinearGradientBrush(New PointF(IndataFc(Index), iniP.Y - V / 36 * IndataGain(Index)), New PointF(IndataFc(Index), iniP.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244))

                ' The gradient runs from the peak height at Fc (alpha 200) down to the centre line
                ' (alpha 32), so the shading is strongest near the peak.
                InG(Index).FillClosedCurve(lgb, iP)
                lgb.Dispose()

            End If

            ' The 3 px outline follows the blended Pmain curve, not iP, so it can differ from the
            ' filled shape while the blend is still moving.
            Dim pen As New Pen(Color.FromArgb(255, 99, 154, 244), 3)
            InG(Index).DrawCurve(pen, Pmain)
            pen.Dispose()

            ' Flat checked together with InEqPingZhi = 1 leaves the marker where it was. Flat
            ' checked with any other value still moves the marker to the real gain, even though
            ' the curve was drawn flat.
            If InEqPingZhiCheck(Index, eqNum).Checked And InEqPingZhi(Index) = 1 Then


            Else

                ' Restores the real gain after the flat case set it to zero, so IndataGain keeps
                ' the true value after the call.
                IndataGain(Index) = daGain
                InEqP(Index, eqNum).X = IndataFc(Index)
                ' Example: with V = 360 and gain 6, the marker sits 60 px above the centre, on the
                ' second grid line.
                InEqP(Index, eqNum).Y = iniP.Y - V / 36 * IndataGain(Index)

            End If


            ' qd shifts each 10 px marker up and left from its point. hd shifts the one-digit
            ' labels left.
            Dim qd As Single = 5.5F
            Dim hd As Single = 6.0F
            Dim f As Font
            Dim vh As Single

            f = Common.myFontYH10

            ' Each band whose check box is ticked gets an outlined marker in its own colour,
            ' whichever band is being drawn.
            If InEqCheckBox(Index, 0).Checked Then
                InG(Index).DrawRectangle(Pens.Yellow, InEqP(Index, 0).X - qd, InEqP(Index, 0).Y - qd, 10, 10)

                ' The label goes on the side away from the centre line. A marker above the centre
                ' puts its label 25 px higher; a marker at or below the centre puts it 8 px lower.
                If InEqP(Index, 0).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("1", f, Brushes.White, InEqP(Index, 0).X - hd, InEqP(Index, 0).Y - vh)
            End If
            If InEqCheckBox(Index, 1).Checked Then
                InG(Index).DrawRectangle(Pens.Red, InEqP(Index, 1).X - qd, InEqP(Index, 1).Y - qd, 10, 10)

                If InEqP(Index, 1).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("2", f, Brushes.White, InEqP(Index, 1).X - hd, InEqP(Index, 1).Y - vh)
            End If
            If InEqCheckBox(Index, 2).Checked Then
                InG(Index).DrawRectangle(Pens.LightBlue, InEqP(Index, 2).X - qd, InEqP(Index, 2).Y - qd, 10, 10)

                If InEqP(Index, 2).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("3", f, Brushes.White, InEqP(Index, 2).X - hd, InEqP(Index, 2).Y - vh)
            End If
            If InEqCheckBox(Index, 3).Checked Then
                InG(Index).DrawRectangle(Pens.Green, InEqP(Index, 3).X - qd, InEqP(Index, 3).Y - qd, 10, 10)

                If InEqP(Index, 3).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("4", f, Brushes.White, InEqP(Index, 3).X - hd, InEqP(Index, 3).Y - vh)
            End If
            If InEqCheckBox(Index, 4).Checked Then
                InG(Index).DrawRectangle(Pens.PowderBlue, InEqP(Index, 4).X - qd, InEqP(Index, 4).Y - qd, 10, 10)

                If InEqP(Index, 4).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("5", f, Brushes.White, InEqP(Index, 4).X - hd, InEqP(Index, 4).Y - vh)
            End If
            If InEqCheckBox(Index, 5).Checked Then
                InG(Index).DrawRectangle(Pens.DarkOrange, InEqP(Index, 5).X - qd, InEqP(Index, 5).Y - qd, 10, 10)

                If InEqP(Index, 5).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("6", f, Brushes.White, InEqP(Index, 5).X - hd, InEqP(Index, 5).Y - vh)
            End If
            If InEqCheckBox(Index, 6).Checked Then
                InG(Index).DrawRectangle(Pens.LightCyan, InEqP(Index, 6).X - qd, InEqP(Index, 6).Y - qd, 10, 10)

                If InEqP(Index, 6).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("7", f, Brushes.White, InEqP(Index, 6).X - hd, InEqP(Index, 6).Y - vh)
            End If
            If InEqCheckBox(Index, 7).Checked Then
                InG(Index).DrawRectangle(Pens.LightYellow, InEqP(Index, 7).X - qd, InEqP(Index, 7).Y - qd, 10, 10)

                If InEqP(Index, 7).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("8", f, Brushes.White, InEqP(Index, 7).X - hd, InEqP(Index, 7).Y - vh)
            End If
            If InEqCheckBox(Index, 8).Checked Then
                ' Bands 9 and 10 use circles so they can reuse the yellow and red of bands 1 and 2
                ' and still be told apart.
                InG(Index).DrawEllipse(Pens.Yellow, InEqP(Index, 8).X - qd, InEqP(Index, 8).Y - qd, 10, 10)

                If InEqP(Index, 8).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                InG(Index).DrawString("9", f, Brushes.White, InEqP(Index, 8).X - hd, InEqP(Index, 8).Y - vh)
            End If
            If InEqCheckBox(Index, 9).Checked Then
                InG(Index).DrawEllipse(Pens.Red, InEqP(Index, 9).X - qd, InEqP(Index, 9).Y - qd, 10, 10)

                If InEqP(Index, 9).Y < iniP.Y Then
                    vh = 25
                Else
                    vh = -8
                End If

                ' Moved 10 px left instead of hd because "10" has two digits.
                InG(Index).DrawString("10", f, Brushes.White, InEqP(Index, 9).X - 10, InEqP(Index, 9).Y - vh)
            End If

            If Not InEqMouseDownLR(Index) = 0 Then
                ' Only the band passed as eqNum is filled, and only if its check box is ticked. An
                ' eqNum outside 0 to 9 fills nothing.
                Select Case eqNum
                    Case 0
                        If InEqCheckBox(Index, 0).Checked Then
                            InG(Index).FillRectangle(Brushes.Yellow, InEqP(Index, eqNum).X - qd, InEqP(Index, eqNum).Y - qd, 10, 10)
                        End If

                    Case 1
                        If InEqCheckBox(Index, 1).Checked Then
                            InG(Index).FillRectangle(Brushes.Red, InEqP(Index, 1).X - qd, InEqP(Index, 1).Y - qd, 10, 10)
                        End If
                    Case 2
                        If InEqCheckBox(Index, 2).Checked Then
                            InG(Index).FillRectangle(Brushes.LightBlue, InEqP(Index, 2).X - qd, InEqP(Index, 2).Y - qd, 10, 10)
                        End If
                    Case 3
                        If InEqCheckBox(Index, 3).Checked Then
                            InG(Index).FillRectangle(Brushes.Green, InEqP(Index, 3).X - qd, InEqP(Index, 3).Y - qd, 10, 10)
                        End If
                    Case 4
                        If InEqCheckBox(Index, 4).Checked Then
                            InG(Index).FillRectangle(Brushes.PowderBlue, InEqP(Index, 4).X - qd, InEqP(Index, 4).Y - qd, 10, 10)
                        End If
                    Case 5
                        If InEqCheckBox(Index, 5).Checked Then
                            InG(Index).FillRectangle(Brushes.DarkOrange, InEqP(Index, 5).X - qd, InEqP(Index, 5).Y - qd, 10, 10)
                        End If
                    Case 6
                        If InEqCheckBox(Index, 6).Checked Then
                            InG(Index).FillRectangle(Brushes.LightCyan, InEqP(Index, 6).X - qd, InEqP(Index, 6).Y - qd, 10, 10)
                        End If
                    Case 7
                        If InEqCheckBox(Index, 7).Checked Then
                            InG(Index).FillRectangle(Brushes.LightYellow, InEqP(Index, 7).X - qd, InEqP(Index, 7).Y - qd, 10, 10)
                        End If

                    Case 8
                        If InEqCheckBox(Index, 8).Checked Then
                            InG(Index).FillEllipse(Brushes.Yellow, InEqP(Index, 8).X - qd, InEqP(Index, 8).Y - qd, 10, 10)
                        End If

                    Case 9
                        If InEqCheckBox(Index, 9).Checked Then
                            InG(Index).FillEllipse(Brushes.Red, InEqP(Index, 9).X - qd, InEqP(Index, 9).Y - qd, 10, 10)
                        End If


                End Select

            End If

            ' Forces the picture box to repaint at once, so the new frame appears.
            TabPageInPictureBox(Index).Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Visibility check box for each marker, indexed (graph, band 0 to 9).
    ''' </summary>
    Private InEqCheckBox As CheckBox(,)
    ''' <summary>
    ''' Picture box per graph. Its client size sets H and V for each redraw.
    ''' </summary>
    Private TabPageInPictureBox As PictureBox()

End Class
