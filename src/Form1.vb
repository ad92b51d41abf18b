' Main window of a desktop controller for a DSP audio device. It keeps the device settings in UI
' controls and parallel arrays, and talks to the device over USB, WiFi or RS232. The connection
' mode is chosen from three menu items and stored in the save file, so the next launch reconnects
' the same way. Settings are written to a text file as "HEXKEY = values" lines by zPrintFile.
' OpenFilePress reads them back, applies each register block and resends it. The window asks
' whether to save changes when it is closed. File access uses the legacy VB file number 1, so
' saveMain and OpenFileFuc must not overlap.
Option Explicit On
Imports System.Runtime.InteropServices
Imports System.Threading 'use "thread"
Imports System.Text 'string to byte
Imports System.Net.Sockets
Imports System.IO
Imports System.IO.Ports 'setports
Imports System.Management
Imports System.Diagnostics.Process
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' Arrays are created with VB upper bounds, so New T(n) holds n+1 items. For example,
        ' PeqEqP(30) gives 31 EQ bands and PeqChNMax = 11 gives 12 channels in each OutPeq table.
        ConnectDeviceID = 0
        DeviceID = 0
        BtResetAllPeqMsgBoxMsg = "拉平所有的均衡段？"
        BtResetAllPeqMsgBoxTitle = "消息"
        FontValueMax = "已是最大"
        FontValueMin = "已是最小"
        FontDelayMs = "(毫秒)"
        FontDelayMetres = "(米)"
        FontDelayFeet = "(英尺)"
        setResetMsgBoxTitle = "消息"
        setResetMsgBoxMsg = "设置机器复位？"
        setWiFiMsgBoxTitle = "消息"
        setWiFiMsgBoxMsg = "修改机器WiFi名称和密码？"
        setPowerMsgBoxTitle = "消息"
        setPowerMsgBoxMsg = "是否需要关机？"
        setPreMsgBoxTitle = "消息"
        setPreMsgBoxMsg = "设置"
        setRoutePreMsgBoxTitle = "警告"
        setRoutePreMsgBoxMsg = "是否应用矩阵更改？"
        FontOn = "开"
        FontOff = "关"
        FontDeviceStatusSuccess = "USB线已连接"
        DeviceStatusSuccess = "设备连接成功"
        FontDeviceLink = "联调"
        FontDeviceStatusError = "您选择的产品型号与软件名称不一致！"
        FontDeviceStatusSearch = "正在搜索设备..."
        FontSearchBt = "搜索设备"
        FontTongBu = "正在同步"
        ' The curve area is W by H pixels, and poY = H / 2 = 156 is its vertical midline. Peqn is
        ' 792 * Peqz, so PeqPmain holds one point per horizontal pixel when Peqz is 1.
        W = 792
        H = 312
        poY = H / 2
        PrecisionNum = 10
        FormOn = 0
        GroupBoxMain = New GroupBox(8) {}
        Btitle = New Button(19) {}
        LinkBt = New Button(11) {}
        PowerFlag = 0
        Peqz = 1
        Peqn = 792 * Peqz
        PeqPmain = New PointF(Peqn) {}
        PeqPmainTemp = New PointF(Peqn) {}
        PeqEqP = New PointF(30) {}
        PeqEqLabel = New Label(UBound(PeqEqP)) {}
        PeqEqCheckBox = New CheckBox(UBound(PeqEqP)) {}
        PeqEqDataFc = New NumericUpDown(UBound(PeqEqP)) {}
        PeqEqDataQ = New NumericUpDown(UBound(PeqEqP)) {}
        PeqEqDataGain = New NumericUpDown(UBound(PeqEqP)) {}
        PeqEqType = New ComboBox(UBound(PeqEqP)) {}
        PeqEqPingZhiCheck = New CheckBox(UBound(PeqEqP)) {}
        PeqChNMax = 11
        PeqChN = 2
        OutPeqDataFc = New Single(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqDataQ = New Single(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqDataGain = New Single(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqEqType = New Short(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqCheckBox = New Boolean(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqDataPingZhi = New Boolean(PeqChNMax, UBound(PeqEqP)) {}
        OutPeqDataHPFc = New Single(PeqChNMax) {}
        OutPeqDataLPFc = New Single(PeqChNMax) {}
        OutPeqDataHPFilterNum = New Short(PeqChNMax) {}
        OutPeqDataLPFilterNum = New Short(PeqChNMax) {}
        OutPeqBypass = New Short(PeqChNMax) {}
        selectPeqChInitFlag = True
        LimiterThresholdValue = New Decimal(PeqChNMax) {}
        LimiterAttackTimeValue = New Decimal(PeqChNMax) {}
        LimiterReleaseValue = New Decimal(PeqChNMax) {}
        ' Each level meter has 35 segment labels, from index 0 to 34.
        InputALevelLabel = New Label(34) {}
        InputBLevelLabel = New Label(34) {}
        InputCLevelLabel = New Label(34) {}
        InputDLevelLabel = New Label(34) {}
        OutputALevelLabel = New Label(34) {}
        OutputBLevelLabel = New Label(34) {}
        OutputCLevelLabel = New Label(34) {}
        OutputDLevelLabel = New Label(34) {}
        VolLevel = New Single(7) {}
        GainVolMaxBt = New Button(12) {}
        GainVolMaxNum = New NumericUpDown(12) {}
        GainText = New TextBox(12) {}
        GainPictureBox = New PictureBox(12) {}
        GainBt = New Button(12) {}
        GainMuteBt = New Button(12) {}
        GainOutPhase = New Button(11) {}
        GainNum = 0
        startMove = 0
        GainStrData = New String(12) {}
        DelayTimeMs = New Decimal(11) {}
        HID = New USBHid()
        usbRunStatus = True
        closeCount = 0
        openFileTongBu = 0
        searchCount = 10
        countForMsgFlash = 0
        usbToMcuCount = 0
        usbToMcuRate = 1
        ' The queues are filled on the UI thread and emptied by the sender threads.
        usbToMcuData = ArrayList.Synchronized(New ArrayList())
        SendDataOkFlag = 0
        sendDataTemp = ""
        DeviceNum = 15
        DeviceName = "XPro"
        softVer = "V1.00"
        DeviceMcuId = ""
        saveToMcu = New ToolStripMenuItem(15) {}
        sysSetPre = New Button(15) {}
        currentMode = -1
        ReNamePreBt = New ToolStripMenuItem(15) {}
        bt = New Button(238) {}
        ' RouteBt and RouteVol hold 192 entries each. zPrintFile maps them onto keys &H900..&H9BF
        ' and &H800..&H8BF.
        RouteBt = New Button(191) {}
        RoutePreBt = New Button(5) {}
        RouteVol = New NumericUpDown(191) {}
        DelayValue = New NumericUpDown(11) {}
        DelayLabel = New Label(11) {}
        DelayChangeFlag = 0
        SystemSetGainBt = New Button(7) {}
        SystemSetDelayBt = New Button(7) {}
        SystemSetPeqBt = New Button(7) {}
        SystemSetXoverBt = New Button(3) {}
        jiange = 21
        WiFiConnectCount = 0
        WiFiPollingSendSw = 0
        WiFiCount = 0
        TimerForWiFiInterval = 0
        showTongBuSw = 0
        PortConnect = False
        countForSerialPort = 0
        Rs232TxData = ArrayList.Synchronized(New ArrayList())
        Rs232RxData = ArrayList.Synchronized(New ArrayList())
        Rs232ConnectStatus = 0
        Rs232PollingSendSw = 0
        BtSpeakers = New ToolStripMenuItem(22) {}
        CurrentConnectIndex = 0
        DeviceIdIndex = New UShort(254) {}
        DeviceList = New ArrayList()
        DeviceListBtLianTiao = New ArrayList()
        DeviceListBtLianTiaoFlag = New UShort(254) {}
        DeviceListBtLianTiaoAll = New ArrayList(254) {}
        DeviceListBtLianTiaoAllFlag = New UShort(254, 254) {}
        DeviceListName = New String(254) {}
        CountForTxSaveData = 0
        selectIndexDevice = 0
        SearchDeviceIdCount = 0
        sendIndex = 0
        sendCount = 5
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' When this is 1, Form1_Load appends a suffix to the window title. The file loader compares
    ''' the title stored in a file with Me.Text, so a file saved in one mode fails to load in the
    ''' other.
    ''' </summary>
    Dim testZhuangYong As Integer = 0
    Dim TestMode As Integer = 0 '0:bt,1:usb 2:wifi

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' Sends the test box text exactly as typed, with no address formatting.
        SendData(TestText.Text)
    End Sub
    '保存状态
    Dim userSn As String = "NullNull"
    ''' <summary>
    ''' Any value above 0 means the device settings were changed. Form1_Closing tests this to decide
    ''' whether to offer saving, and OpenFilePress sets it to 2000000 after each applied register
    ''' block.
    ''' </summary>
    Public userChangeDspData As UInteger = 0

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' The save prompt appears only when there are changes and the status label shows a
            ' successful connection. In every other case it goes straight to cancelling the close.
            If (userChangeDspData > 0 And LabelMsg.Text = DeviceStatusSuccess) Then
                ' CloseWindow is shown with closeTime = 5. When closeTime reads 0 after the dialog
                ' returns, the changes are saved. Any other value takes the "not saved" branch.
                closeTime = 5
                CloseWindow.ShowDialog()
                zDebug("Form1_Closing11111111111111111")
                Dim userDatFileName As String = "user\" & DeviceName & ".dat"
                Dim tempShort As UShort = 0
                If (closeTime = 0) Then
                    If (userChangeDspData > 0) Then
                        ' Before the local save, the device is told with message 0613 and a last
                        ' argument of 2. The "not saved" branch sends 1, and 0 is sent when there
                        ' were no changes.
                        SendData("0613 0 1 2")
                    Else
                        SendData("0613 0 1 0")
                    End If
                    If (Directory.Exists("user") = False) Then
                        zDebug("目录user不存在，马上创建")
                        Directory.CreateDirectory("user")
                    End If
                    Dim fileIndex As Short = 0
                    ' This picks the first free file name. If user\<DeviceName>.dat and
                    ' <DeviceName>0.dat both exist, the loop tries <DeviceName>0, then
                    ' <DeviceName>1, and stops at <DeviceName>1.dat.
                    While (File.Exists(Path.GetFullPath(userDatFileName)) = True)
                        userDatFileName = "user\" & DeviceName & fileIndex & ".dat"
                        fileIndex += 1
                    End While
                    zDebug("文件已经保存")
                    saveMain(userDatFileName)
                Else
                    If (userChangeDspData > 0) Then
                        SendData("0613 0 1 1")
                    Else
                        SendData("0613 0 1 0")
                    End If
                    zDebug("没有保存")
                End If
            End If

            ' The close is always cancelled here, so the window stays open. closeCount is set to
            ' 10 for whatever code reads it later.
            e.Cancel = True
            closeCount = 10
            zDebug("Form1_Closing")
        Catch ex As Exception
            zDebug("Form1_Closing异常：" & ex.ToString)
        End Try
    End Sub

    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        zDebug("Form1_Closed")
    End Sub

    '加载窗体后的参数
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If (testZhuangYong = 1) Then
            Me.Text += "内部测试专用"
        Else

        End If
        DeviceMcuIdSn.Text = "SN:" & DeviceMcuId
        TimerAll.Start()
        ' All controls and arrays are built before FormOn becomes 1 and before a connection mode
        ' is started.
        initSet()
        initDeviceSelect()
        initSpeakersSelect()
        initLanguage()
        initBtitle()

        initSystemSet()
        initSaveToMcu()

        initPreData()
        initReNamePre()
        initRoute()

        initBtBackgroundImage()
        initGain()
        initDelay()
        initVumeter()

        initPeq()
        initLimiter()
        initOut()

        FormOn = 1
        checkFile("Resources\save.save")
        ' The stored value "0", "1" or "2" matches the BtSet index for USB, WiFi or RS232.
        ' BtSet_Click writes "100" when every mode is unchecked, and that value starts no
        ' connection.
        Dim selectIndex As String = ReadSaveFile("SetConnectModeSelect")
        If (selectIndex = "0") Then
            '"USB连接"
            initUsb()
        ElseIf (selectIndex = "1") Then
            '"WiFi连接"
            initWiFi()
        ElseIf (selectIndex = "2") Then
            '"232连接"
            initRs232()
        End If
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        zDebug("Form1Resize:" & Me.Width.ToString & " " & Me.Height.ToString)
    End Sub

    '打开文件
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        zOpenFile.Filter = "dat Documents(*.dat)|*.dat|txt Documents(*.txt)|*.txt|rpc Documents(*.rpc)|*.rpc|RTF Documents(*.rtf)|*.rtf|All Files(*.*)|*.*"
        zOpenFile.ShowDialog()
    End Sub
    Private Sub zOpenFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles zOpenFile.FileOk
        OpenFileFuc(zOpenFile.FileName)
    End Sub
    Public openFileFlag As Integer = 0
    Private Sub OpenFileFuc(ByVal FileName As String)
        Try
            ' Before loading, the page at Btitle index 3 is highlighted and its group box shown,
            ' and the other title buttons are greyed.
            For i = 0 To UBound(Btitle)
                If (i = 3) Then
                    Btitle(i).BackColor = SystemColors.Highlight
                    showGroupBoxMain(i)
                Else
                    Btitle(i).BackColor = Color.FromArgb(255, 50, 50, 50)
                End If
            Next
            FileOpen(1, FileName, OpenMode.Input)
            usbToMcuRate = 1
            openFileFlag = 0
            ' Lines are read until the end of the file, or until OpenFilePress sets openFileFlag
            ' to 1 on a title or device mismatch. In that case the file is closed and nothing is
            ' synchronised.
            Do Until EOF(1)
                If (openFileFlag = 0) Then
                    OpenFilePress(Trim(LineInput(1)))
                Else
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)
            ' After a full load, the TongBu dialog is shown only if a USB HID device is detected.
            ' A live WiFi socket instead gets showTongBuSw = 2.
            If (HID.myDeviceDetected = True) Then
                openFileTongBu = 1
                TongBu.ShowDialog()
            End If
            If (mySocket Is Nothing = False) Then
                showTongBuSw = 2
            End If
        Catch ex As Exception
            ' Any exception, including one raised by OpenFilePress before its own Try, lands here.
            ' The rest of the file is then skipped.
            FileClose(1)
            zDebug("zOpenFile_FileOk异常：" & ex.ToString)
        End Try
    End Sub

    Private Sub OpenFilePress(ByVal data As String)
        If (data = "") Then
            zDebug("此行data是空")
            Exit Sub
        End If
        ' Each line has the form "HEX = v1 v2 ...", and only the text between the first and second
        ' "=" is used. For example, "10000 = 15 = <time>" yields "15". A line without "=", or with
        ' a key that is not hex, raises an error before the Try below.
        Dim dataSP() As String = Split(data, "=")
        Dim dataHex As UInteger = CUInt("&H" & Trim(dataSP(0)))
        Dim dataStr As String = Trim(dataSP(1))
        zDebug(dataHex & ":" & dataStr)
        Try
            ' Key &H30000 (the device ID) matches no case here and is ignored.
            Select Case (dataHex)
                Case &H20000
                    ' The stored window title must equal the current Me.Text exactly, or the load
                    ' is aborted.
                    If (dataStr = Text) Then
                    Else
                        openFileFlag = 1
                        MsgBox("File Error!")
                        Exit Sub
                    End If
                Case &H10000
                    ' The device header written by zPrintFile is DeviceNum, which is 15. This
                    ' check also accepts 14.
                    If (dataStr = "14" Or dataStr = "15") Then
                    Else
                        openFileFlag = 1
                        MsgBox("Device Error!")
                        Exit Sub
                    End If
                Case &H10001
                    For i As Integer = 0 To UBound(BtSet)
                        If (i = CDbl(dataStr)) Then
                            Continue For
                        End If
                    Next
                ' The &H10010 and &H10020 blocks only restore UI controls, one value per channel,
                ' and nothing is sent to the device for them.
                Case &H10010 To &H1001B
                    Dim RDSP() As String = Split(dataStr, " ")
                    For index As Integer = 0 To UBound(RDSP)

                        GainVolMaxNum(index).Value = Trim(RDSP(index))
                    Next
                Case &H10020 To &H1002B
                    Dim RDSP() As String = Split(dataStr, " ")
                    For index As Integer = 0 To UBound(RDSP)
                        If (Trim(RDSP(index)) = "1") Then
                            GainVolMaxBt(index).BackColor = Color.LimeGreen
                            GainVolMaxBt(index).Text = FontOn
                        Else
                            GainVolMaxBt(index).BackColor = SystemColors.Highlight
                            GainVolMaxBt(index).Text = FontOff
                        End If
                    Next
                ' Any key from 0 to &H8000 is a register block. Value i goes to address dataHex +
                ' i through ReDataExe, and the whole block is resent as "ADDR 0 COUNT values". For
                ' example, "0800 = 0 1 2 3 4 5 6 7" gives eight ReDataExe calls and sends "0800 0
                ' 8 0 1 2 3 4 5 6 7".
                Case &H0 To &H8000 '&H0000 ~ &H7FFF,$8000 = 32768
                    Dim RDSP() As String = Split(dataStr, " ")
                    For index As Integer = 0 To UBound(RDSP)
                        ReDataExe(dataHex + index, Trim(RDSP(index)))
                    Next
                    If (dataHex = &H368) Then
                        ' A block stored under &H368 is sent to the device under address 1556,
                        ' formatted as "0614".
                        SendData(String.Format("{0:X4}", 1556) & " 0 " & Conversion.Hex(RDSP.Length) & " " & dataStr)
                    Else
                        SendData(String.Format("{0:X4}", dataHex) & " 0 " & Conversion.Hex(RDSP.Length) & " " & dataStr)
                    End If
                    userChangeDspData = 2000000
                Case Else
            End Select
        Catch ex As Exception
            zDebug("OpenFilePress异常：" & ex.ToString)
        End Try
    End Sub

    '保存文件
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        zSaveFile.Filter = "dat Documents(*.dat)|*.dat|txt Documents (*.txt)|*.txt|rpc Documents(*.rpc)|*.rpc|RTF Documents(*.rtf)|*.rtf|Others(*.*)|*.*"
        ' The suggested file name joins the device name and the device ID.
        zSaveFile.FileName = DeviceName & DeviceMcuId
        zSaveFile.ShowDialog()
    End Sub
    Private Sub zSaveFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles zSaveFile.FileOk
        saveMain(zSaveFile.FileName)
    End Sub


    Private Sub saveMain(ByVal FileName As String)
        ' Output mode creates or truncates the file. The Finally block releases file number 1 even
        ' if writing fails.
        FileOpen(1, FileName, OpenMode.Output)
        Try
            zPrintFile()
        Finally
            FileClose(1)
        End Try
    End Sub
    Private Sub zPrintFile()
        ' The three header lines are checked on load in a fixed way. 30000 is ignored, 20000 must
        ' match the window title, and 10000 must carry the device number.
        PrintLine(1, "30000 = " & DeviceMcuId)
        PrintLine(1, "20000 = " & Me.Text)
        PrintLine(1, "10000 = " & DeviceNum.ToString & " = " & Now)


        Dim data As String = " ="
        Dim tempInt As Integer
        For index As Integer = &H10010 To &H1001B
            data += " " & GainVolMaxNum(index - &H10010).Value.ToString
        Next
        ' "{0:X4}" sets a minimum width, so &H10010 prints as "10010". CUInt("&H10010") reads it
        ' back unchanged.
        PrintLine(1, String.Format("{0:X4}", &H10010) & data)
        data = " ="
        For index As Integer = &H10020 To &H1002B
            If (GainVolMaxBt(index - &H10020).BackColor = Color.LimeGreen) Then
                data += " 1"
            Else
                data += " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", &H10020) & data)
        '&H800 (2048) ~ &H8BF (2239)
        data = " ="
        tempInt = 0
        ' The 192 route levels are written eight per line, keyed by the first address of each
        ' group. For example, when index reaches &H807 the line "0800 = v0..v7" is printed, giving
        ' 24 lines in total.
        For index As Integer = &H800 To &H8BF
            data += " " & RouteVol(index - &H800).Value.ToString
            tempInt += 1
            If (tempInt = 8) Then
                PrintLine(1, String.Format("{0:X4}", index - 7) & data)
                data = " ="
                tempInt = 0
            End If
        Next
        If (tempInt <> 0) Then
        End If

        '&H900 (2304) ~ &H9BF (2495)
        data = " ="
        tempInt = 0
        For index As Integer = &H900 To &H9BF
            ' A route counts as on whenever its button text is anything other than FontOff.
            If (RouteBt(index - &H900).Text = FontOff) Then
                data += " 0"
            Else
                data += " 1"
            End If
            tempInt += 1
            If (tempInt = 8) Then
                PrintLine(1, String.Format("{0:X4}", index - 7) & data)
                data = " ="
                tempInt = 0
            End If
        Next
        If (tempInt <> 0) Then
        End If
        data = " ="
        ' The 12 channel gains go under &H1020, and the thirteenth gain box goes alone under
        ' &H369.
        For index As Integer = &H1020 To &H102B
            data += " " & GainText(index - &H1020).Text
        Next
        PrintLine(1, String.Format("{0:X4}", &H1020) & data)
        PrintLine(1, String.Format("{0:X4}", &H369) & " = " & GainText(12).Text)

        data = " ="
        For index As Integer = &H1030 To &H103B
            ' Mute and phase states are read from button colours, where LimeGreen means 1. These
            ' flags are therefore only as accurate as the colours the UI sets.
            If (GainMuteBt(index - &H1030).BackColor = Color.LimeGreen) Then
                data += " 1"
            Else
                data += " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", &H1030) & data)
        data = " ="
        If (GainMuteBt(12).BackColor = Color.LimeGreen) Then
            data += " 1"
        Else
            data += " 0"
        End If
        PrintLine(1, String.Format("{0:X4}", &H36A) & data)
        data = " ="
        For index As Integer = &H1040 To &H104B
            If (GainOutPhase(index - &H1040).BackColor = Color.LimeGreen) Then
                data += " 1"
            Else
                data += " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", &H1040) & data)

        data = " ="
        For index As Integer = &H1050 To &H105B
            ' The 12 delay times are stored in milliseconds, as held in DelayTimeMs, whatever unit
            ' the delay labels display.
            data += " " & DelayTimeMs(index - &H1050).ToString
        Next
        PrintLine(1, String.Format("{0:X4}", &H1050) & data)

        'delay end,limiter config
        For index As Integer = 0 To &H3
            ' Limiter blocks are three values each (threshold, attack, release) and laid out back
            ' to back from &H44. For example, channel 2 goes to 2*3+&H44 = &H4A, and the four
            ' channels fill &H44..&H4F. Channels 4..7 use the same layout from &H744.
            data = " = " & LimiterThresholdValue(index).ToString & " " & LimiterAttackTimeValue(index).ToString & " " & LimiterReleaseValue(index).ToString
            PrintLine(1, String.Format("{0:X4}", index * 3 + &H44) & data)
        Next
        For index As Integer = &H4 To &H7
            data = " = " & LimiterThresholdValue(index).ToString & " " & LimiterAttackTimeValue(index).ToString & " " & LimiterReleaseValue(index).ToString
            PrintLine(1, String.Format("{0:X4}", (index - &H4) * 3 + &H744) & data)
        Next
        ' This loop builds data for channels 8..11 but prints nothing, so these limiter settings
        ' are not saved.
        For index As Integer = &H8 To &HB 'cause mcu can only save 15 so &HB is not be sendData
            data = " = " & LimiterThresholdValue(index).ToString & " " & LimiterAttackTimeValue(index).ToString & " " & LimiterReleaseValue(index).ToString
        Next

        For index As Integer = 0 To &H3
            ' Crossover blocks are four values each (HP frequency, HP filter number, LP frequency,
            ' LP filter number) starting at &H50. For example, channel 1 goes to &H54, and the
            ' range ends at &H5F, just before the EQ area.
            data = " = " & OutPeqDataHPFc(index).ToString & " " & OutPeqDataHPFilterNum(index).ToString & " " & OutPeqDataLPFc(index).ToString & " " & OutPeqDataLPFilterNum(index).ToString
            PrintLine(1, String.Format("{0:X4}", index * 4 + &H50) & data)
        Next
        For index As Integer = &H4 To &H7
            data = " = " & OutPeqDataHPFc(index).ToString & " " & OutPeqDataHPFilterNum(index).ToString & " " & OutPeqDataLPFc(index).ToString & " " & OutPeqDataLPFilterNum(index).ToString
            PrintLine(1, String.Format("{0:X4}", (index - &H4) * 4 + &H750) & data)
        Next
        For index As Integer = &H8 To &HB 'cause mcu can only save 15 so &HB is not be sendData
            data = " = " & OutPeqDataHPFc(index).ToString & " " & OutPeqDataHPFilterNum(index).ToString & " " & OutPeqDataLPFc(index).ToString & " " & OutPeqDataLPFilterNum(index).ToString
        Next
        '&H60 + &H60 * channel, peq ch[0-7] and out ch[8-11]
        For channel As Integer = 0 To &H7
            ' Each EQ band is six values: enable, Fc, Q, gain, type and PingZhi. Only bands 0..15
            ' are written, so a channel takes 16*6 = &H60 addresses. For example, channel 1 band 2
            ' goes to 2*6+&H60+&H60 = &HCC, and channel 7 band 15 ends at &H35F. Bands 16..30 are
            ' not saved.
            For index As Integer = 0 To &H1E
                data = " ="
                If (OutPeqCheckBox(channel, index)) Then
                    data += " 1"
                Else
                    data += " 0"
                End If
                data += " " & OutPeqDataFc(channel, index).ToString & " " & OutPeqDataQ(channel, index).ToString & " " & OutPeqDataGain(channel, index).ToString & " " & OutPeqEqType(channel, index).ToString
                If (OutPeqDataPingZhi(channel, index)) Then
                    data += " 1"
                Else
                    data += " 0"
                End If
                If (index < &H10) Then
                    PrintLine(1, String.Format("{0:X4}", index * 6 + &H60 + &H60 * channel) & data)
                Else
                End If
            Next
        Next
        ' As with the limiters, data for channels 8..11 is built here but never printed.
        For channel As Integer = &H8 To &HB 'cause mcu can only save 15 so &B is not be sendData
            For index As Integer = 0 To &H1E
                data = " ="
                If (OutPeqCheckBox(channel, index)) Then
                    data += " 1"
                Else
                    data += " 0"
                End If
                data += " " & OutPeqDataFc(channel, index).ToString & " " & OutPeqDataQ(channel, index).ToString & " " & OutPeqDataGain(channel, index).ToString & " " & OutPeqEqType(channel, index).ToString
                If (OutPeqDataPingZhi(channel, index)) Then
                    data += " 1"
                Else
                    data += " 0"
                End If
            Next
        Next
        data = " ="
        ' The eight bypass flags go right after the last EQ block, under &H360.
        For index As Integer = &H360 To &H367
            data += " " & OutPeqBypass(index - &H360).ToString
        Next
        PrintLine(1, String.Format("{0:X4}", &H360) & data)
    End Sub

    '关闭软件
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Indices 0, 1 and 2 stand for USB, WiFi and RS232. These indices are the values stored under
    ''' SetConnectModeSelect.
    ''' </summary>
    Private BtSet(2) As ToolStripMenuItem
    Private BtDevice(1) As ToolStripMenuItem
    Private BtLanguage(1) As ToolStripMenuItem

    Private Sub initSet()
        BtSet(0) = MenuSetUSB
        BtSet(1) = MenuSetWiFi
        BtSet(2) = MenuSetRS232
        For i = 0 To UBound(BtSet)
            AddHandler BtSet(i).Click, AddressOf BtSet_Click
        Next
    End Sub

    ''' <summary>
    ''' The clicked item is found by comparing hash codes. Clicking the checked mode unchecks it,
    ''' closes that link and disables searching. Clicking another mode closes the other two links
    ''' before starting the new one. The port name box is visible only for RS232.
    ''' </summary>
    Private Sub BtSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 0 To UBound(BtSet)
            If (sender.GetHashCode = BtSet(i).GetHashCode) Then
                If (BtSet(i).Checked = True) Then
                    BtSet(i).Checked = False
                    ' "100" matches no branch in Form1_Load, so no connection starts on the next
                    ' launch.
                    WriteSaveFile("SetConnectModeSelect", "100")
                    SearchBt.Enabled = False
                    If (i = 0) Then
                        usbClose()
                    ElseIf (i = 1) Then
                        WiFiClose()
                    Else
                        Rs232Close()
                    End If
                Else
                    BtSet(i).Checked = True
                    WriteSaveFile("SetConnectModeSelect", i.ToString)
                    If (i = 0) Then
                        WiFiClose()
                        Rs232Close()
                        initUsb()
                        portnamebox.Visible = False
                    ElseIf (i = 1) Then
                        usbClose()
                        Rs232Close()
                        initWiFi()
                        portnamebox.Visible = False
                    Else
                        usbClose()
                        WiFiClose()
                        initRs232()
                        portnamebox.Visible = True
                    End If
                End If
            Else
                BtSet(i).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the index of the first checked mode. When none is checked it returns 0, the same as
    ''' USB.
    ''' </summary>
    Private Function getSetNum()
        Dim setNum As Short = 0
        For i As Integer = 0 To UBound(BtSet)
            If (BtSet(i).Checked = True) Then
                setNum = i
                Exit For
            End If
        Next
        Return setNum
    End Function
    Private Sub initDeviceSelect()
        ' Device0 and Device1 share one click handler, BtDevice_Click.
        BtDevice(0) = Device0
        BtDevice(1) = Device1
        For i = 0 To UBound(BtDevice)
            AddHandler BtDevice(i).Click, AddressOf BtDevice_Click
        Next
    End Sub

End Class
