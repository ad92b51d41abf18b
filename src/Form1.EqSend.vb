' Adds test-mode switching, reset, unit conversion, curve-coordinate math and debounced parameter
' sending to the main form. Edits to the equalizer, limiter or gain panels call TimerSendStart
' with an action code; it records the action and the channel and band, copies panel values into
' the per-channel Out* arrays, and starts TimerSend. TimerSend_Tick counts down and then sends
' device commands for the recorded action through SendData. Those commands are a hex address
' followed by a count and values. The sendIndex, sendCount, sendChN, sendEqN and
' selectPeqChInitFlag state is shared between these two methods. Channels 0–3 and 4..PeqChNMax are
' separate groups, and an edit is copied to every other channel in the group when both channels'
' LinkBt buttons are LimeGreen.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '测试模式

    Dim setResetMsgBoxTitle$
    Dim setResetMsgBoxMsg$

    Dim H As Integer

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (
        ByVal hWnd As IntPtr,
        ByVal lpOperation As String,
        ByVal lpFile As String,
        ByVal lpParameters As String,
        ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr



    ''' <summary>
    ''' Upper channel index of the second channel group (4..PeqChNMax), used as the loop bound in
    ''' the send routines.
    ''' </summary>
    Dim PeqChNMax As Short
    ''' <summary>
    ''' Channel currently shown in the equalizer panel; the Out* arrays are indexed by it.
    ''' </summary>
    Dim PeqChN As Short


    Dim GainText() As TextBox

    ''' <summary>
    ''' Index into GainText of the box whose value SendDataForGainText sends.
    ''' </summary>
    Dim GainNum As Short


    ''' <summary>
    ''' Pending action code for TimerSend_Tick: 0 refreshes the curve, 1 sends one band, 2 resets, 3
    ''' bypasses, 4–6 send the limiter, 8 sends a gain value.
    ''' </summary>
    Dim sendIndex As Short
    ''' <summary>
    ''' Ticks left before the pending action is sent; TimerSendStart sets it to 2.
    ''' </summary>
    Dim sendCount As Short
    ''' <summary>
    ''' Channel and band captured when a band edit (action 1) was queued, so the send uses the
    ''' edited band even if the panel moved on.
    ''' </summary>
    Dim sendChN As Short
    Dim sendEqN As Short

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtTestModeSnOK As Button
    Friend WithEvents TextBoxTestModeSn As TextBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents sysHighResetBt As Button
    Friend WithEvents DeviceMcuIdSn As Label

    ''' <summary>
    ''' Toggles TestMode between 1 and 0 and shows or hides the test-only controls to match. Both
    ''' branches end by setting PeqChN to 2.
    ''' </summary>
    Sub setTestMode()
        If TestMode = 1 Then
            TestMode = 0
            BtTestMode.BackColor = Color.Gray

            ' This loop declares its own local sendIndex, so the pending-send field of the same
            ' name is left untouched. Only channel rows 3 and 4, bands 8–15, are switched.
            For sendIndex As Integer = 8 To 15
                OutPeqCheckBox(3, sendIndex) = False
                OutPeqCheckBox(4, sendIndex) = False
            Next

            ' When leaving test mode, these are hidden whatever source is selected. When entering,
            ' they are shown only when SourceSelect is at index 0.
            AnalogAutoMuteValue.Visible = False
            Label692.Visible = False
            Label693.Visible = False
            NowAnalogValue.Visible = False

            saveToMcu3.Visible = False
            saveToMcu4.Visible = False

            sysHighResetBt.Visible = False
            DeviceMcuIdSn.Visible = False
            GroupBoxHLP.Visible = False

        Else
            TestMode = 1
            BtTestMode.BackColor = Color.LimeGreen

            For sendIndex As Integer = 8 To 15
                OutPeqCheckBox(3, sendIndex) = True
                OutPeqCheckBox(4, sendIndex) = True
            Next

            If SourceSelect.SelectedIndex = 0 Then
                AnalogAutoMuteValue.Visible = True
                Label692.Visible = True
                Label693.Visible = True
                NowAnalogValue.Visible = True
            End If

            If testZhuangYong = 1 Then
                saveToMcu3.Visible = True
                saveToMcu4.Visible = True
            Else
                saveToMcu3.Visible = False
                saveToMcu4.Visible = False
            End If

            sysHighResetBt.Visible = True
            DeviceMcuIdSn.Visible = True
            GroupBoxHLP.Visible = True

        End If

        PeqChN = 2

    End Sub

    Private Sub BtTestMode_Click(sender As Object, e As EventArgs) Handles BtTestMode.Click
        ' The entry is accepted if it matches the serial saved under "testModeSn" or the admin
        ' password. Both comparisons are always evaluated, because Or does not short-circuit.
        Dim readSn As String = ReadSaveFile("testModeSn")
        If TextBoxTestModeSn.Text = readSn Or TextBoxTestModeSn.Text = Lock.AdminPasssWord Then
            setTestMode()

            ' Tells the device the new mode, so the value sent is the one after the toggle, e.g.
            ' "0610 0 1 1" when entering test mode.
            SendData("0610 0 1 " + TestMode.ToString)
            If showTongBuSw = 0 Then
                showTongBuSw = 1
            End If
        Else
            ' On a wrong or empty entry, shows the password panel and makes Enter trigger
            ' BtTestModeSnOK.
            PanelTestModeSn.Visible = True
            AcceptButton = BtTestModeSnOK
            TextBoxTestModeSn.Focus()

        End If


    End Sub


    Private Sub BtTestModeSnOK_Click(sender As Object, e As EventArgs) Handles BtTestModeSnOK.Click
        Dim readSn As String = ReadSaveFile("testModeSn")
        ' Same check as BtTestMode_Click. On success the panel is hidden and the Enter binding is
        ' removed.
        If TextBoxTestModeSn.Text = readSn Or TextBoxTestModeSn.Text = Lock.AdminPasssWord Then
            PanelTestModeSn.Visible = False
            setTestMode()

            SendData("0610 0 1 " + TestMode.ToString)
            If showTongBuSw = 0 Then
                showTongBuSw = 1
            End If
            AcceptButton = Nothing
        Else
            MsgBox("PassWords Error!", MsgBoxStyle.Exclamation, "Error")
        End If

    End Sub

    Private Sub BtTestModeSnCancle_Click(sender As Object, e As EventArgs) Handles BtTestModeSnCancle.Click
        PanelTestModeSn.Visible = False
        ' Clearing the text means the next BtTestMode click prompts for the password again.
        TextBoxTestModeSn.Text = ""
        AcceptButton = Nothing
    End Sub


    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        ' The value sent is inverted: checked sends 0 and unchecked sends 1. CheckBox15 does the
        ' same with 0612.
        If CheckBox14.Checked = True Then
            SendData("0611 0 1 0")

        Else
            SendData("0611 0 1 1")
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            SendData("0612 0 1 0")

        Else
            SendData("0612 0 1 1")
        End If
    End Sub

    Private Sub sysHighResetBt_Click(sender As Object, e As EventArgs) Handles sysHighResetBt.Click
        setHReset()
    End Sub

    Private Sub setHReset()
        Dim res As Object

        ' No is the default.
        res = MsgBox(setResetMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setResetMsgBoxTitle)
        If res = vbYes Then
            '删除旧的默认标记
            For i As Integer = 0 To UBound(LinkBt, 1)

                ' Setting every LinkBt away from LimeGreen unlinks all channels, because the send
                ' routines treat only LimeGreen as linked.
                LinkBt(i).BackColor = System.Drawing.SystemColors.Highlight

            Next

            If BtSet(0).Checked Then
                SendData("0002 01 01 2")
            ElseIf BtSet(1).Checked Then
                SendData("0002 01 01 2")
            ElseIf BtSet(2).Checked Then
                SendData("0002 01 01 2")
            End If

            If showTongBuSw = 0 Then showTongBuSw = 1

            ' The extra command is sent only when a socket exists, and it restarts the interval
            ' counter that TimerForWiFiInterval holds.
            If mySocket IsNot Nothing Then
                SendData("0000 01 01 1")
                TimerForWiFiInterval = 0
                showTongBuSw = 1
            End If
        Else

        End If
    End Sub


    Private Sub CheckBox46_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox46.CheckedChanged
        Dim f As Form
        ' Nothing is sent while a form named "TongBu" is open. sender.Checked is late-bound and
        ' works only because sender is the CheckBox.
        f = My.Application.OpenForms("TongBu")
        If f Is Nothing Then
            If sender.Checked = True Then
                SendData("0621 0 1 1")
            Else
                SendData("0621 0 1 0")
            End If
        Else


        End If
    End Sub

    ''' <summary>
    ''' Top y of the gain scale, Y − 7. For example, Y = 100 gives 93.
    ''' </summary>
    Public Function getGainPy0(Y As Integer) As Single
        Dim py As Single

        py = Y + 5 - 12.0

        getGainPy0 = py

    End Function

    ''' <summary>
    ''' Bottom y of the gain scale, Y + H − 16. For example, Y = 100 and H = 200 give 284.
    ''' </summary>
    Public Function getGainPy1(Y As Integer, H As Integer) As Single
        Dim py As Single

        py = Y + H - 5 - 12.0 + 1

        getGainPy1 = py

    End Function

    ''' <summary>
    ''' Interpolates linearly from the top y (at x = str) toward the bottom y over a range h. For
    ''' example, Y = 100, CH = 200, x = 0, str = −12, h = 24 gives 93 + 191 × 0.5 = 188.5.
    ''' </summary>
    Public Function getGainPy2(Y As Integer, CH As Integer, x As Short, str As Single, h As Short) As Single
        Dim py As Single

        py = (getGainPy1(Y, CH) - (Y + 5 - 12.0)) * (x - str) / h + Y + 5 - 12.0

        getGainPy2 = py

    End Function

    ''' <summary>
    ''' Maps a y position back to a value: the top y (LY − 7) gives x and the bottom y gives x − h,
    ''' formatted to one decimal. For example, LY = 100, CH = 200, h = 24, x = 12, pY = 188.5 gives
    ''' "0.0".
    ''' </summary>
    Public Function getStr0(h As Short, pY As Single, LY As Integer, CH As Integer, x As Short) As String
        Dim str As String

        str = FormatNumber(-(h * (pY - (LY + 5 - 12.0)) / (LY + CH - 5 - 12.0 + 1 - (LY + 5 - 12.0)) - x), 1)

        getStr0 = str

    End Function


    ''' <summary>
    ''' Multiplies by 0.341 and rounds to three decimals through FormatNumber's string. For example,
    ''' 10 ms gives 3.41.
    ''' </summary>
    Public Function getMsToMeter(ms As Single) As Single
        Dim Meter As Single

        Meter = FormatNumber(ms * 0.341, 3)

        getMsToMeter = Meter

    End Function

    ''' <summary>
    ''' Inverse of getMsToMeter, rounded to three decimals; 3.41 gives 10.
    ''' </summary>
    Public Function getMeterToMs(meter As Single) As Single
        Dim ms As Single

        ms = FormatNumber(meter / 0.341, 3)

        getMeterToMs = ms

    End Function

    ''' <summary>
    ''' Applies the factor 0.341 and then 3.2808399. For example, 10 ms gives 11.18766…, which
    ''' rounds to 11.188.
    ''' </summary>
    Public Function getMsToFootage(ms As Single) As Single
        Dim Footage As Single

        Footage = FormatNumber(ms * 0.341 * 3.2808399, 3)

        getMsToFootage = Footage

    End Function

    ''' <summary>
    ''' Inverse of getMsToFootage; 11.188 gives about 10.
    ''' </summary>
    Public Function getFootageToMs(Footage As Single) As Single
        Dim ms As Single

        ms = FormatNumber(Footage / 0.341 / 3.2808399, 3)

        getFootageToMs = ms

    End Function

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()

    End Sub

    Private Sub ReadmeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadmeToolStripMenuItem.Click
        ' Opens Readme.pdf from the executable's startup folder with the shell's "Open" verb and
        ' show command 1. The debug lines log the three folder paths for comparison.
        Call ShellExecute(New IntPtr(1), "Open", Application.StartupPath & "\Readme.pdf", "", "", 1)
        zDebug("打开Readme.pdf路径:" & Application.StartupPath)
        zDebug("打开Readme.pdf路径:" & Application.ExecutablePath)

        zDebug("打开Readme.pdf路径:" & System.Environment.CurrentDirectory)
    End Sub

    ''' <summary>
    ''' Queues action n for TimerSend. Nothing happens unless FormOn is 1.
    ''' </summary>
    Private Sub TimerSendStart(n As Short)
        If FormOn = 1 Then
            ' A band send still waiting is flushed at once when the new request is for another
            ' action, band or channel. The flushing tick also stops the timer, which is restarted
            ' below.
            If TimerSend.Enabled AndAlso sendIndex = 1 AndAlso Not selectPeqChInitFlag AndAlso (n <> 1 OrElse sendEqN <> PeqEqN OrElse sendChN <> PeqChN) Then
                sendCount = 0
                TimerSend_Tick(TimerSend, EventArgs.Empty)
            End If
            sendIndex = n
            If sendIndex = 1 Then
                ' While the channel-select initialisation flag is set, the band values are not
                ' copied and the timer is not restarted. sendIndex stays at 1.
                If selectPeqChInitFlag Then Return
                sendChN = PeqChN
                sendEqN = PeqEqN
                ' Indices up to UBound(PeqEqP) are PEQ bands. UBound + 1 is the high-pass, and any
                ' higher index is the low-pass. For example, if UBound is 30, then 31 is the HP
                ' and 32 is the LP.
                If PeqEqN < UBound(PeqEqP) + 1 Then
                    OutPeqCheckBox(PeqChN, PeqEqN) = PeqEqCheckBox(PeqEqN).Checked
                    OutPeqDataFc(PeqChN, PeqEqN) = Convert.ToSingle(PeqEqDataFc(PeqEqN).Value)
                    OutPeqDataQ(PeqChN, PeqEqN) = Convert.ToSingle(PeqEqDataQ(PeqEqN).Value)
                    OutPeqDataGain(PeqChN, PeqEqN) = Convert.ToSingle(PeqEqDataGain(PeqEqN).Value)
                    OutPeqEqType(PeqChN, PeqEqN) = PeqEqType(PeqEqN).SelectedIndex
                    OutPeqDataPingZhi(PeqChN, PeqEqN) = PeqEqPingZhiCheck(PeqEqN).Checked

                Else
                    If PeqEqN = UBound(PeqEqP) + 1 Then
                        OutPeqDataHPFc(PeqChN) = Convert.ToSingle(PeqEqDataHPFc.Value)
                        OutPeqDataHPFilterNum(PeqChN) = PeqEqDataHPFilter.SelectedIndex
                    Else
                        OutPeqDataLPFc(PeqChN) = Convert.ToSingle(PeqEqDataLPFc.Value)
                        OutPeqDataLPFilterNum(PeqChN) = PeqEqDataLPFilter.SelectedIndex
                    End If
                End If
            End If

            ' Debounce. Each call resets the count, so the send happens on the third tick after
            ' the last change. Rapid edits to the same band collapse into one send; a pending band
            ' send goes out first when a different item is edited.
            sendCount = 2
            TimerSend.Start()
        End If


    End Sub

    Private Sub TimerSend_Tick(sender As Object, e As EventArgs) Handles TimerSend.Tick
        ' The count goes 2, 1, 0 on successive ticks. The action runs on the tick that finds it at
        ' 0, and then the timer stops.
        If sendCount > 0 Then
            sendCount -= 1
        Else


            Select Case sendIndex
                Case 0
                    ' An initialisation pass only redraws the curve and clears the flag; nothing
                    ' is sent.
                    If selectPeqChInitFlag Then
                        selectPeqChInitFlag = False
                        zDebug("更新曲线")
                        TabPagePeqPictureBox.Refresh()

                    End If
                Case 1
                    userChangeDspData += 1
                    zDebug("userChangeDspData=18")
                    ' The band and channel stored with the edit, though the current ones may have
                    ' changed since.
                    sendOutEqData(sendChN, sendEqN)
                Case 2
                    userChangeDspData += 1
                    zDebug("userChangeDspData=19")
                    SendResetAllOutEqData(PeqChN)
                Case 3
                    userChangeDspData += 1
                    zDebug("userChangeDspData=20")

                    SendBypassAllOutEqData(PeqChN)
                Case 4 To 6
                    zDebug("userChangeDspData=21")

                    userChangeDspData += 1
                    Dim sendStr As String = ""
                    ' The payload is three space-separated values after a leading space:
                    ' threshold, attack and release of the current channel.
                    sendStr = sendStr + " " + LimiterThresholdValue(PeqChN).ToString + " " + LimiterAttackTimeValue(PeqChN).ToString + " " + LimiterReleaseValue(PeqChN).ToString

                    If PeqChN < 4 Then
                        ' Each channel is three addresses apart. For example, PeqChN = 2 gives 2 ×
                        ' 3 + &H44 = &H4A, sent as "004A". Channel 5 gives &H747, and channel 9
                        ' gives &H447.
                        SendData(String.Format("{0:X4}", PeqChN * 3 + &H44) + " 00 03" + sendStr)
                    ElseIf PeqChN < 8 Then
                        SendData(String.Format("{0:X4}", (PeqChN - 4) * 3 + &H744) + " 00 03" + sendStr)
                    Else
                        SendData(String.Format("{0:X4}", (PeqChN - 8) * 3 + &H444) + " 00 03" + sendStr)
                    End If

                Case 7

                Case 8
                    SendDataForGainText()
                Case Else
            End Select


            ' Reached for every action code, including 7 and unknown codes, so the timer always
            ' stops once the count runs out.
            TimerSend.Stop()

        End If

    End Sub

    Private Sub SendDataForGainText()
        ' Box 12 has a fixed address. The others are &H1020 + GainNum; for example, GainNum = 3
        ' gives "1023". The text box contents are sent as they are.
        If GainNum = 12 Then
            SendData("0369 00 01 " + GainText(GainNum).Text)

        Else
            Dim str1 As String

            str1 = String.Format("{0:X4}", GainNum + &H1020)
            SendData(str1 + " 00 01 " + GainText(GainNum).Text)
        End If


    End Sub

    ''' <summary>
    ''' Sends band pi of channel pj, plus every channel in pj's group that is linked to it. The
    ''' early return drops the send when the data came from a channel-select initialisation.
    ''' </summary>
    Private Sub sendOutEqData(pj As Short, pi As Short)
        If selectPeqChInitFlag Then
            selectPeqChInitFlag = False
            zDebug("sendOutEqData初始化的数据不需要发送")
            TabPagePeqPictureBox.Refresh()
            Return
        End If

        Dim p, ip As Short
        ' Channels 0–3 are only ever linked to each other, and channels 4..PeqChNMax likewise.
        If pj < 4 Then
            p = 0
            ip = 3
        Else
            p = 4
            ip = PeqChNMax
        End If

        For sendIndex As Short = p To ip
            ' A channel is sent when it is pj itself, or when both it and pj show LimeGreen. And
            ' evaluates both colour tests without short-circuiting.
            If (LinkBt(sendIndex).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen) Or sendIndex = pj Then
                If pi < UBound(PeqEqP) + 1 Then
                    ' The checkbox and the other boolean flag are sent as 1 or 0. Band values are
                    ' read from each channel's own Out* row.
                    Dim OutPeqCheckBoxs As Short
                    If OutPeqCheckBox(sendIndex, pi) = True Then
                        OutPeqCheckBoxs = 1
                    Else
                        OutPeqCheckBoxs = 0
                    End If

                    Dim OutPeqDataPingZhis As Short
                    If OutPeqDataPingZhi(sendIndex, pi) = True Then
                        OutPeqDataPingZhis = 1
                    Else
                        OutPeqDataPingZhis = 0
                    End If

                    If sendIndex < 8 Then
                        If pi < 16 Then
                            ' Each channel spans 96 addresses and each band 6, starting at &H60.
                            ' For example, channel 1, band 2 gives 96 + 12 + &H60 = &HCC, sent as
                            ' "00CC". Bands 16 and up use the block at &H7060.
                            SendData(String.Format("{0:X4}", sendIndex * 6 * 16 + pi * 6 + &H60) + " 00 06 " & OutPeqCheckBoxs & " " & OutPeqDataFc(sendIndex, pi) & " " & OutPeqDataQ(sendIndex, pi) & " " & OutPeqDataGain(sendIndex, pi) & " " & OutPeqEqType(sendIndex, pi) & " " & OutPeqDataPingZhis)
                        Else
                            SendData(String.Format("{0:X4}", sendIndex * 6 * 16 + (pi - 16) * 6 + &H7060) + " 00 06 " & OutPeqCheckBoxs & " " & OutPeqDataFc(sendIndex, pi) & " " & OutPeqDataQ(sendIndex, pi) & " " & OutPeqDataGain(sendIndex, pi) & " " & OutPeqEqType(sendIndex, pi) & " " & OutPeqDataPingZhis)
                        End If
                    Else
                        ' Channels 8 and up are 256 addresses apart from &H2000. For example,
                        ' channel 9, band 3 gives 256 + 18 + &H2000 = &H2112.
                        SendData(String.Format("{0:X4}", (sendIndex - 8) * 256 + pi * 6 + &H2000) + " 00 06 " & OutPeqCheckBoxs & " " & OutPeqDataFc(sendIndex, pi) & " " & OutPeqDataQ(sendIndex, pi) & " " & OutPeqDataGain(sendIndex, pi) & " " & OutPeqEqType(sendIndex, pi) & " " & OutPeqDataPingZhis)
                    End If
                Else
                    If pi = UBound(PeqEqP) + 1 Then
                        ' For the filters, the panel's current values are first copied into every
                        ' channel being sent, so linked channels receive the same HP or LP
                        ' settings.
                        OutPeqDataHPFc(sendIndex) = Convert.ToSingle(PeqEqDataHPFc.Value)
                        OutPeqDataHPFilterNum(sendIndex) = PeqEqDataHPFilter.SelectedIndex

                        If sendIndex < 4 Then
                            ' The HP and LP addresses step by 4 per channel, and the LP is 2 above
                            ' the HP. For example, the channel 5 HP goes to (5 − 4) × 4 + &H750 =
                            ' &H754 and its LP to &H756.
                            SendData(String.Format("{0:X4}", sendIndex * 4 + &H50) + " 00 02 " & OutPeqDataHPFc(sendIndex) & " " & OutPeqDataHPFilterNum(sendIndex))
                        ElseIf sendIndex < 8 Then
                            SendData(String.Format("{0:X4}", (sendIndex - 4) * 4 + &H750) + " 00 02 " & OutPeqDataHPFc(sendIndex) & " " & OutPeqDataHPFilterNum(sendIndex))
                        Else
                            SendData(String.Format("{0:X4}", (sendIndex - 8) * 4 + &H450) + " 00 02 " & OutPeqDataHPFc(sendIndex) & " " & OutPeqDataHPFilterNum(sendIndex))
                        End If

                    Else

                        OutPeqDataLPFc(sendIndex) = Convert.ToSingle(PeqEqDataLPFc.Value)
                        OutPeqDataLPFilterNum(sendIndex) = PeqEqDataLPFilter.SelectedIndex

                        If sendIndex < 4 Then
                            SendData(String.Format("{0:X4}", sendIndex * 4 + &H52) + " 00 02 " & OutPeqDataLPFc(sendIndex) & " " & OutPeqDataLPFilterNum(sendIndex))
                        ElseIf sendIndex < 8 Then
                            SendData(String.Format("{0:X4}", (sendIndex - 4) * 4 + &H752) + " 00 02 " & OutPeqDataLPFc(sendIndex) & " " & OutPeqDataLPFilterNum(sendIndex))
                        Else
                            SendData(String.Format("{0:X4}", (sendIndex - 8) * 4 + &H452) + " 00 02 " & OutPeqDataLPFc(sendIndex) & " " & OutPeqDataLPFilterNum(sendIndex))
                        End If

                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies every band and both filters from the panel into pj and its linked channels. It then
    ''' sends a reset command carrying each channel number in decimal.
    ''' </summary>
    Private Sub SendResetAllOutEqData(pj As Short)
        Dim p, ip As Short
        If pj < 4 Then
            p = 0
            ip = 3
        Else
            p = 4
            ip = PeqChNMax
        End If

        For sendIndex As Short = p To ip
            If (LinkBt(sendIndex).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen) Or sendIndex = pj Then

                For pi As Integer = 0 To UBound(PeqEqP)
                    OutPeqCheckBox(sendIndex, pi) = PeqEqCheckBox(pi).Checked
                    OutPeqDataFc(sendIndex, pi) = Convert.ToSingle(PeqEqDataFc(pi).Value)
                    OutPeqDataQ(sendIndex, pi) = Convert.ToSingle(PeqEqDataQ(pi).Value)
                    OutPeqDataGain(sendIndex, pi) = Convert.ToSingle(PeqEqDataGain(pi).Value)
                    OutPeqEqType(sendIndex, pi) = PeqEqType(pi).SelectedIndex
                    OutPeqDataPingZhi(sendIndex, pi) = PeqEqPingZhiCheck(pi).Checked
                Next

                OutPeqDataHPFc(sendIndex) = Convert.ToSingle(PeqEqDataHPFc.Value)
                OutPeqDataHPFilterNum(sendIndex) = PeqEqDataHPFilter.SelectedIndex

                OutPeqDataLPFc(sendIndex) = Convert.ToSingle(PeqEqDataLPFc.Value)
                OutPeqDataLPFilterNum(sendIndex) = PeqEqDataLPFilter.SelectedIndex

                SendData("0003 01 01 " & sendIndex)


            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the current Peqbypass value to pj and its linked channels. The address is &amp;H360
    ''' plus the channel; for example, channel 2 gives "0362".
    ''' </summary>
    Private Sub SendBypassAllOutEqData(pj As Short)
        Dim p, ip As Short
        If pj < 4 Then
            p = 0
            ip = 3
        Else
            p = 4
            ip = PeqChNMax
        End If

        For sendIndex As Short = p To ip
            If (LinkBt(sendIndex).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen) Or sendIndex = pj Then
                OutPeqBypass(sendIndex) = Peqbypass
                SendData(String.Format("{0:X4}", sendIndex + &H360) + " 00 01 " & OutPeqBypass(sendIndex))
            End If
        Next
    End Sub

End Class
