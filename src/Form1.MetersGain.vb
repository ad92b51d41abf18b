' Drives the form's level meters and per-channel gain controls. A dB level is turned into a
' lit-segment pattern on an array of labels. Each gain channel is an index into parallel control
' arrays, and slot 12 holds the "All" controls. initGain fills those arrays, wires their events
' and sets the shared GainNum before each setPbGain call, and the handlers here do the same, so
' setPbGain works on whichever channel GainNum names. The scale drawers render dB ticks into the
' shared PictureBoxGainImage bitmap through PictureBoxGainG, disposing the previous Graphics
' first.
Imports ZalnoTro.Common
Imports System.IO.Ports
Imports System.Drawing
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "VU表按照原公式计算"
    ''' <summary>
    ''' Lights a segmented meter from a dB level. Index 34 is the lowest segment and index 0 is the
    ''' top, so LevelLabel must hold at least 35 labels or the fixed indexes below throw.
    ''' </summary>
    Private Sub setVLevel(LevelLabel() As Label, ByVal level As Single)
        Dim I As Integer
        ' Every label is first reset to the dark colour, so segments from a previous louder level
        ' go out and only the thresholds below decide what is lit.
        For I = 0 To UBound(LevelLabel)
            LevelLabel(I).BackColor = SystemColors.WindowFrame
        Next I

        ' The thresholds are independent Ifs, not ElseIf, so every segment at or below the level
        ' lights and the meter fills like a bar. Green segments 34 down to 3 step 1.5 dB from -51
        ' to -4.5. For example, level -10 passes -10.5 but not -9, so labels 34 through 7 are
        ' green and 0 to 6 stay dark. Any level below -51 leaves the whole meter dark.
        If level >= -51 Then
            LevelLabel(34).BackColor = Color.LightGreen
        End If
        If level >= -49.5 Then
            LevelLabel(33).BackColor = Color.LightGreen
        End If
        If level >= -48 Then
            LevelLabel(32).BackColor = Color.LightGreen
        End If
        If level >= -46.5 Then
            LevelLabel(31).BackColor = Color.LightGreen
        End If
        If level >= -45 Then
            LevelLabel(30).BackColor = Color.LightGreen
        End If
        If level >= -43.5 Then
            LevelLabel(29).BackColor = Color.LightGreen
        End If
        If level >= -42 Then
            LevelLabel(28).BackColor = Color.LightGreen
        End If
        If level >= -40.5 Then
            LevelLabel(27).BackColor = Color.LightGreen
        End If
        If level >= -39 Then
            LevelLabel(26).BackColor = Color.LightGreen
        End If
        If level >= -37.5 Then
            LevelLabel(25).BackColor = Color.LightGreen
        End If
        If level >= -36 Then
            LevelLabel(24).BackColor = Color.LightGreen
        End If
        If level >= -34.5 Then
            LevelLabel(23).BackColor = Color.LightGreen
        End If
        If level >= -33 Then
            LevelLabel(22).BackColor = Color.LightGreen
        End If
        If level >= -31.5 Then
            LevelLabel(21).BackColor = Color.LightGreen
        End If
        If level >= -30 Then
            LevelLabel(20).BackColor = Color.LightGreen
        End If
        If level >= -28.5 Then
            LevelLabel(19).BackColor = Color.LightGreen
        End If
        If level >= -27 Then
            LevelLabel(18).BackColor = Color.LightGreen
        End If
        If level >= -25.5 Then
            LevelLabel(17).BackColor = Color.LightGreen
        End If
        If level >= -24 Then
            LevelLabel(16).BackColor = Color.LightGreen
        End If
        If level >= -22.5 Then
            LevelLabel(15).BackColor = Color.LightGreen
        End If
        If level >= -21 Then
            LevelLabel(14).BackColor = Color.LightGreen
        End If
        If level >= -19.5 Then
            LevelLabel(13).BackColor = Color.LightGreen
        End If
        If level >= -18 Then
            LevelLabel(12).BackColor = Color.LightGreen
        End If
        If level >= -16.5 Then
            LevelLabel(11).BackColor = Color.LightGreen
        End If
        If level >= -15 Then
            LevelLabel(10).BackColor = Color.LightGreen
        End If
        If level >= -13.5 Then
            LevelLabel(9).BackColor = Color.LightGreen
        End If
        If level >= -12 Then
            LevelLabel(8).BackColor = Color.LightGreen
        End If
        If level >= -10.5 Then
            LevelLabel(7).BackColor = Color.LightGreen
        End If
        If level >= -9 Then
            LevelLabel(6).BackColor = Color.LightGreen
        End If
        If level >= -7.5 Then
            LevelLabel(5).BackColor = Color.LightGreen
        End If
        If level >= -6 Then
            LevelLabel(4).BackColor = Color.LightGreen
        End If
        If level >= -4.5 Then
            LevelLabel(3).BackColor = Color.LightGreen
        End If
        ' Labels 2 and 1 turn yellow at -3 and 0 dB instead of green.
        If level >= -3 Then
            LevelLabel(2).BackColor = Color.Yellow
        End If
        If level >= 0 Then
            LevelLabel(1).BackColor = Color.Yellow
        End If
        ' The top label turns red from 0.5 dB, so a level of 1.0 lights all 35 labels.
        If level >= 0.5 Then
            LevelLabel(0).BackColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Builds the same pattern as setVLevel, and differs only in the red threshold for label 0,
    ''' which is 2.737 here. A level of 1.0 therefore leaves label 0 dark in this routine.
    ''' </summary>
    Private Sub setVLevel_Old(LevelLabel() As Label, ByVal level As Single)
        Dim I As Integer
        For I = 0 To UBound(LevelLabel)
            LevelLabel(I).BackColor = SystemColors.WindowFrame
        Next I

        If level >= -51 Then
            LevelLabel(34).BackColor = Color.LightGreen
        End If
        If level >= -49.5 Then
            LevelLabel(33).BackColor = Color.LightGreen
        End If
        If level >= -48 Then
            LevelLabel(32).BackColor = Color.LightGreen
        End If
        If level >= -46.5 Then
            LevelLabel(31).BackColor = Color.LightGreen
        End If
        If level >= -45 Then
            LevelLabel(30).BackColor = Color.LightGreen
        End If
        If level >= -43.5 Then
            LevelLabel(29).BackColor = Color.LightGreen
        End If
        If level >= -42 Then
            LevelLabel(28).BackColor = Color.LightGreen
        End If
        If level >= -40.5 Then
            LevelLabel(27).BackColor = Color.LightGreen
        End If
        If level >= -39 Then
            LevelLabel(26).BackColor = Color.LightGreen
        End If
        If level >= -37.5 Then
            LevelLabel(25).BackColor = Color.LightGreen
        End If
        If level >= -36 Then
            LevelLabel(24).BackColor = Color.LightGreen
        End If
        If level >= -34.5 Then
            LevelLabel(23).BackColor = Color.LightGreen
        End If
        If level >= -33 Then
            LevelLabel(22).BackColor = Color.LightGreen
        End If
        If level >= -31.5 Then
            LevelLabel(21).BackColor = Color.LightGreen
        End If
        If level >= -30 Then
            LevelLabel(20).BackColor = Color.LightGreen
        End If
        If level >= -28.5 Then
            LevelLabel(19).BackColor = Color.LightGreen
        End If
        If level >= -27 Then
            LevelLabel(18).BackColor = Color.LightGreen
        End If
        If level >= -25.5 Then
            LevelLabel(17).BackColor = Color.LightGreen
        End If
        If level >= -24 Then
            LevelLabel(16).BackColor = Color.LightGreen
        End If
        If level >= -22.5 Then
            LevelLabel(15).BackColor = Color.LightGreen
        End If
        If level >= -21 Then
            LevelLabel(14).BackColor = Color.LightGreen
        End If
        If level >= -19.5 Then
            LevelLabel(13).BackColor = Color.LightGreen
        End If
        If level >= -18 Then
            LevelLabel(12).BackColor = Color.LightGreen
        End If
        If level >= -16.5 Then
            LevelLabel(11).BackColor = Color.LightGreen
        End If
        If level >= -15 Then
            LevelLabel(10).BackColor = Color.LightGreen
        End If
        If level >= -13.5 Then
            LevelLabel(9).BackColor = Color.LightGreen
        End If
        If level >= -12 Then
            LevelLabel(8).BackColor = Color.LightGreen
        End If
        If level >= -10.5 Then
            LevelLabel(7).BackColor = Color.LightGreen
        End If
        If level >= -9 Then
            LevelLabel(6).BackColor = Color.LightGreen
        End If
        If level >= -7.5 Then
            LevelLabel(5).BackColor = Color.LightGreen
        End If
        If level >= -6 Then
            LevelLabel(4).BackColor = Color.LightGreen
        End If
        If level >= -4.5 Then
            LevelLabel(3).BackColor = Color.LightGreen
        End If
        If level >= -3 Then
            LevelLabel(2).BackColor = Color.Yellow
        End If
        If level >= 0 Then
            LevelLabel(1).BackColor = Color.Yellow
        End If
        If level >= 2.737 Then
            LevelLabel(0).BackColor = Color.Red
        End If
    End Sub
#End Region
#Region "增益"
    ''' <summary>
    ''' Gathers the designer controls of each gain channel into parallel arrays indexed by channel.
    ''' It then attaches the shared event handlers and draws each channel's gain display.
    ''' </summary>
    Private Sub initGain()
        Dim I As Integer
        ' The same index addresses one channel in every array: its volume-cap button, cap value,
        ' picture box, drag button, text box, mute button and phase button. Index 12 holds the
        ' "All" controls.
        GainVolMaxBt(0) = InputVolMaxButton
        GainVolMaxBt(1) = Button83
        GainVolMaxBt(2) = Button84
        GainVolMaxBt(3) = Button85
        GainVolMaxBt(4) = Button86
        GainVolMaxBt(5) = Button87
        GainVolMaxBt(6) = Button88
        GainVolMaxBt(7) = Button89
        GainVolMaxBt(8) = Button279
        GainVolMaxBt(9) = Button278
        GainVolMaxBt(10) = Button277
        GainVolMaxBt(11) = Button276
        GainVolMaxBt(12) = GainVolMaxBtAll
        GainVolMaxNum(0) = InputVolMax
        GainVolMaxNum(1) = NumericUpDown43
        GainVolMaxNum(2) = NumericUpDown44
        GainVolMaxNum(3) = NumericUpDown45
        GainVolMaxNum(4) = NumericUpDown46
        GainVolMaxNum(5) = NumericUpDown47
        GainVolMaxNum(6) = NumericUpDown48
        GainVolMaxNum(7) = NumericUpDown49
        GainVolMaxNum(8) = NumericUpDown309
        GainVolMaxNum(9) = NumericUpDown263
        GainVolMaxNum(10) = NumericUpDown262
        GainVolMaxNum(11) = NumericUpDown261
        GainVolMaxNum(12) = GainVolMaxNumAll
        GainPictureBox(0) = PictureBox6
        GainPictureBox(1) = PictureBox1
        GainPictureBox(2) = PictureBox2
        GainPictureBox(3) = PictureBox3
        GainPictureBox(4) = PictureBox8
        GainPictureBox(5) = PictureBox7
        GainPictureBox(6) = PictureBox5
        GainPictureBox(7) = PictureBox4
        GainPictureBox(8) = PictureBox9
        GainPictureBox(9) = PictureBox11
        GainPictureBox(10) = PictureBox12
        GainPictureBox(11) = PictureBox10
        GainPictureBox(12) = GainPictureBoxAll
        GainBt(0) = Button19 '按钮
        GainBt(1) = Button16
        GainBt(2) = Button21
        GainBt(3) = Button25
        GainBt(4) = Button64
        GainBt(5) = Button34
        GainBt(6) = Button31
        GainBt(7) = Button28
        GainBt(8) = Button280
        GainBt(9) = Button286
        GainBt(10) = Button289
        GainBt(11) = Button283
        GainBt(12) = GainBtAll
        GainText(0) = TextBox11
        GainText(1) = TextBox1
        GainText(2) = TextBox2
        GainText(3) = TextBox3
        GainText(4) = TextBox7
        GainText(5) = TextBox6
        GainText(6) = TextBox5
        GainText(7) = TextBox4
        GainText(8) = TextBox8
        GainText(9) = TextBox10
        GainText(10) = TextBox12
        GainText(11) = TextBox9
        GainText(12) = GainTextAll
        GainMuteBt(0) = Button20
        GainMuteBt(1) = Button18
        GainMuteBt(2) = Button23
        GainMuteBt(3) = Button27
        GainMuteBt(4) = Button66
        GainMuteBt(5) = Button36
        GainMuteBt(6) = Button33
        GainMuteBt(7) = Button30
        GainMuteBt(8) = Button282
        GainMuteBt(9) = Button288
        GainMuteBt(10) = Button291
        GainMuteBt(11) = Button285
        GainMuteBt(12) = GainMuteBtAll
        ' The phase array is filled only for indexes 0 to 11, so it has no "All" entry. Its
        ' handler loop uses its own UBound.
        GainOutPhase(0) = Button24 '按钮
        GainOutPhase(1) = Button17
        GainOutPhase(2) = Button22
        GainOutPhase(3) = Button26
        GainOutPhase(4) = Button65
        GainOutPhase(5) = Button35
        GainOutPhase(6) = Button32
        GainOutPhase(7) = Button29
        GainOutPhase(8) = Button281
        GainOutPhase(9) = Button287
        GainOutPhase(10) = Button290
        GainOutPhase(11) = Button284
        ' Gives every drag button, including the "All" one, the custom cursor.
        For Each b As Button In GainBt
            b.Cursor = myCursorStyle1
        Next
        ' Takes a snapshot of each channel's current gain text into GainStrData. GainText must
        ' have at least as many entries as GainStrData.
        For I = 0 To UBound(GainStrData)
            GainStrData(I) = GainText(I).Text
        Next
        For I = 0 To UBound(GainOutPhase)
            AddHandler GainOutPhase(I).Click, AddressOf GainOutPhase_Click
        Next
        ' The bound comes from GainBt but indexes every other array here, so each of them needs at
        ' least as many entries as GainBt. Each channel's handlers use the same index-lookup
        ' pattern.
        For I = 0 To UBound(GainBt)
            AddHandler GainVolMaxBt(I).Click, AddressOf GainVolMaxBt_Click
            AddHandler GainVolMaxNum(I).ValueChanged, AddressOf GainVolMaxNum_ValueChanged
            AddHandler GainPictureBox(I).MouseDown, AddressOf GainPictureBox_MouseDown
            AddHandler GainPictureBox(I).MouseUp, AddressOf GainPictureBox_MouseUp
            AddHandler GainBt(I).MouseDown, AddressOf GainBt_MouseDown
            AddHandler GainBt(I).MouseUp, AddressOf GainBt_MouseUp
            AddHandler GainBt(I).MouseMove, AddressOf GainBt_MouseMove
            AddHandler GainBt(I).LostFocus, AddressOf GainBt_LostFocus
            AddHandler GainBt(I).MouseWheel, AddressOf GainBt_MouseWheel
            AddHandler GainText(I).KeyPress, AddressOf GainText_KeyPress
            AddHandler GainText(I).KeyDown, AddressOf GainText_KeyDown
            AddHandler GainText(I).LostFocus, AddressOf GainText_LostFocus
            AddHandler GainText(I).MouseWheel, AddressOf GainText_MouseWheel
            AddHandler GainMuteBt(I).Click, AddressOf GainMuteBt_Click
            ' GainNum is shared state read by setPbGain, so it must be set to the channel before
            ' each call.
            GainNum = I
            setPbGain()
        Next
        ' The scale bitmaps are drawn in this order, after the first setPbGain pass. Each one
        ' reuses PictureBoxGainImage and PictureBoxGainG.
        drawPictureBoxGain60dB0()
        drawPictureBoxGain60dB6()
        drawPictureBoxGain60dB3()
        ' Runs setPbGain again for every channel now that the scale drawings are in place.
        For I = 0 To UBound(GainBt)
            GainNum = I
            setPbGain()
        Next
    End Sub
    '设置自动增益数值
    Private Sub GainVolMaxBt_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim I As Integer
        ' Finds which channel's cap button raised the click by comparing hash codes with the
        ' sender, and stores the index in GainNum. Exit For stops at the first match.
        For I = 0 To UBound(GainVolMaxBt)
            If GainVolMaxBt(I).GetHashCode = sender.GetHashCode Then
                GainNum = I
                ' The button text is the toggle state. The Text and BackColor calls on sender are
                ' late-bound because sender is typed Object. Switching on turns the button lime
                ' green, and switching off only restores the highlight colour.
                If sender.Text = FontOff Then
                    sender.Text = FontOn
                    sender.BackColor = Color.LimeGreen
                    ' When the cap is switched on, a gain above the cap is pulled down to it. For
                    ' example, text 10 with a cap of 6 becomes 6. TimerSendStart(8) runs only when
                    ' such a clamp happens, and setPbGain then redraws the channel even if nothing
                    ' was clamped.
                    If GainText(GainNum).Text > GainVolMaxNum(GainNum).Value Then
                        GainText(GainNum).Text = GainVolMaxNum(GainNum).Value
                        TimerSendStart(8)
                    End If
                    setPbGain()
                Else
                    sender.Text = FontOff
                    sender.BackColor = SystemColors.Highlight
                End If
                Exit For
            End If
        Next
    End Sub
    '设置自动增益允许调整的音量上限值
    Private Sub GainVolMaxNum_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim I As Integer
        ' Finds the channel whose cap value changed by the same hash-code match and stores it in
        ' GainNum.
        For I = 0 To UBound(GainVolMaxNum)
            If GainVolMaxNum(I).GetHashCode = sender.GetHashCode Then
                GainNum = I
                ' A new cap value affects the gain only while that channel's cap button reads
                ' FontOn. Otherwise the change is only recorded in the control.
                If GainVolMaxBt(GainNum).Text = FontOn Then
                    ' This clamps in the same way as the cap-button click. Lowering the cap below
                    ' the current gain text rewrites the text and starts a send, and the redraw
                    ' follows in either case.
                    If GainText(GainNum).Text > sender.Value Then
                        GainText(GainNum).Text = sender.Value
                        TimerSendStart(8)
                    End If
                    setPbGain()
                End If
                Exit For
            End If
        Next
    End Sub
    '绘制picturebox1的坐标及文字(+15 +12 +6 0 -6 ... -54 -60)
    Private Sub drawPictureBoxGain60to15dB()
        ' The scale spans +15 to -60 dB, with one jiange step per 6 dB. The +15 to +12 stretch
        ' takes half a step, which gives half a step plus twelve steps plus 10 pixels of margin.
        ' For example, jiange 20 gives a height of 10 + 240 + 10 = 260.
        GainPictureBox(0).Height = jiange / 2 + jiange * 12 + 10

        ' The bitmap takes the size of picture box 0 after its height is set above, so the tick
        ' positions below fit inside it.
        PictureBoxGainImage = New Bitmap(GainPictureBox(0).Width, GainPictureBox(0).Height)        'create new bitmap in memory
        ' The old Graphics is disposed before a new one replaces it. The new one stays in
        ' PictureBoxGainG after this method returns, and the next drawer disposes it.
        If PictureBoxGainG IsNot Nothing Then PictureBoxGainG.Dispose()
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)                                    'define G as graphics of bitmap
        ' A transparent fill lets each picture box's own background colour show around the white
        ' marks.
        PictureBoxGainG.Clear(Color.Transparent)                                                    'make transparent
        Dim Bsh As SolidBrush = New SolidBrush(Color.White)
        Dim aFont As New Font(New FontFamily(myFontName), 8, FontStyle.Regular, GraphicsUnit.Point)
        ' pa is the shared system white pen, so unlike Bsh and aFont it is not disposed at the
        ' end.
        Dim pa As Pen = Pens.White
        Dim JJ As Single = jiange

        ' Labels sit at y = jiange/2 + k*jiange. The -6 and +6 labels are shifted 6 pixels right,
        ' which lines up their shorter text with the three-character labels.
        PictureBoxGainG.DrawString("+15", aFont, Bsh, 0, 0)
        PictureBoxGainG.DrawString("+12", aFont, Bsh, 0, jiange / 2)
        PictureBoxGainG.DrawString("+6", aFont, Bsh, 6, jiange / 2 + JJ * 1)
        PictureBoxGainG.DrawString("0dB", aFont, Bsh, 0, jiange / 2 + JJ * 2)
        PictureBoxGainG.DrawString("-6", aFont, Bsh, 6, jiange / 2 + JJ * 3)
        PictureBoxGainG.DrawString("-12", aFont, Bsh, 0, jiange / 2 + JJ * 4)
        PictureBoxGainG.DrawString("-18", aFont, Bsh, 0, jiange / 2 + JJ * 5)
        PictureBoxGainG.DrawString("-24", aFont, Bsh, 0, jiange / 2 + JJ * 6)
        PictureBoxGainG.DrawString("-30", aFont, Bsh, 0, jiange / 2 + JJ * 7)
        PictureBoxGainG.DrawString("-36", aFont, Bsh, 0, jiange / 2 + JJ * 8)
        PictureBoxGainG.DrawString("-42", aFont, Bsh, 0, jiange / 2 + JJ * 9)
        PictureBoxGainG.DrawString("-48", aFont, Bsh, 0, jiange / 2 + JJ * 10)
        PictureBoxGainG.DrawString("-54", aFont, Bsh, 0, jiange / 2 + JJ * 11)
        PictureBoxGainG.DrawString("-60", aFont, Bsh, 0, jiange / 2 + JJ * 12)

        ' Ticks sit 5 pixels below each label's top, so T is the +12 tick and T + JJ*k is each
        ' later tick. With jiange 20 the -60 tick lands at 5 + 10 + 240 = 255, leaving 5 pixels
        ' below it.
        Dim T As Single
        T = 5 + jiange / 2
        PictureBoxGainG.DrawLine(pa, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(pa, 20, T, 30, T)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 1, 30, T + JJ * 1)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 2, 30, T + JJ * 2)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 3, 30, T + JJ * 3)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 4, 30, T + JJ * 4)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 5, 30, T + JJ * 5)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 6, 30, T + JJ * 6)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 7, 30, T + JJ * 7)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 8, 30, T + JJ * 8)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 9, 30, T + JJ * 9)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 10, 30, T + JJ * 10)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 11, 30, T + JJ * 11)
        PictureBoxGainG.DrawLine(pa, 20, T + JJ * 12, 30, T + JJ * 12)

        ' A 3-pixel vertical bar at x=33 joins the +15 tick to one pixel past the -60 tick. Left
        ' ticks run from x 20 to 30 and right ticks from 36 to 40.
        Using barPen As New Pen(Color.White, 3)
            PictureBoxGainG.DrawLine(barPen, 33, 5, 33, T + JJ * 12 + 1)
        End Using

        PictureBoxGainG.DrawLine(pa, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(pa, 36, T, 40, T)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 1, 40, T + JJ * 1)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 2, 40, T + JJ * 2)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 3, 40, T + JJ * 3)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 4, 40, T + JJ * 4)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 5, 40, T + JJ * 5)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 6, 40, T + JJ * 6)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 7, 40, T + JJ * 7)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 8, 40, T + JJ * 8)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 9, 40, T + JJ * 9)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 10, 40, T + JJ * 10)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 11, 40, T + JJ * 11)
        PictureBoxGainG.DrawLine(pa, 36, T + JJ * 12, 40, T + JJ * 12)
        ' The loop stops one short of the last index, so the final picture box keeps its own
        ' image. All the other channel boxes get this height and the same bitmap object as their
        ' background.
        For I As Integer = 0 To UBound(GainPictureBox) - 1
            GainPictureBox(I).Height = GainPictureBox(0).Height
            GainPictureBox(I).BackgroundImage = PictureBoxGainImage
        Next
        ' Only the brush and font created here are released. The bitmap stays alive because the
        ' picture boxes display it.
        Bsh.Dispose()
        aFont.Dispose()
    End Sub
    '绘制picturebox2的坐标及文字(0 -6 ... -54 -60)
    Private Sub drawPictureBoxGain60dB0()
        ' Draws the 0 to -60 dB scale for the "All" picture box, index 12, only. Ten steps of
        ' jiange plus 10 pixels gives 210 with jiange 20, and the -60 tick lands at 5 + 200 = 205.
        GainPictureBox(12).Height = jiange * 10 + 10
        PictureBoxGainImage = New Bitmap(GainPictureBox(12).Width, GainPictureBox(12).Height)        'create new bitmap in memory
        If PictureBoxGainG IsNot Nothing Then PictureBoxGainG.Dispose()
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)                                    'define G as graphics of bitmap
        PictureBoxGainG.Clear(Color.Transparent)                                                    'make transparent
        Dim Bsh As SolidBrush = New SolidBrush(Color.White)
        Dim aFont As New Font(New FontFamily(myFontName), 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim pa As Pen = Pens.White
        Dim JJ As Single = jiange
        ' Labels start at y=0 and step by one jiange per 6 dB, with no half step at the top. Each
        ' tick below sits 5 pixels lower than its label.
        PictureBoxGainG.DrawString("0dB", aFont, Bsh, 0, 0)
        PictureBoxGainG.DrawString("-6", aFont, Bsh, 6, JJ * 1)
        PictureBoxGainG.DrawString("-12", aFont, Bsh, 0, JJ * 2)
        PictureBoxGainG.DrawString("-18", aFont, Bsh, 0, JJ * 3)
        PictureBoxGainG.DrawString("-24", aFont, Bsh, 0, JJ * 4)
        PictureBoxGainG.DrawString("-30", aFont, Bsh, 0, JJ * 5)
        PictureBoxGainG.DrawString("-36", aFont, Bsh, 0, JJ * 6)
        PictureBoxGainG.DrawString("-42", aFont, Bsh, 0, JJ * 7)
        PictureBoxGainG.DrawString("-48", aFont, Bsh, 0, JJ * 8)
        PictureBoxGainG.DrawString("-54", aFont, Bsh, 0, JJ * 9)
        PictureBoxGainG.DrawString("-60", aFont, Bsh, 0, JJ * 10)

        PictureBoxGainG.DrawLine(pa, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 1, 30, 5 + JJ * 1)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 2, 30, 5 + JJ * 2)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 3, 30, 5 + JJ * 3)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 4, 30, 5 + JJ * 4)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 5, 30, 5 + JJ * 5)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 6, 30, 5 + JJ * 6)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 7, 30, 5 + JJ * 7)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 8, 30, 5 + JJ * 8)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 9, 30, 5 + JJ * 9)
        PictureBoxGainG.DrawLine(pa, 20, 5 + JJ * 10, 30, 5 + JJ * 10)
        ' The bar joins the 0 dB tick to one pixel past the -60 dB tick, at the same x positions
        ' as the +15 dB scale.
        Using barPen As New Pen(Color.White, 3)
            PictureBoxGainG.DrawLine(barPen, 33, 5, 33, 5 + JJ * 10 + 1)
        End Using
        PictureBoxGainG.DrawLine(pa, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 1, 40, 5 + JJ * 1)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 2, 40, 5 + JJ * 2)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 3, 40, 5 + JJ * 3)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 4, 40, 5 + JJ * 4)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 5, 40, 5 + JJ * 5)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 6, 40, 5 + JJ * 6)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 7, 40, 5 + JJ * 7)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 8, 40, 5 + JJ * 8)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 9, 40, 5 + JJ * 9)
        PictureBoxGainG.DrawLine(pa, 36, 5 + JJ * 10, 40, 5 + JJ * 10)
        GainPictureBox(12).Height = GainPictureBox(12).Height
        ' Only the "All" box receives this bitmap. Any later drawer that reassigns
        ' PictureBoxGainImage does not change the image this box already shows.
        GainPictureBox(12).BackgroundImage = PictureBoxGainImage
        Bsh.Dispose()
        aFont.Dispose()
    End Sub
#End Region

End Class
