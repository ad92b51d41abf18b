' Converts between frequency, Q, filter-type, gain and delay values and positions on a plot 792
' wide and 312 high. Frequencies map to horizontal pixels on a near-logarithmic scale and back. Q
' and filter settings map to vertical sizes or offsets by table lookup or fixed constants. Gain
' points are placed relative to the midline poY. The methods call nothing outside the class, share
' only the fields H and poY, and never change those fields, so they can be called in any order.
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Diagnostics
Public Class WinLib
    Dim W As Integer = 792
    Dim H As Integer = 312
    ''' <summary>
    ''' Vertical midline, 312 / 2 = 156. The Gaussian curve hangs from it, filter gain offsets are
    ''' added to it, and setHLpYLeft/Right scale distances from it.
    ''' </summary>
    Dim poY As Single = H / 2

    Public Sub zDebug(s As String)
        ' Debug.WriteLine is compiled only when the DEBUG symbol is defined, so release builds
        ' drop these messages.
        Debug.WriteLine(s)
    End Sub
    'First Order Low-Pass Filter
    Public Function firstLFilter(newValue As Single, ByVal a As Single, OldValue As Single) As Single
        ' Blends the new sample with the previous output by weight a; with a = 0.2, new 10 and old
        ' 0 the result is 2, so values nearer 0 smooth more.
        Return a * newValue + OldValue * (1 - a)
    End Function
    Public Function mathY2(x As Single, a As Single, b As Single, c As Single) As Single
        Return mathYGauss(x, a, b, c)
    End Function
    Private Function mathYGauss(x As Single, a As Single, b As Single, c As Single) As Single
        ' Bell curve of height a centred at b with width c: at x = b the exponent is 0 and temp =
        ' a; at x = b ± c it is about 0.607 * a.
        Dim temp As Single = a * Exp(-((x - b) ^ 2 / (2 * c ^ 2)))
        ' Result is measured from the midline, so with a = 40 the peak value is 156 - 40 = 116 and
        ' the tails tend to 156.
        Return poY - temp
    End Function


    Private Function mathY(x As Single, u As Single, a As Single) As Single
        ' Normal probability density with mean u and standard deviation a; unlike mathYGauss it
        ' does not use poY.
        Return (1 / (Sqrt(2 * PI) * a)) * Exp(-((x - u) ^ 2 / (2 * a ^ 2)))
    End Function

    ''' <summary>
    ''' Maps a frequency from 20 to 20000 to a horizontal pixel. Each decade spans 228 pixels, split
    ''' into segments of 69, 40, 28, 22, 18, 16, 13, 12 and 10 (sum 228), so x is close to 228 *
    ''' log10(f / 10). getDataFc is the inverse.
    ''' </summary>
    Public Function setDataFc(daFc As Single) As Single

        If daFc >= 20 And daFc <= 30 Then
            ' Example: 25 gives 69 + 40 * 5 / 10 = 89; 20 lands at 69 and 100 at 228.
            daFc = 69 + 40 * (daFc - 20) / 10
        ElseIf daFc > 30 And daFc <= 40 Then
            daFc = 109 + 28 * (daFc - 30) / 10
        ElseIf daFc > 40 And daFc <= 50 Then
            daFc = 137 + 22 * (daFc - 40) / 10
        ElseIf daFc > 50 And daFc <= 60 Then
            daFc = 159 + 18 * (daFc - 50) / 10
        ElseIf daFc > 60 And daFc <= 70 Then
            daFc = 177 + 16 * (daFc - 60) / 10
        ElseIf daFc > 70 And daFc <= 80 Then
            daFc = 193 + 13 * (daFc - 70) / 10
        ElseIf daFc > 80 And daFc <= 90 Then
            daFc = 206 + 12 * (daFc - 80) / 10
        ElseIf daFc > 90 And daFc <= 100 Then
            daFc = 218 + 10 * (daFc - 90) / 10

        ElseIf daFc > 100 And daFc <= 200 Then
            ' Second decade starts where the first ends (100 at 228); 150 gives 228 + 69 * 50 /
            ' 100 = 262.5.
            daFc = 228 + 69 * (daFc - 100) / 100
        ElseIf daFc > 200 And daFc <= 300 Then
            daFc = 297 + 40 * (daFc - 200) / 100
        ElseIf daFc > 300 And daFc <= 400 Then
            daFc = 337 + 28 * (daFc - 300) / 100
        ElseIf daFc > 400 And daFc <= 500 Then
            daFc = 365 + 22 * (daFc - 400) / 100
        ElseIf daFc > 500 And daFc <= 600 Then
            daFc = 387 + 18 * (daFc - 500) / 100
        ElseIf daFc > 600 And daFc <= 700 Then
            daFc = 405 + 16 * (daFc - 600) / 100
        ElseIf daFc > 700 And daFc <= 800 Then
            daFc = 421 + 13 * (daFc - 700) / 100
        ElseIf daFc > 800 And daFc <= 900 Then
            daFc = 434 + 12 * (daFc - 800) / 100
        ElseIf daFc > 900 And daFc <= 1000 Then
            daFc = 446 + 10 * (daFc - 900) / 100

        ElseIf daFc > 1000 And daFc <= 2000 Then
            ' 1500 gives 456 + 69 * 500 / 1000 = 490.5.
            daFc = 456 + 69 * (daFc - 1000) / 1000
        ElseIf daFc > 2000 And daFc <= 3000 Then
            daFc = 525 + 40 * (daFc - 2000) / 1000
        ElseIf daFc > 3000 And daFc <= 4000 Then
            daFc = 565 + 28 * (daFc - 3000) / 1000
        ElseIf daFc > 4000 And daFc <= 5000 Then
            daFc = 593 + 22 * (daFc - 4000) / 1000
        ElseIf daFc > 5000 And daFc <= 6000 Then
            daFc = 615 + 18 * (daFc - 5000) / 1000
        ElseIf daFc > 6000 And daFc <= 7000 Then
            daFc = 633 + 16 * (daFc - 6000) / 1000
        ElseIf daFc > 7000 And daFc <= 8000 Then
            daFc = 649 + 13 * (daFc - 7000) / 1000
        ElseIf daFc > 8000 And daFc <= 9000 Then
            daFc = 662 + 12 * (daFc - 8000) / 1000
        ElseIf daFc > 9000 And daFc <= 10000 Then
            daFc = 674 + 10 * (daFc - 9000) / 1000

        ElseIf daFc > 10000 And daFc <= 20000 Then
            ' Last segment covers only 10000 to 20000, ending at 684 + 69 = 753.
            daFc = 684 + 69 * (daFc - 10000) / 10000
        End If
        ' Inputs outside 20 to 20000 fall through every branch and come back unchanged; 10 returns
        ' 10.
        Return daFc
    End Function

    Public Function setDataQ(daQ As Single) As Single
        ' 200 descending entries, one per 0.1 step of Q from 0.1 to 20.0.
        Dim dataQ() As Single = {128, 108, 102, 96, 89, 77, 65, 50, 40, 36, 34, 30, 28, 27, 26, 25,
                24, 23, 22, 21, 20, 19, 18.5, 18, 17, 16.5, 16, 15, 14.5, 14, 13.5, 13, 12.5, 12, 11.5, 11, 10.5, 10,
                9.95, 9.9, 9.85, 9.8, 9.766, 9.733, 9.7, 9.666, 9.633, 9.6, 9.55, 9.5, 9.34, 9.17, 9, 8.875,
                8.75, 8.625, 8.5, 8.33, 8.17, 8, 7.87, 7.73, 7.6, 7.475, 7.35, 7.225, 7.1, 7,
                6.9, 6.8, 6.7, 6.62, 6.54, 6.46, 6.38, 6.3, 6.225, 6.15, 6.075, 6, 5.94,
                5.88, 5.82, 5.76, 5.7, 5.62, 5.54, 5.46, 5.38, 5.3, 5.24, 5.18, 5.12, 5.06,
                5, 4.97, 4.93, 4.9, 4.87, 4.83, 4.8, 4.75, 4.7, 4.65, 4.6, 4.55, 4.5, 4.45,
                4.4, 4.35, 4.3, 4.25, 4.2, 4.171, 4.143, 4.114, 4.086, 4.057, 4.028, 4, 3.971, 3.943, 3.914,
                3.886, 3.857, 3.8283, 3.8, 3.775, 3.75, 3.725, 3.7, 3.675, 3.65, 3.625, 3.6, 3.56,
                3.52, 3.48, 3.44, 3.4, 3.38, 3.36, 3.34, 3.32, 3.3, 3.28, 3.26, 3.24, 3.22, 3.2,
                3.18, 3.16, 3.14, 3.12, 3.1, 3.08, 3.06, 3.04, 3.02, 3, 2.97, 2.94, 2.91, 2.88,
                2.85, 2.83, 2.8, 2.77, 2.74, 2.71, 2.68, 2.65, 2.62, 2.6, 2.57, 2.54, 2.51, 2.48,
                2.45, 2.42, 2.4, 2.37, 2.34, 2.31, 2.28, 2.25, 2.23, 2.2, 2.17, 2.14, 2.11, 2.08, 2.05, 2.02,
                2, 2, 2, 2, 2, 2}

        ' Assigning the Single to Int16 rounds to the nearest whole number: 1.0 gives 10 - 1 = 9,
        ' entry 40. A daQ below about 0.05 or above about 20.04 gives an index outside 0 to 199,
        ' and the array access throws IndexOutOfRangeException.
        Dim index As Int16 = (daQ * 10) - 1
        Return dataQ(index)
    End Function
    Public Function setDataQ1(daQ As Single) As Single
        ' 101 descending Q breakpoints from 128 to 0, so UBound is 100.
        Dim doQ() As Single = {128, 121, 114, 108, 102, 96, 91, 85, 81, 76,
                                72, 68, 64, 60, 57, 54, 51, 48, 45, 43, 40, 38, 36, 34, 32, 30, 29, 27, 25,
                                24, 23, 21, 20, 19, 18, 17, 16, 15, 14, 13.5, 12.7, 12, 11.3, 10.7, 10.1, 9.5, 9, 8.5,
                                8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6, 3.4,
                                3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5,
                                1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.50, 0.4, 0.3, 0.2, 0.1, 0 _
                                }
        ' 101 output values, also descending, read from the opposite end of the breakpoint list.
        Dim daPy() As Single = {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 38, 36, 34, 32, 30, 29, 28, 27, 26,
                                25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14, 13, 12, 11, 10, 9.9, 9.8, 9.7, 9.6, 9.5, 9, 8.5, 8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6,
                                3.4, 3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5,
                                1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.53, 0.5, 0.47, 0.45, 0.42, 0.4 _
                                }
        ' Stays 0 when no bracket matches, such as daQ above 128 or below 0, which returns daPy(0)
        ' = 128.
        Dim iQ As Int16 = 0

        For i As Int16 = 0 To UBound(doQ, 1) - 1
            ' The first i whose pair brackets daQ wins, so a daQ equal to a breakpoint uses the
            ' lower of the two candidate indices.
            If doQ(i) >= daQ And doQ(i + 1) <= daQ Then
                ' Mirrors the position: daQ = 128 matches at i = 0 and gives iQ = 100 (0.4), while
                ' daQ = 0 matches only at i = 99 and gives iQ = 1 (120), so high Q yields small
                ' outputs.
                iQ = UBound(doQ, 1) - i
                Exit For
            End If
        Next
        Return daPy(iQ)
    End Function

    Public Function setDataQ0(daQ As Single) As Single
        ' 101 entries, but the loop below rewrites entries 30 to 100, so only entries 0 to 29 keep
        ' their listed values.
        Dim daPy() As Single = {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 35, 30, 25, 20,
                                16, 13, 11, 10, 9.5, 9.1, 8.8, 8.6, 8.5, 8.4, 8.41, 8.38, 8.36, 8.34,
                                18, 17, 16, 15, 14, 13.5, 12.7, 12, 11.3, 10.7, 10.1, 9.5, 9, 8.5, 8, 7.6, 7.1, 6.7, 6.3, 6, 5.7, 5.3, 5, 4.8, 4.5, 4.2, 4, 3.8, 3.6,
                                3.4, 3.2, 3, 2.8, 2.7, 2.5, 2.4, 2.2, 2.1, 2, 1.9, 1.8, 1.7, 1.6, 1.5,
                                1.4, 1.3, 1.26, 1.19, 1.12, 1.06, 1, 0.94, 0.89, 0.84, 0.79, 0.75, 0.71, 0.67, 0.63, 0.59, 0.56, 0.53, 0.5, 0.47, 0.45, 0.42, 0.4 _
                                }
        For i As Integer = 30 To 100
            ' Each rewritten entry is 0.1 below the previous one, starting from daPy(29) = 8.4:
            ' entry 30 becomes 8.3 and entry 100 becomes 1.3.
            daPy(i) = daPy(i - 1) - 0.1
        Next

        Dim iQ As Int16 = 0
        ' Scales Q so that 16 maps to index 100, rounded to the nearest Int16; daQ = 8 gives 50,
        ' about 6.3. A daQ above about 16.08 indexes past 100 and throws.
        iQ = (100 * daQ / 16)
        Return daPy(iQ)
    End Function

    Public Function setHLpYLeft(PtY As Single, daQ As Single) As Single
        ' Stretches the distance from the midline by 1 + daQ: PtY 100 with daQ 0.5 gives 156 - 56
        ' * 1.5 = 72.
        Return poY + (PtY - poY) * (1 + daQ)
    End Function
    Public Function setHLpYRight(PtY As Single, daQ As Single) As Single
        ' Shrinks the same distance by 1 - daQ: PtY 100 with daQ 0.5 gives 156 - 28 = 128; daQ = 1
        ' collapses the point onto the midline.
        Return poY + (PtY - poY) * (1 - daQ)
    End Function
    Public Function setPMainY(PmainY As Single, PmainTempY As Single, PtY As Single) As Single
        ' Moves PmainY by the same amount PtY moved away from PmainTempY; with PmainY 150,
        ' PmainTempY 120 and PtY 100 the result is 130.
        Return PmainY - (PmainTempY - PtY)
    End Function

    ''' <summary>
    ''' Inverse of setDataFc: uses the same segment widths, with 228 per decade, to turn pixels 69
    ''' to 753 back into 20 to 20000.
    ''' </summary>
    Public Function getDataFc(pX As Single) As Single
        ' A Decimal starts at 0, so a pX outside 69 to 753 matches no branch and returns 0.
        Dim dFc As Decimal
        If pX >= 69 And pX <= 109 Then
            dFc = 20 + 10 * (pX - 69) / 40
        ElseIf pX > 109 And pX <= 137 Then
            dFc = 30 + 10 * (pX - 69 - 40) / 28
        ElseIf pX > 137 And pX <= 159 Then
            dFc = 40 + 10 * (pX - 69 - 40 - 28) / 22
        ElseIf pX > 159 And pX <= 177 Then
            dFc = 50 + 10 * (pX - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 177 And pX <= 193 Then
            dFc = 60 + 10 * (pX - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 193 And pX <= 206 Then
            dFc = 70 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 206 And pX <= 218 Then
            dFc = 80 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 218 And pX <= 228 Then
            dFc = 90 + 10 * (pX - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10

        ElseIf pX > 228 And pX <= 297 Then
            dFc = 100 + 100 * (pX - 228) / 69
        ElseIf pX > 297 And pX <= 337 Then
            dFc = 200 + 100 * (pX - 228 - 69) / 40
        ElseIf pX > 337 And pX <= 365 Then
            dFc = 300 + 100 * (pX - 228 - 69 - 40) / 28
        ElseIf pX > 365 And pX <= 387 Then
            dFc = 400 + 100 * (pX - 228 - 69 - 40 - 28) / 22
        ElseIf pX > 387 And pX <= 405 Then
            dFc = 500 + 100 * (pX - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 405 And pX <= 421 Then
            dFc = 600 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 421 And pX <= 434 Then
            dFc = 700 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 434 And pX <= 446 Then
            dFc = 800 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 446 And pX <= 456 Then
            dFc = 900 + 100 * (pX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10


        ElseIf pX > 456 And pX <= 525 Then
            ' 228 + 228 is the start of the third decade at 456; 490.5 gives 1000 + 1000 * 34.5 /
            ' 69 = 1500, matching setDataFc.
            dFc = 1000 + 1000 * (pX - 228 - 228) / 69
        ElseIf pX > 525 And pX <= 565 Then

            dFc = 2000 + 1000 * (pX - 228 - 228 - 69) / 40
        ElseIf pX > 565 And pX <= 593 Then
            dFc = 3000 + 1000 * (pX - 228 - 228 - 69 - 40) / 28
        ElseIf pX > 593 And pX <= 615 Then
            dFc = 4000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28) / 22
        ElseIf pX > 615 And pX <= 633 Then
            dFc = 5000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf pX > 633 And pX <= 649 Then
            dFc = 6000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf pX > 649 And pX <= 662 Then
            dFc = 7000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf pX > 662 And pX <= 674 Then
            dFc = 8000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf pX > 674 And pX <= 684 Then
            dFc = 9000 + 1000 * (pX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10

        ElseIf pX > 684 And pX <= 753 Then
            ' Only this last segment is clamped at 753, which is 20000.
            dFc = 10000 + 10000 * (pX - 228 - 228 - 228) / 69
        End If
        ' Returns the Decimal result converted to Single.
        Return Convert.ToSingle(dFc)
    End Function

    ''' <summary>
    ''' Maps a filter name to a vertical position. H / 36 * 3 is 26, so Bypass gives 156, most types
    ''' give 182, and the Link/Riley types give 156 + 52 = 208.
    ''' </summary>
    Public Function setDataHLFGain(filter As String) As Single
        Dim tt As Single
        Select Case filter
            Case "Bypass"
                tt = poY
            Case "1stOrder 6dB"
                tt = poY + H / 36 * 3
            Case "Bessel 12dB"
                tt = poY + H / 36 * 3
            Case "Butterworth 12dB"
                tt = poY + H / 36 * 3
            Case "Link/Riley 12dB"
                tt = poY + H / 36 * 6
            Case "Bessel 18dB"
                tt = poY + H / 36 * 3
            Case "Butterworth 18dB"
                tt = poY + H / 36 * 3
            Case "Bessel 24dB"
                tt = poY + H / 36 * 3
            Case "Butterworth 24dB"
                tt = poY + H / 36 * 3
            Case "Link/Riley 24dB"
                tt = poY + H / 36 * 6
            Case "Bessel 36dB"
                tt = poY + H / 36 * 3
            Case "Butterworth 36dB"
                tt = poY + H / 36 * 3
            Case "Link/Riley 36dB"
                tt = poY + H / 36 * 6
            Case "Bessel 48dB"
                tt = poY + H / 36 * 3
            Case "Butterworth 48dB"
                tt = poY + H / 36 * 3
            Case "Link/Riley 48dB"
                tt = poY + H / 36 * 6
            ' Unknown names log a message and fall back to the midline, the same as Bypass.
            Case Else
                zDebug("setDataHLFGain: Error ")
                tt = poY
        End Select
        Return tt
    End Function
    ''' <summary>
    ''' Maps each filter name to a fixed constant; Bypass and unrecognised names both give 0.
    ''' </summary>
    Public Function setDataHLFQ(filter As String) As Single
        Dim tt As Single
        Select Case filter
            Case "Bypass"
                tt = 0
            Case "1stOrder 6dB"
                tt = 0.0125
            Case "Bessel 12dB"
                tt = 0.0175
            Case "Butterworth 12dB"
                tt = 0.021

            Case "Link/Riley 12dB"
                tt = 0.012
            Case "Bessel 18dB"
                tt = 0.0202
            Case "Butterworth 18dB"
                tt = 0.027
            Case "Bessel 24dB"
                tt = 0.0225
            Case "Butterworth 24dB"
                tt = 0.036
            Case "Link/Riley 24dB"
                tt = 0.023
            Case "Bessel 36dB"
                tt = 0.0228
            Case "Butterworth 36dB"
                tt = 0.055
            Case "Link/Riley 36dB"
                tt = 0.035
            Case "Bessel 48dB"
                tt = 0.023
            Case "Butterworth 48dB"
                tt = 0.065
            Case "Link/Riley 48dB"
                tt = 0.045
            Case Else
                zDebug("setDataHLFGain: Error ")
                tt = 0
        End Select
        Return tt
    End Function

    Public Function getGainPy(lY As Integer, pY As Integer, sY As Integer) As Single
        ' Shifts lY by the difference pY - sY; lY 50, pY 30, sY 20 gives 60.
        Return lY + (pY - sY)
    End Function

    Public Function getGainPy0(Y As Integer) As Single
        ' Top reference: Y + 5 - 12, which is Y - 7.
        Return Y + 5 - 12
    End Function
    Public Function getGainPy1(Y As Integer, H As Integer) As Single
        ' Bottom reference: Y + H - 16, where parameter H shadows the class field H.
        Return Y + H - 5 - 12 + 1
    End Function
    Public Function getGainPy2(Y As Integer, CH As Integer, x As Int16, str As Single, h As Int16) As Single
        ' Interpolates linearly from the top reference at x = str to the bottom one at x = str +
        ' h; Y 10, CH 100, str 0, h 20 and x 10 give (94 - 3) * 0.5 + 3 = 48.5.
        Return (getGainPy1(Y, CH) - (Y + 5 - 12.0)) * (x - str) / h + Y + 5 - 12.0
    End Function
    Public Function getStr0(h As Int16, pY As Single, LY As Integer, CH As Integer, x As Int16) As String
        ' Solves getGainPy2 for str, giving x - h * (pY - top) / (bottom - top), where the
        ' denominator is CH - 9. With the inputs above and pY 48.5 it returns "0.0". Unlike its
        ' siblings it returns a formatted string.
        Return FormatNumber(-((h * (pY - (LY + 5 - 12.0)) / ((LY + CH - 5 - 12.0 + 1) - (LY + 5 - 12.0))) - x), 1)
    End Function

    Public Function getMsToMeter(ms As Single) As Single
        ' Multiplies by 0.341 metres per millisecond and rounds to 3 decimals through
        ' FormatNumber's string, which is converted back to Single; 10 ms gives 3.41.
        Return FormatNumber(ms * 0.3410, 3)
    End Function
    Public Function getMeterToMs(meter As Single) As Single
        ' Inverse of getMsToMeter, also rounded to 3 decimals; 3.41 gives 10.
        Return FormatNumber(meter / 0.3410, 3)
    End Function

    Public Function getMsToFootage(ms As Single) As Single
        ' Metres times 3.2808399 feet per metre; 10 ms gives 3.41 * 3.2808399 = 11.188 after
        ' rounding.
        Return FormatNumber(ms * 0.341 * 3.2808399, 3)
    End Function
    Public Function getFootageToMs(footage As Single) As Single
        ' Inverse of getMsToFootage: divides by both factors, then rounds to 3 decimals.
        Return FormatNumber(footage / 0.341 / 3.2808399, 3)
    End Function

End Class
