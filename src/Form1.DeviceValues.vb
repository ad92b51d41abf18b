' Applies one register report from the connected device to the form. ReDataExe receives a 16-bit
' address and its value as text, passes the address to setSyncTime, then branches on the address
' to update fields and controls. Limiter, crossover, PEQ and bypass values are stored in arrays
' indexed by channel. The shared editor controls are refreshed only when the address belongs to
' the channel selected in PeqChN. A few addresses drive the connection itself: the software
' version check, device type acceptance, polling start or teardown, and building the multi-device
' link buttons. Values that span several addresses, such as the MCU ID and the WiFi strings, are
' built up across calls, and their first address must arrive first because it resets the text.
Imports System.Threading.Thread
Imports System.Math
Imports System.Net.Sockets
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one address/value pair per call. s is decimal text, or "0"/"1" for switches, and
    ''' each case converts it with CType, CByte or Chr. A non-numeric or out-of-range value
    ''' therefore raises an exception that the outer Catch logs, and the rest of that case is
    ''' skipped.
    ''' </summary>
    Private Sub ReDataExe(ByVal addr As UInt16, ByVal s As String)
        If (addr >= &H370 And addr <= &H377) Then
        Else
        End If
        ' setSyncTime runs for every address before the branch on its value, including addresses
        ' no case handles and values that later fail to convert.
        setSyncTime(addr)
        Try
            Select Case addr
                ' Start of the MCU ID sequence. &H615 replaces DeviceMcuId instead of appending to
                ' it, so this address must come before &H616..&H620 or bytes of an earlier ID
                ' would stay in front.
                Case &H615
                    ' Each byte is written as two upper-case hex digits: s = "171" gives "AB". A
                    ' value above 255 makes CByte throw, and the ID stays partial.
                    DeviceMcuId = String.Format("{0:X2}", CByte(s))
                ' &H616 through &H620 append eleven more bytes, so a complete ID is twelve bytes,
                ' or 24 hex characters.
                Case &H616 To &H620
                    DeviceMcuId = DeviceMcuId + String.Format("{0:X2}", CByte(s))
                    ' The label and log are refreshed only when the last byte arrives, so a partly
                    ' assembled ID is never displayed.
                    If (addr = &H620) Then
                        DeviceMcuIdSn.Text = "SN:" + DeviceMcuId '显示ID号
                        zDebug("MCU ID=" + DeviceMcuId)
                    End If
                Case &H621
                    zDebug("621s=" + s)
                    ' Only the exact text "0" unchecks the box; any other text, including "00",
                    ' checks it.
                    If (s = "0") Then
                        CheckBox46.Checked = False
                    Else
                        CheckBox46.Checked = True
                    End If
                Case &H612
                    ' For &H612 and &H611 the sense is reversed: a device value of "0" checks the
                    ' box and anything else unchecks it.
                    If (s = "0") Then
                        CheckBox15.Checked = True
                    Else
                        CheckBox15.Checked = False
                    End If
                Case &H611
                    If (s = "0") Then
                        CheckBox14.Checked = True
                    Else
                        CheckBox14.Checked = False
                    End If
                Case &H610
                    ' The device reports the opposite sense to TestMode: 0 becomes 1, and any
                    ' other number becomes 0. setTestMode is called after the flipped value is
                    ' stored.
                    TestMode = CType(s, Short)
                    If TestMode = 0 Then
                        TestMode = 1
                    Else
                        TestMode = 0
                    End If
                    setTestMode()
                Case &H60F '连接设置
                    ' Stored as UInt16, so negative or too-large text throws here and
                    ' ConnectDeviceID keeps its previous value.
                    ConnectDeviceID = CType(s, UInt16)
                    zDebug("ConnectDeviceID=" + CType(ConnectDeviceID, String))
                Case &H60E '修改ID
                    ' The change counts as successful only when the device echoes exactly the text
                    ' of CurrentDeviceId.Value. This is a string comparison, so "05" would not
                    ' match 5.
                    If (s = CurrentDeviceId.Value.ToString) Then '成功
                        DeviceID = CType(s, UInt16)
                        '设置
                        DeviceIdIndex(CurrentConnectIndex) = CType(s, UInt16)
                        MsgBox("ID修改成功，请重新联机")
                        DeviceList(CurrentConnectIndex).Text = s
                        ' 添加主页面
                        If DeviceList.Count > 1 Then
                            For j As Integer = 0 To DeviceList.Count - 1
                                If (DeviceListBtLianTiaoAll(j).Count > 0) Then
                                    DeviceListBtLianTiaoAll(j)(CurrentConnectIndex).Text = s
                                End If
                            Next
                        End If
                    Else
                        MsgBox("ID修改失败！")
                    End If
                Case &H60D
                    ' 自动修改收到新的设备时，需要在联机页添加一个新的按钮通道
                    zDebug("ReDataExe:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' Duplicate check by text: s is compared with the decimal string of each entry
                    ' in DeviceIdIndex. AddDevice is called only when no entry matches, and a
                    ' repeated report just logs.
                    Dim findDevice As UInt16 = 0
                    For i As Integer = 0 To DeviceList.Count - 1
                        zDebug("s=" + s + "R:" + DeviceIdIndex(i).ToString)
                        If (DeviceIdIndex(i).ToString = s) Then
                            findDevice = 1
                            zDebug("已经存在了")
                        End If
                    Next
                    If (findDevice = 0) Then
                        ' The new device's button is placed 40 pixels below the existing ones.
                        ' With two devices already listed, it goes at y = 10 + 2 * 40 = 90.
                        AddDevice(CType(s, UInt16), 10, 10 + DeviceList.Count * 40)
                        '添加主页面
                        If (DeviceList.Count = 2) Then
                            For j As Integer = 0 To DeviceList.Count - 1
                                AddDeviceBtLianTiao(FontDeviceLink, 70, 10 + j * 40)
                                For i As Integer = 0 To DeviceList.Count - 1
                                    AddDeviceBtLianTiaoAll(j, DeviceList(i).Text, 120 + 50 * i, 10 + 40 * j)
                                Next
                            Next
                        End If
                        ' With three or more devices, only the new row and the new column are
                        ' added. Example with three devices: row 2 is created at y = 90 with cells
                        ' at x = 120, 170 and 220, and rows 0 and 1 each gain a cell at x = 220.
                        ' The j < Count - 1 test stops the new row's own cell from being added a
                        ' second time.
                        If (DeviceList.Count > 2) Then
                            AddDeviceBtLianTiao(FontDeviceLink, 70, 10 + (DeviceList.Count - 1) * 40)
                            For j As Integer = 0 To DeviceList.Count - 1
                                AddDeviceBtLianTiaoAll(DeviceList.Count - 1, DeviceList(j).Text, 120 + 50 * j, 10 + 40 * (DeviceList.Count - 1))
                                If (j < DeviceList.Count - 1) Then
                                    AddDeviceBtLianTiaoAll(j, DeviceList(DeviceList.Count - 1).Text, 120 + 50 * (DeviceList.Count - 1), 10 + 40 * j)
                                End If
                            Next
                        End If
                    End If
                Case &H602, &H603 'Power
                    ' The value's source is decided by which BtSet entry is checked. With
                    ' BtSet(0), the value is applied only when byte 1 of HID.inputReportBuffer
                    ' equals DeviceID; otherwise PowerFlag keeps its previous value. With BtSet(1)
                    ' or BtSet(2) it is applied unconditionally.
                    If (BtSet(0).Checked = True) Then
                        If (HID.inputReportBuffer(1) = DeviceID) Then
                            PowerFlag = CType(s, Short)
                        Else
                        End If
                    ElseIf (BtSet(1).Checked = True) Then
                        PowerFlag = CType(s, Short)
                    ElseIf (BtSet(2).Checked = True) Then
                        PowerFlag = CType(s, Short)
                    End If
                    ' The image follows PowerFlag even when the incoming value was ignored above,
                    ' so it shows the last accepted state. Only 1 counts as on.
                    If (PowerFlag = 1) Then
                        PowerBt.BackgroundImage = My.Resources.PowerGreen
                    Else
                        PowerBt.BackgroundImage = My.Resources.PowerRed
                    End If
                Case &H601
                    ' A dot is placed after the first digit: s = "105" gives "V1.05", and s = "99"
                    ' gives "V9.9".
                    softVer = "V" + Mid(s, 1, 1) + "." + Mid(s, 2)
                    DeviceInfo.Text = DeviceName + softVer '显示版本号
                    ' Numeric versions below 100 are rejected. The active link is closed: serial
                    ' is checked first through PortConnect, then USB when mySocket is Nothing,
                    ' otherwise WiFi. showTongBuSw is set to 2, and the form closes after the
                    ' message.
                    If (CType(s, Double) < 100) Then
                        LabelMsg.Text = FontDeviceStatusSearch
                        saveToDeviceToolStripTextBox.Enabled = False
                        If (PortConnect = True) Then
                            Rs232Close()
                        Else
                            If (mySocket Is Nothing) Then
                                MenuSetUSB.Checked = False
                                usbClose()
                            Else
                                WiFiClose()
                            End If
                        End If
                        showTongBuSw = 2
                        MsgBox("Please Update Soft, Your soft is old version!")
                        Me.Close()
                    End If
                Case &H600 '设备类型
                    ' DeviceNum keeps the numeric code for the acceptance test below, while
                    ' DeviceName is looked up from the text. A code not listed leaves DeviceName
                    ' at its previous value.
                    DeviceNum = CType(s, Short)
                    Select Case s
                        Case "0"
                            DeviceName = "T3S-A"
                        Case "1"
                            DeviceName = "QADante"
                        Case "2"
                            DeviceName = "QADsp"
                        Case "3"
                            DeviceName = "TR600Se"
                        Case "4"
                            DeviceName = "TR600Sd"
                        Case "5"
                            DeviceName = "TR800Se"
                        Case "6"
                            DeviceName = "TR800Sd"
                        Case "7"
                            DeviceName = "TR1000Se"
                        Case "8"
                            DeviceName = "TR1000Sd"
                        Case "9"
                            DeviceName = "TR8000Se"
                        Case "10"
                            DeviceName = "TR8000Sd"
                        Case "11"
                            DeviceName = "K1+"
                        Case "12"
                            DeviceName = "HF3380"
                        Case "13"
                            DeviceName = "HF2380"
                        Case "14"
                            DeviceName = "X6Pro"
                        Case "15"
                            DeviceName = "X8Pro"
                        Case "100"
                            DeviceName = "SWANCar"
                        Case Else
                    End Select
                    ' Both &H600 and &H601 rewrite this label from DeviceName and softVer, so it
                    ' ends up complete whichever of the two arrives last.
                    DeviceInfo.Text = DeviceName + softVer '显示版本号
                    If (DeviceNum = 1 Or DeviceNum = 3 Or DeviceNum = 5 Or DeviceNum = 7 Or DeviceNum = 9 Or DeviceNum = 100) Then
                    Else
                    End If
                    ' Only codes 14 and 15 are accepted as a successful connection. Every other
                    ' code, including the other named ones, takes the error path that tears the
                    ' link down.
                    If (DeviceNum = 14 Or DeviceNum = 15) Then
                        LabelMsg.Text = DeviceStatusSuccess
                        LabelMsg.ForeColor = Color.LimeGreen
                        saveToDeviceToolStripTextBox.Enabled = True
                        ' On serial, polling is started only once: Rs232PollingSendSw stops
                        ' repeated &H600 reports from resending the start command. showTongBuSw is
                        ' raised from 0 to 1 but left alone if it already holds another value.
                        If (PortConnect = True) Then
                            If (Rs232PollingSendSw = 0) Then
                                Rs232ConnectStatus = 1
                                SendData("0000 01 01 1")
                                Rs232PollingSendSw = 1
                                If (showTongBuSw = 0) Then showTongBuSw = 1
                            End If
                        Else
                            ' For USB (mySocket is Nothing) nothing more is done here. For WiFi,
                            ' the same start command is sent once, guarded by WiFiPollingSendSw,
                            ' with WiFiConnectCount reset and TimerForWiFiInterval set to 100.
                            If (mySocket Is Nothing) Then
                            Else
                                If (WiFiPollingSendSw = 0) Then
                                    WiFiConnectCount = 0
                                    SendWiFiData("0000 01 01 1")
                                    TimerForWiFiInterval = 100
                                    WiFiPollingSendSw = 1
                                End If
                            End If
                        End If
                    Else
                        ' Rejected device type: saving is disabled and the connection of whichever
                        ' transport is active is ended.
                        LabelMsg.Text = FontDeviceStatusError
                        saveToDeviceToolStripTextBox.Enabled = False
                        If (PortConnect = True) Then
                            Try
                                ' The command "0000 01 01 3" is sent before PortConnect is
                                ' cleared. A failure is shown in a message box, and the case then
                                ' continues to OpenMsgBox.
                                Rs232SendData("0000 01 01 3")
                                PortConnect = False
                                If SerialPort1.IsOpen() Then
                                    Me.Connect.Text = "连接"
                                    Debug.Print("Rs232Close")
                                End If
                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            End Try
                        Else
                            If (mySocket Is Nothing) Then
                                MenuSetUSB.Checked = False
                                usbClose()
                                showTongBuSw = 2
                            Else
                                WiFiClose()
                            End If
                        End If
                        ' OpenMsgBox is run through the form's Invoke with a showData delegate, so
                        ' it executes on the thread that owns the form's window handle.
                        Me.Invoke(New showData(AddressOf OpenMsgBox))
                    End If

                Case &H800 To &H8BF '输出音量
                    ' The routing index is the offset from &H800 (2048): &H805 updates
                    ' RouteVol(5), and the case range allows indexes 0 to 191. Assigning a Decimal
                    ' outside the control's Minimum..Maximum raises an exception, which is only
                    ' logged.
                    RouteVol(addr - 2048).Value = CType(s, Decimal)
                Case &H900 To &H9BF '输出mute
                    ' Mute state: a numeric 0 shows the route as off with the highlight colour,
                    ' and any other number shows it on in green. Converting to Double lets "0.0"
                    ' also count as off. The index is the offset from &H900 (2304).
                    If (CType(s, Double) = 0) Then
                        RouteBt(addr - 2304).Text = FontOff
                        RouteBt(addr - 2304).BackColor = SystemColors.Highlight
                    Else
                        RouteBt(addr - 2304).Text = FontOn
                        RouteBt(addr - 2304).BackColor = Color.LimeGreen
                    End If
                Case &H606
                    zDebug("ReDataExe:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' Assigned straight to the NumericUpDown, so a value outside its range throws
                    ' and is logged, leaving the control unchanged.
                    WhiteNoiseTestValue.Value = CType(s, Decimal)
                Case &H607
                    ' The switches &H607, &H608, &H60A and &H60C use the opposite test to
                    ' &H611/&H612: only the exact text "1" checks the box.
                    If (s = "1") Then
                        CheckBoxWhiteNoiseTest.Checked = True
                    Else
                        CheckBoxWhiteNoiseTest.Checked = False
                    End If
                Case &H608
                    If (s = "1") Then
                        CheckBoxAuoMute.Checked = True
                    Else
                        CheckBoxAuoMute.Checked = False
                    End If
                Case &H609
                    AnalogAutoMuteValue.Value = CType(s, Decimal)
                Case &H60A
                    If (s = "1") Then
                        CheckBoxAutoStandbySw.Checked = True
                    Else
                        CheckBoxAutoStandbySw.Checked = False
                    End If
                Case &H60B
                    AutoStandbyTime.Value = CType(s, Decimal)
                Case &H60C
                    If (s = "1") Then
                        CheckBoxAutoPowerOnSw.Checked = True
                    Else
                        CheckBoxAutoPowerOnSw.Checked = False
                    End If
                Case &H1060
                    NumericUpDown330.Value = CType(s, Decimal)
                Case &H1061
                    NumericUpDown332.Value = CType(s, Decimal)
                ' Gain addresses &H1020..&H102B map to GainText slots 0..11, and &H369 below uses
                ' slot 12. GainNum is set first so setPbGain, called after the text changes, sees
                ' both the slot and the new text.
                Case &H1020 To &H102B 'Gain
                    GainNum = addr - &H1020
                    GainText(GainNum).Text = s
                    setPbGain()
                Case &H369
                    GainNum = 12
                    GainText(GainNum).Text = s
                    setPbGain()
                ' The same 0..11 mapping applies to the gain mute buttons, with &H36A as slot 12.
                ' Only "1" turns the button green.
                Case &H1030 To &H103B 'GainMute
                    If (s = "1") Then
                        GainMuteBt(addr - &H1030).BackColor = Color.LimeGreen
                    Else
                        GainMuteBt(addr - &H1030).BackColor = SystemColors.Highlight
                    End If
                Case &H36A 'GainMute
                    If (s = "1") Then
                        GainMuteBt(12).BackColor = Color.LimeGreen
                    Else
                        GainMuteBt(12).BackColor = SystemColors.Highlight
                    End If
                ' Phase per output 0..11 from &H1040. Only "1" turns the button green; anything
                ' else restores the highlight colour.
                Case &H1040 To &H104B '相位
                    If (s = "1") Then
                        GainOutPhase(addr - &H1040).BackColor = Color.LimeGreen
                    Else
                        GainOutPhase(addr - &H1040).BackColor = SystemColors.Highlight
                    End If
                Case &H1050 To &H105B '延时
                    ' The device value is kept in milliseconds in DelayTimeMs. The displayed value
                    ' is converted to the unit chosen in sysDelayUnit, rounded to two decimals by
                    ' FormatNumber, then converted back to Decimal.
                    DelayTimeMs(addr - &H1050) = CType(s, Decimal)
                    DelayChangeFlag = 2
                    ' The text is compared with the item objects at indexes 0, 1 and 2. If it
                    ' matches none of them, the stored milliseconds change but the displayed value
                    ' does not.
                    Select Case sysDelayUnit.Text
                        Case sysDelayUnit.Items(0) 'MS
                            DelayValue(addr - &H1050).Value = CType(FormatNumber(DelayTimeMs(addr - &H1050), 2), Decimal)
                        Case sysDelayUnit.Items(1) 'Meter
                            DelayValue(addr - &H1050).Value = CType(FormatNumber(getMsToMeter(DelayTimeMs(addr - &H1050)), 2), Decimal)
                        Case sysDelayUnit.Items(2) 'ft
                            DelayValue(addr - &H1050).Value = CType(FormatNumber(getMsToFootage(DelayTimeMs(addr - &H1050)), 2), Decimal)
                    End Select
                Case &H370
                    ' Meter index is addr - &H370. Indexes 0..6 go through setVLevel to their
                    ' labels, while index 7 is shown as plain text with three decimals.
                    VolLevel(0) = CType(s, Single)
                    setVLevel(InputALevelLabel, CType(s, Single))
                Case &H371
                    VolLevel(1) = CType(s, Single)
                    setVLevel(InputBLevelLabel, CType(s, Single))
                Case &H372
                    VolLevel(2) = CType(s, Single)
                    setVLevel(InputCLevelLabel, CType(s, Single))
                Case &H373
                    VolLevel(3) = CType(s, Single)
                    setVLevel(InputDLevelLabel, CType(s, Single))
                Case &H374
                    VolLevel(4) = CType(s, Single)
                    setVLevel(OutputALevelLabel, CType(s, Single))
                Case &H375
                    VolLevel(5) = CType(s, Single)
                    setVLevel(OutputBLevelLabel, CType(s, Single))
                Case &H376
                    VolLevel(6) = CType(s, Single)
                    setVLevel(OutputCLevelLabel, CType(s, Single))
                Case &H377
                    VolLevel(7) = CType(s, Single)
                    NowAnalogValue.Text = FormatNumber(VolLevel(7), 3)
                Case &H44, &H47, &H4A, &H4D
                    ' Limiter settings come in groups of three per channel: threshold, attack and
                    ' release at offsets 0, 1 and 2, with a stride of 3. &H44, &H47, &H4A and &H4D
                    ' give channels 0..3. "/" is floating division, which is exact here because
                    ' every offset is a multiple of 3.
                    Dim i As Short : i = (addr - &H44) / &H3
                    LimiterThresholdValue(i) = CType(s, Decimal)
                    ' The value is stored for every channel, but the shared controls
                    ' NumericUpDown50..52 change only when this channel is the one selected in
                    ' PeqChN.
                    If (PeqChN = i) Then
                        NumericUpDown50.Value = CType(s, Decimal)
                    End If
                Case &H45, &H48, &H4B, &H4E
                    Dim i As Short : i = (addr - &H45) / &H3
                    LimiterAttackTimeValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown51.Value = CType(s, Decimal)
                    End If
                Case &H46, &H49, &H4C, &H4F
                    Dim i As Short : i = (addr - &H46) / &H3
                    LimiterReleaseValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown52.Value = CType(s, Decimal)
                    End If
                Case &H744, &H747, &H74A, &H74D
                    ' The &H744 block has the same layout for channels 4..7: &H74A gives (6 / 3) +
                    ' 4 = 6.
                    Dim i As Short : i = (addr - &H744) / &H3 + 4
                    LimiterThresholdValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown50.Value = CType(s, Decimal)
                    End If
                Case &H745, &H748, &H74B, &H74E
                    Dim i As Short : i = (addr - &H745) / &H3 + 4
                    LimiterAttackTimeValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown51.Value = CType(s, Decimal)
                    End If
                Case &H746, &H749, &H74C, &H74F
                    Dim i As Short : i = (addr - &H746) / &H3 + 4
                    LimiterReleaseValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown52.Value = CType(s, Decimal)
                    End If
                Case &H444, &H447, &H44A, &H44D
                    ' The &H444 block covers channels 8..11: &H447 gives (3 / 3) + 8 = 9.
                    Dim i As Short : i = (addr - &H444) / &H3 + 8
                    LimiterThresholdValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown50.Value = CType(s, Decimal)
                    End If
                Case &H445, &H448, &H44B, &H44E
                    Dim i As Short : i = (addr - &H445) / &H3 + 8
                    LimiterAttackTimeValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown51.Value = CType(s, Decimal)
                    End If
                Case &H446, &H449, &H44C, &H44F
                    Dim i As Short : i = (addr - &H446) / &H3 + 8
                    LimiterReleaseValue(i) = CType(s, Decimal)
                    If (PeqChN = i) Then
                        NumericUpDown52.Value = CType(s, Decimal)
                    End If
                Case &H50, &H54, &H58, &H5C '输出HPF频率
                    ' Crossovers use four addresses per channel, with a stride of 4: HPF
                    ' frequency, HPF filter index, LPF frequency and LPF filter index. &H58 gives
                    ' channel 2.
                    Dim ch As Short : ch = (addr - &H50) / &H4
                    OutPeqDataHPFc(ch) = CType(s, Single) 'HPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataHPFc.Value = OutPeqDataHPFc(ch)
                        ' PeqEqN is set to UBound(PeqEqP) + 1, the index just past the last PeqEqP
                        ' element, before PeqsetEqPxyTemp is called with zeros and the curve is
                        ' redrawn. The LPF cases use UBound(PeqEqP) + 2.
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H51, &H55, &H59, &H5D '输出HPF filter
                    Dim ch As Short : ch = (addr - &H51) / &H4
                    OutPeqDataHPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        ' The stored filter number is used directly as the list index, so a number
                        ' past the list's items throws and is logged after the array has already
                        ' been updated.
                        PeqEqDataHPFilter.SelectedIndex = OutPeqDataHPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H52, &H56, &H5A, &H5E '输出LPF频率
                    Dim ch As Short : ch = (addr - &H52) / &H4
                    OutPeqDataLPFc(ch) = CType(s, Single) 'LPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataLPFc.Value = OutPeqDataLPFc(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H53, &H57, &H5B, &H5F '输出LPF filter
                    Dim ch As Short : ch = (addr - &H53) / &H4
                    OutPeqDataLPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        PeqEqDataLPFilter.SelectedIndex = OutPeqDataLPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H750, &H754, &H758, &H75C
                    ' The &H750 block holds crossovers for channels 4..7: &H758 gives (8 / 4) + 4
                    ' = 6.
                    Dim ch As Short : ch = (addr - &H750) / &H4 + 4
                    OutPeqDataHPFc(ch) = CType(s, Single) 'HPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataHPFc.Value = OutPeqDataHPFc(ch)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H751, &H755, &H759, &H75D
                    Dim ch As Short : ch = (addr - &H751) / &H4 + 4
                    OutPeqDataHPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        PeqEqDataHPFilter.SelectedIndex = OutPeqDataHPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H752, &H756, &H75A, &H75E
                    Dim ch As Short : ch = (addr - &H752) / &H4 + 4
                    OutPeqDataLPFc(ch) = CType(s, Single) 'LPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataLPFc.Value = OutPeqDataLPFc(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H753, &H757, &H75B, &H75F
                    Dim ch As Short : ch = (addr - &H753) / &H4 + 4
                    OutPeqDataLPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        PeqEqDataLPFilter.SelectedIndex = OutPeqDataLPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H450, &H454, &H458, &H45C
                    ' The &H450 block holds crossovers for channels 8..11: &H45C gives (12 / 4) +
                    ' 8 = 11.
                    Dim ch As Short : ch = (addr - &H450) / &H4 + 8
                    OutPeqDataHPFc(ch) = CType(s, Single) 'HPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataHPFc.Value = OutPeqDataHPFc(ch)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H451, &H455, &H459, &H45D
                    Dim ch As Short : ch = (addr - &H451) / &H4 + 8
                    OutPeqDataHPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        PeqEqDataHPFilter.SelectedIndex = OutPeqDataHPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H452, &H456, &H45A, &H45E
                    Dim ch As Short : ch = (addr - &H452) / &H4 + 8
                    OutPeqDataLPFc(ch) = CType(s, Single) 'LPF 频率
                    If (PeqChN = ch) Then
                        PeqEqDataLPFc.Value = OutPeqDataLPFc(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H453, &H457, &H45B, &H45F
                    Dim ch As Short : ch = (addr - &H453) / &H4 + 8
                    OutPeqDataLPFilterNum(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        PeqEqDataLPFilter.SelectedIndex = OutPeqDataLPFilterNum(ch)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If
                Case &H60 To &H35F '输入PEQ参数
                    ' Input PEQ: the offset from &H60 splits into 96-address channels (&H60), each
                    ' holding 16 bands of 6 settings. Example &H10F: offset 175, eqN = 175 \ 96 =
                    ' 1, peN = 79 \ 6 = 13, and 175 Mod 6 = 1 selects the centre frequency.
                    Dim ch As Short : ch = CType((addr - &H60), Short)
                    Dim eqN As Short : eqN = CType(ch \ &H60, Short)
                    Dim peN As Short : peN = CType((ch - (eqN * &H60)) \ &H6, Short)
                    ' Offsets 192..287, which give eqN = 2, are skipped entirely.
                    If (eqN <> 2) Then
                        ' Because 96 is a multiple of 6, ch Mod 6 equals the setting's position
                        ' within its band: 0 enable, 1 frequency, 2 Q, 3 gain, 4 type and 5 the
                        ' PingZhi flag.
                        Select Case ch Mod 6
                            Case 0
                                If s = "1" Then
                                    OutPeqCheckBox(eqN, peN) = True
                                Else
                                    OutPeqCheckBox(eqN, peN) = False
                                End If
                                ' The Out* arrays are updated for every channel. The per-band
                                ' controls change only for the channel selected in PeqChN, and
                                ' PeqEqN is left pointing at the last band touched.
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqCheckBox(peN).Checked = OutPeqCheckBox(eqN, peN)
                                End If
                            Case 1
                                OutPeqDataFc(eqN, peN) = CType(s, Single)
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqDataFc(peN).Value = OutPeqDataFc(eqN, peN)
                                End If
                            Case 2
                                OutPeqDataQ(eqN, peN) = CType(s, Single)
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqDataQ(peN).Value = OutPeqDataQ(eqN, peN)
                                End If
                            Case 3
                                OutPeqDataGain(eqN, peN) = CType(s, Single)
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqDataGain(peN).Value = OutPeqDataGain(eqN, peN)
                                End If
                            Case 4
                                OutPeqEqType(eqN, peN) = CType(s, Short)
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqType(peN).SelectedIndex = OutPeqEqType(eqN, peN)
                                End If
                            Case 5
                                If (s = "1") Then
                                    OutPeqDataPingZhi(eqN, peN) = True
                                Else
                                    OutPeqDataPingZhi(eqN, peN) = False
                                End If
                                If (PeqChN = eqN) Then
                                    PeqEqN = peN
                                    PeqEqPingZhiCheck(peN).Checked = OutPeqDataPingZhi(eqN, peN)
                                End If
                            Case Else
                        End Select
                    End If
                Case &H7060 To &H735F
                    Dim ch As Short : ch = CType((addr - &H7060), Short)
                    Dim eqN As Short : eqN = CType(ch \ &H60, Short)
                    ' Second input bank with the same 96-address layout, but the band index is
                    ' shifted by &H10, so these land in bands 16..31. &H7066 gives offset 6:
                    ' channel 0, band 1 + 16 = 17, setting 0 (enable). No channel is skipped in
                    ' this bank.
                    Dim peN As Short : peN = CType((ch - (eqN * &H60)) \ &H6 + &H10, Short)
                    Select Case ch Mod 6
                        Case 0
                            If s = "1" Then
                                OutPeqCheckBox(eqN, peN) = True
                            Else
                                OutPeqCheckBox(eqN, peN) = False
                            End If
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqCheckBox(peN).Checked = OutPeqCheckBox(eqN, peN)
                            End If
                        Case 1
                            OutPeqDataFc(eqN, peN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqDataFc(peN).Value = OutPeqDataFc(eqN, peN)
                            End If
                        Case 2
                            OutPeqDataQ(eqN, peN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqDataQ(peN).Value = OutPeqDataQ(eqN, peN)
                            End If
                        Case 3
                            OutPeqDataGain(eqN, peN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqDataGain(peN).Value = OutPeqDataGain(eqN, peN)
                            End If
                        Case 4
                            OutPeqEqType(eqN, peN) = CType(s, Short)
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqType(peN).SelectedIndex = OutPeqEqType(eqN, peN)
                            End If
                        Case 5
                            If (s = "1") Then
                                OutPeqDataPingZhi(eqN, peN) = True
                            Else
                                OutPeqDataPingZhi(eqN, peN) = False
                            End If
                            If (PeqChN = eqN) Then
                                PeqEqN = peN
                                PeqEqPingZhiCheck(peN).Checked = OutPeqDataPingZhi(eqN, peN)
                            End If
                        Case Else
                    End Select
                Case &H2000 To &H23BF 'Output Eq
                    Dim ch As Short, eqN As Short
                    ' Output EQ uses one &H100 block per output: &H2000 is EQ channel 8, up to
                    ' &H2300 for 11. Within a block, otN = offset \ 6 and offset Mod 6 picks the
                    ' setting. Example &H210D: channel 9, offset 13, band 2, setting 1
                    ' (frequency). The last block stops at &H23BF, which is offset 191, band 31.
                    If (addr < &H2100) Then
                        eqN = 8
                        ch = (addr - &H2000)
                    ElseIf addr < &H2200 Then
                        eqN = 9
                        ch = (addr - &H2100)
                    ElseIf addr < &H2300 Then
                        eqN = 10
                        ch = (addr - &H2200)
                    Else
                        eqN = 11
                        ch = (addr - &H2300)
                    End If
                    Dim otN As Short : otN = CType((ch \ &H6), Short)
                    zDebug("Ch=" + CType(eqN, String) + "EqN=" + CType(otN, String))
                    Select Case ch Mod 6
                        Case 0
                            If s = "1" Then
                                OutPeqCheckBox(eqN, otN) = True
                            Else
                                OutPeqCheckBox(eqN, otN) = False
                            End If
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqCheckBox(otN).Checked = OutPeqCheckBox(eqN, otN)
                            End If
                        Case 1
                            OutPeqDataFc(eqN, otN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqDataFc(otN).Value = OutPeqDataFc(eqN, otN)
                            End If
                        Case 2
                            OutPeqDataQ(eqN, otN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqDataQ(otN).Value = OutPeqDataQ(eqN, otN)
                            End If
                        Case 3
                            OutPeqDataGain(eqN, otN) = CType(s, Single)
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqDataGain(otN).Value = OutPeqDataGain(eqN, otN)
                            End If
                        Case 4
                            OutPeqEqType(eqN, otN) = CType(s, Short)
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqType(otN).SelectedIndex = OutPeqEqType(eqN, otN)
                            End If
                        Case 5
                            If (s = "1") Then
                                OutPeqDataPingZhi(eqN, otN) = True
                            Else
                                OutPeqDataPingZhi(eqN, otN) = False
                            End If
                            If (PeqChN = eqN) Then
                                PeqEqN = otN
                                PeqEqPingZhiCheck(otN).Checked = OutPeqDataPingZhi(eqN, otN)
                            End If
                        Case Else
                    End Select
                Case &H360 To &H367
                    ' Bypass per channel 0..7 from &H360. The value is stored for every channel,
                    ' and initBypassData runs only for the channel selected in PeqChN.
                    Dim ch As Short : ch = addr - &H360
                    OutPeqBypass(ch) = CType(s, Short)
                    If (PeqChN = ch) Then
                        initBypassData(OutPeqBypass(ch))
                    End If
                Case &H368
                    currentMode = CType(s, Short)
                    zDebug("currentMode=" & CType(currentMode, String))
                    ' Mode 2 hides CheckBox46, and any other mode shows it.
                    If currentMode = 2 Then
                        CheckBox46.Visible = False
                    Else
                        CheckBox46.Visible = True
                    End If
                    ' The preset button whose index equals currentMode gets the green image and
                    ' the others the plain one. A mode outside 0..UBound(sysSetPre) leaves none
                    ' green.
                    For j As Integer = 0 To UBound(sysSetPre)
                        If j = currentMode Then
                            sysSetPre(j).BackgroundImage = My.Resources.PreReset0Green
                        Else
                            sysSetPre(j).BackgroundImage = My.Resources.PreReset0
                        End If
                    Next
                Case &H400 To &H40F
                    ' The WiFi name arrives one character code per address. &H400 replaces the
                    ' text and &H401..&H40F append to it, so at most 16 characters, and the first
                    ' address must arrive first.
                    If (addr = &H400) Then
                        WiFiNameText.Text = Chr(CType(s, Integer))
                    Else
                        WiFiNameText.Text += Chr(CType(s, Integer))
                    End If
                Case &H410 To &H41F
                    ' WiFiSNText is filled the same way from &H410..&H41F.
                    If (addr = &H410) Then
                        WiFiSNText.Text = Chr(CType(s, Integer))
                    Else
                        WiFiSNText.Text += Chr(CType(s, Integer))
                    End If
                Case &H500
                    ' A value of "0" sends the start command "0000 01 01 1" and raises
                    ' showTongBuSw from 0 to 1. On WiFi it also sets TimerForWiFiInterval to 0.
                    If (s = "0") Then
                        SendData("0000 01 01 1")
                        If showTongBuSw = 0 Then
                            showTongBuSw = 1
                        End If
                        If (mySocket IsNot Nothing) Then
                            TimerForWiFiInterval = 0
                            If showTongBuSw = 0 Then
                                showTongBuSw = 1
                            End If
                        End If
                        zDebug("showTongBuSw=" + CType(showTongBuSw, String))
                    Else
                        ' Any other value sets showTongBuSw to 2 and shows a message.
                        showTongBuSw = 2
                        MsgBox("No Save Data")
                    End If
                Case &H36B
                    ' The value is used directly as the selected index, so a number past the
                    ' list's items throws and is logged.
                    SourceSelect.SelectedIndex = CType(s, Integer)
                Case &H605
                    UsbWiFiSelect.SelectedIndex = CType(s, Integer)
                Case &H604
                    ' Bridge off only restores the button colour. Routing cells disabled by an
                    ' earlier bridge-on are not re-enabled in this case.
                    If (s = "0") Then
                        ButtonABbridge.BackColor = SystemColors.Highlight
                    Else
                        ButtonABbridge.BackColor = Color.LimeGreen
                        ' Bridge on forces the first 16 routing cells. Indexes 0, 4, 9 and 13 are
                        ' switched on at 0.0, and the rest are switched off, disabled and set to
                        ' -60.0, which overrides anything set for them through &H800/&H900.
                        For j As Integer = 0 To 15
                            If j = 0 Or j = 4 Or j = 9 Or j = 13 Then
                                RouteBt(j).Text = FontOn
                                RouteBt(j).BackColor = Color.LimeGreen
                                RouteVol(j).Value = 0.0
                            Else
                                RouteBt(j).Enabled = False
                                RouteBt(j).Text = FontOff
                                RouteBt(j).BackColor = SystemColors.Highlight
                                RouteVol(j).Value = -60.0
                            End If
                        Next
                    End If
                Case Else
            End Select
        Catch ex As Exception
            ' An exception ends handling of this address only. It is logged with the full
            ' exception text, and the caller gets no sign of the failure.
            zDebug("ReDataExe异常：" + ex.ToString)
        End Try
    End Sub
End Class
