' Loads a parametric EQ channel's stored settings into the form's band controls and response
' curve. PeqReset returns every band, the high-pass and low-pass controls and the control points
' to defaults. selectPeq calls it first, then sets row visibility and frequency limits for the
' chosen channel, and pushes each stored band, the HP and LP filters, the limiter values and the
' bypass state into the controls through the init helpers. The helpers share PeqEqN as the current
' point and keep Peqsw at 0 while controls are rewritten. Bands use indices 0 to UBound(PeqEqP),
' and HP and LP use the next two.
Partial Public Class Form1

#Region "Variables Declaration"
    Dim Peqz As Int16 '区间数量
    Dim Peqn As Integer 'Peq总点数
    Dim PeqPmain() As System.Drawing.PointF 'Peq主控点
    Dim PeqPmainTemp() As System.Drawing.PointF 'Peq主控点Temp
    Dim PeqEqP() As System.Drawing.PointF 'Peq曲线点

    Dim PeqEqN As Int16 'Peq调节点
    Dim Peqsw As Int16 'Peq开关
    ''' <summary>
    ''' Bypass state of the shown channel, copied from OutPeqBypass by initBypassData.
    ''' </summary>
    Dim Peqbypass As Int16

    ''' <summary>
    ''' Per-band row controls, indexed 0 to UBound(PeqEqP), the same index used as PeqEqN.
    ''' </summary>
    Dim PeqEqLabel() As Label
    Dim PeqEqCheckBox() As CheckBox
    Dim PeqEqDataFc() As NumericUpDown
    Dim PeqEqDataQ() As NumericUpDown
    Dim PeqEqDataGain() As NumericUpDown
    Dim PeqEqType() As ComboBox
    Dim PeqEqPingZhiCheck() As CheckBox

    Dim PeqEqDataHPFc As NumericUpDown
    Dim PeqEqDataLPFc As NumericUpDown
    Dim PeqEqDataHPFilter As ComboBox
    Dim PeqEqDataLPFilter As ComboBox

    ''' <summary>
    ''' Stored settings per channel and band, indexed (channel, band); selectPeq reads row index
    ''' into the controls.
    ''' </summary>
    Dim OutPeqDataFc(,) As Single
    Dim OutPeqDataQ(,) As Single
    Dim OutPeqDataGain(,) As Single
    Dim OutPeqEqType(,) As Int16
    Dim OutPeqCheckBox(,) As Boolean
    Dim OutPeqDataPingZhi(,) As Boolean
    ''' <summary>
    ''' Stored high-pass and low-pass settings and bypass state, one element per channel.
    ''' </summary>
    Dim OutPeqDataHPFc() As Single
    Dim OutPeqDataLPFc() As Single
    Dim OutPeqDataHPFilterNum() As Int16
    Dim OutPeqDataLPFilterNum() As Int16
    Dim OutPeqBypass() As Int16

    ''' <summary>
    ''' Set by selectPeq each time a channel is loaded.
    ''' </summary>
    Dim selectPeqChInitFlag As Boolean

    Dim LimiterThresholdValue() As Decimal
    Dim LimiterAttackTimeValue() As Decimal
    Dim LimiterReleaseValue() As Decimal

    ''' <summary>
    ''' Vertical pixel of the 0 dB centre line, half the usable picture box height.
    ''' </summary>
    Dim poY As Single

#End Region


#Region "Peq"

    Sub PeqReset()


        ' Held at 0 while controls and points are rewritten, and set to 1 before the curve is
        ' drawn.
        Peqsw = 0
        ' The centre line and the dB scale follow the picture box as shown: AutoScaleMode.Font may
        ' have scaled it from its designer size (H = 312) after the start.
        H = TabPagePeqPictureBox.ClientSize.Height - 1
        poY = H / 2

        Dim xi As Single = 0
        ' Control point i lands at X = (i+1)/Peqz: with Peqz = 4, points 0 to 3 get 0.25, 0.5,
        ' 0.75, 1. PeqPmain and PeqPmainTemp must hold at least Peqn+1 points.
        For i = 0 To Peqn
            xi = xi + 1 / Peqz
            PeqPmain(i).X = xi
            PeqPmain(i).Y = poY
            PeqPmainTemp(i) = PeqPmain(i)
        Next

        For i = 0 To UBound(PeqEqP)

            PeqEqDataFc(i).Minimum = 10
            PeqEqDataFc(i).Maximum = 30000
            ' Splits the span between setDataFc(10) and setDataFc(30000) into UBound(PeqEqP)+2
            ' equal steps and puts band i at step i+1, so no band sits on either limit. With
            ' UBound 15 there are 17 steps: band 0 at 1/17, band 15 at 16/17.
            PeqEqDataFc(i).Value = getDataFc(setDataFc(PeqEqDataFc(i).Minimum) + ((setDataFc(PeqEqDataFc(i).Maximum) - setDataFc(PeqEqDataFc(i).Minimum)) / (UBound(PeqEqP) + 2) * (i + 1)))

            PeqEqPingZhiCheck(i).Checked = False

            PeqEqDataGain(i).Value = 0

            PeqEqType(i).SelectedIndex = 0
            ' Q limits depend on the filter type, so they are set after the type.
            setPeqEqDataQMaxMin(i, PeqEqType(i).SelectedIndex)
        Next

        PeqEqDataHPFc.Minimum = 10
        PeqEqDataHPFc.Maximum = 30000
        PeqEqDataLPFc.Minimum = 10
        PeqEqDataLPFc.Maximum = 30000
        PeqEqDataHPFc.Value = 20
        PeqEqDataHPFilter.Text = PeqEqDataHPFilter.Items(0)
        PeqEqDataLPFc.Value = 20000
        PeqEqDataLPFilter.Text = PeqEqDataLPFilter.Items(0)

        PeqInitEqPxy()

        Peqsw = 1

        PeqEqN = 0

        ' Draws band 0 with its default values once all points are rebuilt.
        Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)

    End Sub

    Private Sub selectPeq(index As Int16)

        zDebug("index=" & index)

        selectPeqChInitFlag = True

        ' The reset restores the 10 to 30000 Fc limits, so stored values in that range can be
        ' written before the channel limits are applied below.
        PeqReset()
        ' Channels 0 to 2 show neither the limiter nor the HP/LP group; later channels always show
        ' the limiter, and the HP/LP group only when TestMode is 1.
        If (index < 3) Then
            GroupBoxHLP.Visible = False
            GroupLimiter.Visible = False
        Else
            If (TestMode = 1) Then
                GroupBoxHLP.Visible = True
            Else
                GroupBoxHLP.Visible = False
            End If
            GroupLimiter.Visible = True
        End If
        Label14.Visible = True
        PeqEqCheckBox(15).Visible = True
        PeqEqDataFc(15).Visible = True
        PeqEqDataQ(15).Visible = True
        PeqEqDataGain(15).Visible = True
        PeqEqType(15).Visible = True
        PeqEqPingZhiCheck(15).Visible = True

        ' Channels 3 and 4 in TestMode 0 show only bands 0 to 7, which also hides row 15 again,
        ' plus one filter selector: LP for channel 3, HP for channel 4. In other modes
        ' testZhuangYong = 1 shows both selectors.
        If (index = 3 Or index = 4) Then
            If (TestMode = 0) Then
                For i = 8 To 15
                    PeqEqLabel(i).Visible = False
                    PeqEqCheckBox(i).Visible = False
                    PeqEqDataFc(i).Visible = False
                    PeqEqDataQ(i).Visible = False
                    PeqEqDataGain(i).Visible = False
                    PeqEqType(i).Visible = False
                    PeqEqPingZhiCheck(i).Visible = False
                Next
                If (index = 3) Then
                    PeqEqDataHPFilter.Visible = False
                    PeqEqDataLPFilter.Visible = True
                End If
                If (index = 4) Then
                    PeqEqDataHPFilter.Visible = True
                    PeqEqDataLPFilter.Visible = False
                End If
            Else
                For i = 8 To 15
                    PeqEqLabel(i).Visible = True
                    PeqEqCheckBox(i).Visible = True
                    PeqEqDataFc(i).Visible = True
                    PeqEqDataQ(i).Visible = True
                    PeqEqDataGain(i).Visible = True
                    PeqEqType(i).Visible = True
                    PeqEqPingZhiCheck(i).Visible = True
                Next
                If (index = 3) Then
                    If (testZhuangYong = 1) Then
                        PeqEqDataHPFilter.Visible = True
                    Else
                        PeqEqDataHPFilter.Visible = False
                    End If

                    PeqEqDataLPFilter.Visible = True
                End If
                If (index = 4) Then
                    PeqEqDataHPFilter.Visible = True
                    If (testZhuangYong = 1) Then
                        PeqEqDataLPFilter.Visible = True
                    Else
                        PeqEqDataLPFilter.Visible = False
                    End If
                End If
            End If
        Else
            For i = 8 To 15
                PeqEqLabel(i).Visible = True
                PeqEqCheckBox(i).Visible = True
                PeqEqDataFc(i).Visible = True
                PeqEqDataQ(i).Visible = True
                PeqEqDataGain(i).Visible = True
                PeqEqType(i).Visible = True
                PeqEqPingZhiCheck(i).Visible = True
            Next
        End If

        For j = 0 To UBound(PeqEqP)

            initEqData(j, OutPeqCheckBox(index, j), OutPeqDataFc(index, j), OutPeqDataQ(index, j), OutPeqDataGain(index, j), OutPeqEqType(index, j), OutPeqDataPingZhi(index, j))

            If (TestMode = 0 Or TestMode = 1) Then
                If (index < 3) Then
                    ' Limits are set after the stored value is loaded. A NumericUpDown moves its
                    ' value into a narrower range, so channel 3 raises a stored Fc under 2500 to
                    ' 2500, and channel 4 lowers one over 2500 to 2500.
                    PeqEqDataFc(j).Minimum = 10
                    PeqEqDataFc(j).Maximum = 30000
                Else
                    If (index = 3) Then
                        PeqEqDataFc(j).Minimum = 2500
                        PeqEqDataFc(j).Maximum = 30000
                    ElseIf (index = 4) Then
                        PeqEqDataFc(j).Minimum = 10
                        PeqEqDataFc(j).Maximum = 2500
                    End If
                End If
            Else
                PeqEqDataFc(j).Minimum = 10
                PeqEqDataFc(j).Maximum = 30000
            End If

        Next


        ' HP and LP take the two point indices just past the last band.
        initHFData(UBound(PeqEqP) + 1, OutPeqDataHPFc(index), OutPeqDataHPFilterNum(index))
        initLFData(UBound(PeqEqP) + 2, OutPeqDataLPFc(index), OutPeqDataLPFilterNum(index))


        initLimiterValue(index)

        If (TestMode = 0 Or TestMode = 1) Then
            Select Case index
                Case 0
                    PeqEqDataHPFc.Minimum = 10
                    PeqEqDataHPFc.Maximum = 30000
                    PeqEqDataLPFc.Minimum = 10
                    PeqEqDataLPFc.Maximum = 30000
                Case 1
                    PeqEqDataHPFc.Minimum = 10
                    PeqEqDataHPFc.Maximum = 30000
                    PeqEqDataLPFc.Minimum = 10
                    PeqEqDataLPFc.Maximum = 30000
                Case 2
                    PeqEqDataHPFc.Minimum = 10
                    PeqEqDataHPFc.Maximum = 30000
                    PeqEqDataLPFc.Minimum = 10
                    PeqEqDataLPFc.Maximum = 30000
                Case 3
                    PeqEqDataHPFc.Minimum = 2500
                    PeqEqDataHPFc.Maximum = 30000
                    PeqEqDataLPFc.Minimum = 2500
                    PeqEqDataLPFc.Maximum = 30000
                Case 4
                    PeqEqDataHPFc.Minimum = 10
                    PeqEqDataHPFc.Maximum = 2500
                    PeqEqDataLPFc.Minimum = 10
                    PeqEqDataLPFc.Maximum = 2500
            End Select
        End If

        ' By now initLFData has left PeqEqN at UBound(PeqEqP)+2, so the redraw takes the
        ' zero-valued branch.
        initBypassData(OutPeqBypass(index))


        ' Started only after every control holds the new channel's values.
        TimerSendStart(0)

    End Sub

    Private Sub initBypassData(bypassV As Int16)
        Peqbypass = bypassV

        ' Band indices redraw with their own row values; the HP and LP indices have no row and
        ' pass zeros.
        If (PeqEqN < UBound(PeqEqP) + 1) Then
            Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)
        Else
            Peqdraw(PeqEqN, 0, 0, 0, 0, True)
        End If
    End Sub

    Private Sub initEqData(eqNum As Int16, daCheck As Boolean, daFc As Single, daQ As Single, daGain As Single, daType As Int16, daPingZhi As Boolean)
        PeqEqN = eqNum

        Peqsw = 0
        ' Type goes first so that setPeqEqDataQMaxMin sets the Q limits before the stored Q is
        ' written. A NumericUpDown rejects an out-of-range value with ArgumentOutOfRangeException.
        PeqEqType(PeqEqN).SelectedIndex = daType
        setPeqEqDataQMaxMin(PeqEqN, daType)
        PeqEqCheckBox(PeqEqN).Checked = daCheck

        PeqEqDataFc(PeqEqN).Value = daFc
        PeqEqDataQ(PeqEqN).Value = daQ
        PeqEqPingZhiCheck(PeqEqN).Checked = daPingZhi

        PeqEqDataGain(PeqEqN).Value = daGain

        ' When PingZhi is checked, the temporary point gets 0 dB gain while the gain control keeps
        ' the stored value.
        If (PeqEqPingZhiCheck(PeqEqN).Checked = True) Then
            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
        Else
            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
        End If

        Peqsw = 1
        Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, False)

    End Sub

    Private Sub initHFData(eqNum As Int16, daHFc As Single, daHFilter As Int16)
        PeqEqN = eqNum

        ' The temporary point for this slot is cleared to zeros; its settings come from the HP
        ' spinner and selector set next.
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)

        PeqEqDataHPFc.Value = daHFc
        PeqEqDataHPFilter.SelectedIndex = daHFilter

        Peqdraw(PeqEqN, 0, 0, 0, 0, False)

    End Sub

    Private Sub initLFData(eqNum As Int16, daLFc As Single, daLFilter As Int16)
        PeqEqN = eqNum

        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)

        PeqEqDataLPFc.Value = daLFc
        PeqEqDataLPFilter.SelectedIndex = daLFilter

        Peqdraw(PeqEqN, 0, 0, 0, 0, False)

    End Sub

    Private Sub initLimiterValue(PeqCh As Int16)
        ' Each spinner must already allow the stored value, or the assignment throws
        ' ArgumentOutOfRangeException.
        NumericUpDown50.Value = LimiterThresholdValue(PeqCh)
        NumericUpDown51.Value = LimiterAttackTimeValue(PeqCh)
        NumericUpDown52.Value = LimiterReleaseValue(PeqCh)
    End Sub

#End Region

End Class
