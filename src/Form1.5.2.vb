' Takes EQ settings for one input or output channel and draws the combined output response, plus
' button hover images and tab switching. Each EQ string is split on "|", its fields are clamped to
' the ranges of the point's controls, and the values are written into those controls. initEqData
' walks every EQ point at power on and passes each one's fc, q and gain to the InsetEqPxyTemp /
' OutsetEqPxyTemp routines. drawOutAll paints a grid into an offscreen bitmap and traces each
' output whose check box is ticked, using the points held in OutPmain and the gain text values.
' The navigation buttons select a tab and then call updateInNumAndOutNum.
Imports System
Imports System.IO
Imports System.IO.Ports '2010.11.17 add serial port library
Imports Microsoft.VisualBasic ' Msgbox 必须要
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.IO.File '2011.04.29 add it

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '**********-------START 2011.03.30 eq change send to pxy --------------*******#
    '

    '2010.03.02
    'just set eq data not set pxy.  for system get machine param
    Private Sub exeReInEqData(ByVal n As Byte, ByVal s As String)
        ' Expects s as "point|fc|q|gain", for example "3|1000|0.7|-2"; with fewer than four fields
        ' the later indexing throws IndexOutOfRangeException. The fields stay strings and are
        ' compared with numbers through VB late conversion, so a non-numeric field throws
        ' InvalidCastException.
        Dim v() As String
        '2011.04.25 add for machine port param
        v = Split(s, "|")
        ' InNum is a form-level field, so the input channel chosen here stays selected after this
        ' routine returns.
        InNum = n
        'set input n of eq   n = 0~9
        'CShort to avoid float eq n
        If v(0) > 9 Then
            v(0) = 9
        ElseIf v(0) < 0 Then
            v(0) = 0
        End If
        ' CShort rounds a fractional string to the nearest whole number, using banker's rounding
        ' on .5. So "3.6" gives point 4 and "2.5" gives point 2.
        InEqN(InNum) = CShort(v(0))
        ' A ticked InEqPingZhiCheck sends the point through InsetEqPxyTempUpdate0; otherwise
        ' InsetEqPxyTempUpdate is used. Both run before the new fc, q and gain are written below.
        If InEqPingZhiCheck(InNum, InEqN(InNum)).Checked = True Then
            '2011.04.08 add for in eq point value  eq on or off
            Call InsetEqPxyTempUpdate0(InNum)
        Else
            Call InsetEqPxyTempUpdate(InNum)
        End If

        'set input fc q gain of eq
        If v(1) > InEqDataFc(InNum, InEqN(InNum)).Maximum Then
            v(1) = InEqDataFc(InNum, InEqN(InNum)).Maximum
        ElseIf v(1) < InEqDataFc(InNum, InEqN(InNum)).Minimum Then
            v(1) = InEqDataFc(InNum, InEqN(InNum)).Minimum
        End If

        If v(2) > InEqDataQ(InNum, InEqN(InNum)).Maximum Then
            v(2) = InEqDataQ(InNum, InEqN(InNum)).Maximum
        ElseIf v(2) < InEqDataQ(InNum, InEqN(InNum)).Minimum Then
            v(2) = InEqDataQ(InNum, InEqN(InNum)).Minimum
        End If

        If v(3) > InEqDataGain(InNum, InEqN(InNum)).Maximum Then
            v(3) = InEqDataGain(InNum, InEqN(InNum)).Maximum
        ElseIf v(3) < InEqDataGain(InNum, InEqN(InNum)).Minimum Then
            v(3) = InEqDataGain(InNum, InEqN(InNum)).Minimum
        End If

        ' The clamped strings are converted implicitly when assigned to Value. A number that lands
        ' exactly on Minimum or Maximum is written unchanged.
        InEqDataFc(InNum, InEqN(InNum)).Value = v(1)
        InEqDataQ(InNum, InEqN(InNum)).Value = v(2)
        InEqDataGain(InNum, InEqN(InNum)).Value = v(3)
    End Sub

    'set output eq pxy
    Private Sub exeReOutEqData(ByVal n As Byte, ByVal s As String)
        ' Same "point|fc|q|gain" format and clamping as exeReInEqData, but for output channel n,
        ' which is kept in the form-level OutNum.
        Dim v() As String
        v = Split(s, "|")
        OutNum = n
        'set input n of eq   n = 0~9
        'CShort to avoid float eq n
        If v(0) > 9 Then
            v(0) = 9
        ElseIf v(0) < 0 Then
            v(0) = 0
        End If

        OutEqN(OutNum) = CShort(v(0))
        '2011.04.08 add for out eq point  value eq on or off
        If OutEqPingZhiCheck(OutNum, OutEqN(OutNum)).Checked = True Then
            ' The curve is passed the fc and q the controls hold before this string's values are
            ' written further down. When the point's check box is ticked, gain is passed as 0
            ' instead of the control's gain.
            Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), Convert.ToSingle(OutEqDataFc(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataQ(OutNum, OutEqN(OutNum)).Value), 0)
        Else
            Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), Convert.ToSingle(OutEqDataFc(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataQ(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataGain(OutNum, OutEqN(OutNum)).Value))
        End If

        'set input fc q gain of eq
        If v(1) > OutEqDataFc(OutNum, OutEqN(OutNum)).Maximum Then
            v(1) = OutEqDataFc(OutNum, OutEqN(OutNum)).Maximum
        ElseIf v(1) < OutEqDataFc(OutNum, OutEqN(OutNum)).Minimum Then
            v(1) = OutEqDataFc(OutNum, OutEqN(OutNum)).Minimum
        End If

        If v(2) > OutEqDataQ(OutNum, OutEqN(OutNum)).Maximum Then
            v(2) = OutEqDataQ(OutNum, OutEqN(OutNum)).Maximum
        ElseIf v(2) < OutEqDataQ(OutNum, OutEqN(OutNum)).Minimum Then
            v(2) = OutEqDataQ(OutNum, OutEqN(OutNum)).Minimum
        End If

        If v(3) > OutEqDataGain(OutNum, OutEqN(OutNum)).Maximum Then
            v(3) = OutEqDataGain(OutNum, OutEqN(OutNum)).Maximum
        ElseIf v(3) < OutEqDataGain(OutNum, OutEqN(OutNum)).Minimum Then
            v(3) = OutEqDataGain(OutNum, OutEqN(OutNum)).Minimum
        End If

        OutEqDataFc(OutNum, OutEqN(OutNum)).Value = v(1)
        OutEqDataQ(OutNum, OutEqN(OutNum)).Value = v(2)
        OutEqDataGain(OutNum, OutEqN(OutNum)).Value = v(3)
    End Sub
    '**********-------END 2010.03.28  --------------******* 
    '**********-------END 2010.03.09 --------------******* 

    '2010.05.31 change channel name
    Private Sub EditChannelNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditChannelNameToolStripMenuItem.Click
        ' Opens ChangeName as a modal dialog; this handler resumes only after the dialog closes.
        ChangeName.ShowDialog()
    End Sub
    '2010.09.19 for test math func
    Private Sub Button49_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Divides the shared testX by the same factor Button1 multiplies by, so one press of each
        ' returns testX to its start apart from floating-point rounding. The raw value and the
        ' value rounded to one decimal go to zDebug, and the raw value is appended to Test.
        testX = testX / 1.0194406437
        Call Common.winAPI.zDebug(testX)
        Call Common.winAPI.zDebug(FormatNumber(testX, 1))
        Test.Text = Test.Text & testX & vbCrLf
    End Sub

    '2010.09.19 for test math func
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Inverse of Button49: multiplies testX by the factor, logs it, and appends it to Test
        ' formatted to one decimal place.
        testX = testX * 1.0194406437
        Call Common.winAPI.zDebug(testX)
        Test.Text = Test.Text & FormatNumber(testX, 1) & vbCrLf
    End Sub

    'init eq data power on
    Private Sub initEqData()
        ' Runs at power on. It pushes every input point (channels 0..2) and every output point
        ' (channels 0..3) through the matching temp routine, then resets each point's gain control
        ' to 0.
        Dim i As Integer
        'eq in eq set
        For i = 0 To 2 Step 1
            Dim j As Integer
            ' InEqN(i) is stepped through 0..9, so the routines that read it see each point in
            ' turn; it is left at 9 when the loop ends.
            For j = 0 To 9 Step 1
                'init eq point num
                InEqN(i) = j
                'set input n of eq   n = 0~9
                '2011.04.08  add for eq on change for in eq point  value  on or off
                If InEqPingZhiCheck(i, InEqN(i)).Checked = True Then
                    ' A ticked point contributes zero gain; an unticked one uses its gain
                    ' control's current value.
                    Call InsetEqPxyTemp(i, InEqN(i), Convert.ToSingle(InEqDataFc(i, InEqN(i)).Value), Convert.ToSingle(InEqDataQ(i, InEqN(i)).Value), Convert.ToSingle(0))
                Else
                    Call InsetEqPxyTemp(i, InEqN(i), Convert.ToSingle(InEqDataFc(i, InEqN(i)).Value), Convert.ToSingle(InEqDataQ(i, InEqN(i)).Value), Convert.ToSingle(InEqDataGain(i, InEqN(i)).Value))
                End If
                ' The gain control is zeroed only after the call, so the call above still received
                ' the old gain.
                InEqDataGain(i, InEqN(i)).Value = 0.0
            Next j
        Next i
        'eq in eq set end

        'eq out eq set
        For i = 0 To 3 Step 1
            ' OutNum and OutEqN are shared fields; after the loops they hold output 3 and point 9.
            OutNum = i  'OutNum usr for out select 
            ' Point 10 is set flat (0, 0, 0) and the high-pass combo is reset to its first entry.
            ' Items(0) requires the combo to hold at least one item.
            OutEqN(OutNum) = 10  'power on set out eq point =10 no use flat = 10
            Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), 0, 0, 0)
            OutEqDataHPFilter(OutNum).Text = OutEqDataHPFilter(OutNum).Items(0)
            ' Point 11 gets the same flat reset, paired with the low-pass combo.
            OutEqN(OutNum) = 11  'power on set out eq point =11 no use flat = 11
            Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), 0, 0, 0)
            OutEqDataLPFilter(OutNum).Text = OutEqDataLPFilter(OutNum).Items(0)
            Dim j As Integer
            ' Output points 0..9 follow the same check-box rule and gain reset as the inputs.
            For j = 0 To 9 Step 1
                OutEqN(OutNum) = j 'OutNum usr for out select
                '2011.04.08  add for eq on change for out eq point  value  on or off
                If OutEqPingZhiCheck(OutNum, OutEqN(OutNum)).Checked = True Then
                    Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), Convert.ToSingle(OutEqDataFc(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataQ(OutNum, OutEqN(OutNum)).Value), 0)
                Else
                    Call OutsetEqPxyTemp(OutNum, OutEqN(OutNum), Convert.ToSingle(OutEqDataFc(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataQ(OutNum, OutEqN(OutNum)).Value), Convert.ToSingle(OutEqDataGain(OutNum, OutEqN(OutNum)).Value))
                End If
                OutEqDataGain(OutNum, OutEqN(OutNum)).Value = 0.0
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Redraws the combined output view whenever one of the per-output check boxes changes.
    ''' </summary>
    Private Sub TabPageOutAllCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        drawOutAll()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '2010.10.11
    Private Sub drawOutAll()
        ' The drawing size comes from TabPageOutPictureBox(0), not the target box; the bitmap is
        ' rescaled to the target's size at the end.
        Dim w As Integer = TabPageOutPictureBox(0).ClientSize.Width - 1
        Dim h As Integer = TabPageOutPictureBox(0).ClientSize.Height - 1
        Dim c0 As PointF
        c0.X = 0
        ' c0 is the left end of the zero line at mid-height; all grid and curve Y values are
        ' measured from it.
        c0.Y = h / 2
        '绘制y轴线
        'output line
        '**********-------START 2010.03.03  --------------******* 
        Dim b As New Bitmap(w, h)
        Dim g As Graphics = Graphics.FromImage(b)
        g.Clear(Color.Transparent)
        ' Four vertical gradient bands, one per quarter of the height. Each fades between
        ' transparent and opaque grey, so the shading is darkest at h/4 and 3h/4 and clear at the
        ' top, centre and bottom.
        Dim BgBrush0 As New LinearGradientBrush(New PointF(0, 0), New PointF(0, h / 4), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
        Dim BgBrush1 As New LinearGradientBrush(New PointF(0, h / 4 + 1), New PointF(0, h / 2), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))
        Dim BgBrush2 As New LinearGradientBrush(New PointF(0, h / 2 + 1), New PointF(0, h / 4 * 3), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50))
        Dim BgBrush3 As New LinearGradientBrush(New PointF(0, h / 4 * 3 + 1), New PointF(0, h), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50))
        g.FillRectangle(BgBrush0, New RectangleF(0, 0, w, h / 4))
        g.FillRectangle(BgBrush1, New RectangleF(0, h / 4 + 1, w, h / 4))
        g.FillRectangle(BgBrush2, New RectangleF(0, h / 2 + 1, w, h / 4))
        g.FillRectangle(BgBrush3, New RectangleF(0, h / 4 * 3 + 1, w, h / 4))
        BgBrush0.Dispose()
        BgBrush1.Dispose()
        BgBrush2.Dispose()
        BgBrush3.Dispose()

        '网格划窗分5份 

        Dim pen As New Pen(Color.FromArgb(128, 128, 128, 128))

        ' Five grid lines above and five below the gray zero line, spaced h/12 apart. With h = 360
        ' the lines are 30 px apart, at 180 ± 30, 60 ... 150.
        g.DrawLine(pen, c0.X, CSng(c0.Y - h / 12 * 5), c0.X + w, CSng(c0.Y - h / 12 * 5))
        g.DrawLine(pen, c0.X, CSng(c0.Y - h / 12 * 4), c0.X + w, CSng(c0.Y - h / 12 * 4))
        g.DrawLine(pen, c0.X, CSng(c0.Y - h / 12 * 3), c0.X + w, CSng(c0.Y - h / 12 * 3))
        g.DrawLine(pen, c0.X, CSng(c0.Y - h / 12 * 2), c0.X + w, CSng(c0.Y - h / 12 * 2))
        g.DrawLine(pen, c0.X, CSng(c0.Y - h / 12), c0.X + w, CSng(c0.Y - h / 12))
        g.DrawLine(Pens.Gray, c0, New Point(c0.X + w, c0.Y)) '零线
        g.DrawLine(pen, c0.X, CSng(c0.Y + h / 12), c0.X + w, CSng(c0.Y + h / 12))
        g.DrawLine(pen, c0.X, CSng(c0.Y + h / 12 * 2), c0.X + w, CSng(c0.Y + h / 12 * 2))
        g.DrawLine(pen, c0.X, CSng(c0.Y + h / 12 * 3), c0.X + w, CSng(c0.Y + h / 12 * 3))
        g.DrawLine(pen, c0.X, CSng(c0.Y + h / 12 * 4), c0.X + w, CSng(c0.Y + h / 12 * 4))
        g.DrawLine(pen, c0.X, CSng(c0.Y + h / 12 * 5), c0.X + w, CSng(c0.Y + h / 12 * 5))
        '绘制x轴
        g.DrawLine(pen, c0.X + 69, CInt(c0.Y - h / 2), c0.X + 69, CInt(c0.Y + h / 2))
        g.DrawLine(Pens.Gray, c0.X + 69, CInt(c0.Y + h / 2 - 9), c0.X + 69, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 69 + 40, CInt(c0.Y - h / 2), c0.X + 69 + 40, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 69 + 40 + 28, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 69 + 40 + 28 + 22, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2))
        g.DrawLine(Pens.Gray, c0.X + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 9), c0.X + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 69 + 40 + 28 + 22 + 18, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28 + 22 + 18, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y - h / 2), c0.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y + h / 2))


        ' Gray block boundaries are drawn at 228, 456 and 684, and each block repeats the same
        ' offset pattern.
        g.DrawLine(Pens.Gray, c0.X + 228, CInt(c0.Y - h / 2), c0.X + 228, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69, CInt(c0.Y - h / 2), c0.X + 228 + 69, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 69, CInt(c0.Y + h / 2 - 9), c0.X + 228 + 69, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 228 + 69 + 40, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28 + 22, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 9), c0.X + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y - h / 2), c0.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 228, CInt(c0.Y - h / 2), c0.X + 228 + 228, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 228 + 69, CInt(c0.Y + h / 2 - 9), c0.X + 228 + 228 + 69, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 9), c0.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(c0.Y + h / 2 - 1))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(c0.Y + h / 2))

        ' The last block only gets its line and tick at 684 + 69 = 753.
        g.DrawLine(Pens.Gray, c0.X + 228 + 228 + 228, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 228, CInt(c0.Y + h / 2))

        g.DrawLine(pen, c0.X + 228 + 228 + 228 + 69, CInt(c0.Y - h / 2), c0.X + 228 + 228 + 228 + 69, CInt(c0.Y + h / 2))

        g.DrawLine(Pens.Gray, c0.X + 228 + 228 + 228 + 69, CInt(c0.Y + h / 2 - 9), c0.X + 228 + 228 + 228 + 69, CInt(c0.Y + h / 2 - 1))


        ' Frame around the whole drawing, one pixel inside the bitmap edges.
        g.DrawRectangle(Pens.Gray, c0.X, CInt(c0.Y - h / 2), w - 1, h - 1)

        For kkk As Integer = 0 To 3 Step 1

            If TabPageOutAllCheckBox(kkk).Checked = True Then
                ' The array holds Outn(kkk) + 1 points. DrawLines needs at least two, so Outn(kkk)
                ' must be 1 or more.
                Dim OutPall(Outn(kkk)) As PointF
                Dim OutPallPen As Pen
                '画所有的pxy坐标
                Dim i As Integer = 0

                While i <= Outn(kkk)

                    '是否选择均衡 
                    If TabPageOutAllCheckBoxEq.Checked = True Then
                        ' With the EQ box ticked, points are copied from the precomputed OutPmain
                        ' curve. Otherwise a flat line is built at the zero line with X equal to
                        ' the index.
                        OutPall(i) = OutPmain(kkk, i)
                    Else
                        OutPall(i).X = i
                        OutPall(i).Y = c0.Y '坐标原点
                    End If

                    '是否选择增益
                    If TabPageOutAllCheckBoxGain.Checked = True Then
                        ' Gain shifts the curve upward by gain * h / 36, and GainText(8 + kkk)
                        ' holds output kkk's gain. Since a grid step is h / 12, each grid line
                        ' equals 3 gain units: with h = 360 a gain of 6 moves the curve up 60 px,
                        ' two grid lines.
                        OutPall(i).Y = OutPall(i).Y - CSng(GainText(8 + kkk).Text) * h / 36
                    End If

                    i += 1
                End While


                OutPallPen = New Pen(Color.FromArgb(180, 173, 216, 230), 2)
                OutPallPen.Dispose()

                ' Each output has a fixed colour: 0 yellow, 1 red, 2 blue, 3 green.
                Select Case kkk
                    Case 0
                        OutPallPen = New Pen(Color.Yellow, 2)
                    Case 1
                        OutPallPen = New Pen(Color.Red, 2)
                    Case 2
                        OutPallPen = New Pen(Color.Blue, 2)
                    Case 3
                        OutPallPen = New Pen(Color.Green, 2)
                End Select

                g.DrawLines(OutPallPen, OutPall)
                OutPallPen.Dispose()

            End If
        Next

        '**********-------END 2010.03.03  --------------******* 
        g.Dispose()
        pen.Dispose()
        '只能用new创建 
        Dim oldImage As Image = Me.TabPageOutAllPictureBox.Image
        ' The finished bitmap is copied, scaled to the target box, before the local bitmap is
        ' disposed. The old image is disposed only after the box holds the new one, so the box
        ' never shows a disposed image.
        Me.TabPageOutAllPictureBox.Image = New Bitmap(b, TabPageOutAllPictureBox.Width, TabPageOutAllPictureBox.Height)
        b.Dispose()
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    'pictrue box mouse down  mouse hover mouse leave
    '----------START mouse EVENT
    Private Sub Button37_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button37.MouseHover
        ' Hovering shows the alternate background image; MouseLeave restores the normal one.
        Button37.BackgroundImage = My.Resources.systemSet313x2890
    End Sub

    Private Sub Button37_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button37.MouseLeave
        Button37.BackgroundImage = My.Resources.systemSet313x289
    End Sub

    Private Sub Button37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button37.MouseDown

    End Sub

    ''' <summary>
    ''' Despite the Button39 name, these handlers are attached to PanalChbBt and swap its hover and
    ''' normal images.
    ''' </summary>
    Private Sub Button39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanalChbBt.MouseLeave
        PanalChbBt.BackgroundImage = My.Resources.CHB90x113

    End Sub

    Private Sub Button39_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanalChbBt.MouseHover
        PanalChbBt.BackgroundImage = My.Resources.CHB90x1130
    End Sub

    Private Sub Button39_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanalChbBt.MouseDown

    End Sub


    '----------END mouse EVENT
    '2010.11.13 system input input-output out---button click of control bottom 
    '----------START system input input-output out---button click of control bottom 
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanalChaBt.Click
        ' Each navigation button selects a tab, then calls updateInNumAndOutNum after the switch.
        Me.TabControl1.SelectTab(Me.TabPageInputA)
        updateInNumAndOutNum()
    End Sub

    '2010.11.15 add 2 in 
    Private Sub SysInputChabPeqBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SysInputChabPeqBt.Click
        ' Selects the combined input tab, TabPageInputAB.
        Me.TabControl1.SelectTab(Me.TabPageInputAB)
        updateInNumAndOutNum()
    End Sub


    '2010.11.13 system input input-output out
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Selects the TabPageOut2 tab.
        Me.TabControl1.SelectTab(Me.TabPageOut2)
        updateInNumAndOutNum()
    End Sub

    '2010.11.13 system input input-output out
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Selects TabPageOut1; Button36 below selects the same tab.
        Me.TabControl1.SelectTab(Me.TabPageOut1)
        updateInNumAndOutNum()
    End Sub

    '2010.11.13 system input input-output out
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Selects the TabPageOut3 tab.
        Me.TabControl1.SelectTab(Me.TabPageOut3)
        updateInNumAndOutNum()
    End Sub

    '2010.11.13 system input input-output out----------------------END
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Same target as Button48: selects TabPageOut1, then refreshes the numbers.
        Me.TabControl1.SelectTab(Me.TabPageOut1)
        updateInNumAndOutNum()
    End Sub
    '----------END system input input-output out---button click of control bottom 

End Class
