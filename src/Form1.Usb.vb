' Runs a USB HID link to a DSP device and also writes a default bilingual settings file. initUsb
' configures HID and starts a search thread. Once a device is found, showDataLabelMsg starts a
' sender thread and TimerV on the UI thread. SendData queues text packets in usbToMcuData, and
' usbSendData passes them one at a time to SendData2. SendData2 packs each packet into
' HID.outputReportBuffer and starts readFuc, which waits on HID.transferInProgress and hands
' replies to showRdataTure for per-address handling. SendDataOkFlag is shared by these threads and
' lets only one packet be in flight; usbClose stops the whole chain.
Imports System.IO.Ports
Imports System.Math
Imports System.Text
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Writes a fresh Resources\save.save of key=value lines, overwriting any existing file. Most
    ''' values are an "English/Chinese" pair keyed by a control name or a message key. The path is
    ''' relative to the process's current directory. If the folder is missing or the write fails,
    ''' the exception is only logged.
    ''' </summary>
    Private Sub initSaveFile()
        Try
            Using file As New System.IO.StreamWriter("Resources" & "\" & "save.save")

                file.WriteLine("Language=English") '默认是英文
                file.WriteLine("sysSetPre1.Text=Meeting/会议")
                file.WriteLine("sysSetPre2.Text=Perform/商演")
                file.WriteLine("sysSetPre3.Text=Monitor/监听")
                file.WriteLine("sysSetPre4.Text=Music/音乐")
                ' i runs 4 to 7, which gives the keys sysSetPre5 to sysSetPre8 with user numbers 1
                ' to 4. For example, i = 4 writes "sysSetPre5.Text=User Pre1/用户预设1".
                For i As Integer = 4 To 7
                    file.WriteLine("sysSetPre" & i + 1 & ".Text=" & "User Pre" & (i - 3) & "/用户预设" & (i - 3))

                Next

                file.WriteLine("sysSetPre9.Text=Last Data/上一次数据")

                file.WriteLine("sysResetBt.Text=RESET/复位")
                file.WriteLine("sysHighResetBt.Text=Advanced RESET/高级复位")

                file.WriteLine("FileToolStripMenuItem.Text=File(&F)/文件(&F)")
                file.WriteLine("OpenToolStripMenuItem.Text=Open/打开")
                file.WriteLine("SaveToolStripMenuItem.Text=Save To PC/保存到电脑")
                file.WriteLine("saveToDeviceToolStripTextBox.Text=Save To Device/保存到设备")
                file.WriteLine("ExitToolStripMenuItem.Text=Exit/退出")

                file.WriteLine("SetToolStripMenuItem.Text=Setting(&S)/连接设置(&S)")
                file.WriteLine("SetConnectModeSelect=0")  '0表示USB,1表示串口 2表示网络连接
                file.WriteLine("DeviceToolStripMenuItem.Text=Devices(&D)/设备选择(&D)")
                file.WriteLine("BtDeviceSelect=0")
                file.WriteLine("SpeakerToolStripMenuItem.Text=Speakers(&Y)/音箱选择(&Y)")
                file.WriteLine("HQSeriesToolStripMenuItem.Text=HQ Series/HQ系列")
                file.WriteLine("HVSSeriesToolStripMenuItem.Text=HVS Series/HVS系列")
                file.WriteLine("PRSeriesToolStripMenuItem.Text=PR Series/PR系列")
                file.WriteLine("QSeriesToolStripMenuItem.Text=Q Series/Q系列")
                file.WriteLine("TSeriesToolStripMenuItem.Text=T Series/T系列")
                file.WriteLine("LanguageToolStripMenuItem.Text=Language(&L)/语言(&L)")
                file.WriteLine("LanguageEng.Text=English/英文")
                file.WriteLine("LanguageChn.Text=Chinese/中文")
                file.WriteLine("HelpToolStripMenuItem.Text=Help(&H)/帮助(&H)")
                file.WriteLine("AboutToolStripMenuItem.Text=About/关于")

                file.WriteLine("GroupBox1.Text=Connected Status/连接状态")

                file.WriteLine("FontDeviceStatusSuccess=Usb Connected/USB线已连接")
                file.WriteLine("DeviceStatusSuccess=Device Connected/设备连接成功")
                file.WriteLine("FontDeviceLink=Link/联调")
                file.WriteLine("FontDeviceStatusError=The product model you selected does not match the software name!/您选择的产品型号与软件名称不一致！")
                file.WriteLine("FontDeviceStatusSearch=Searching Device.../正在搜索设备...")

                file.WriteLine("BtPanel.Text=Factory/工厂模式")
                file.WriteLine("BtSystemset.Text=System/系统设置")
                file.WriteLine("BtRoute.Text=Route/路由")
                file.WriteLine("BtGain.Text=Gain/增益")
                file.WriteLine("BtDelay.Text=Delay/延时")
                file.WriteLine("BtVumeter.Text=Vumeter/电平监控")
                file.WriteLine("BtTestMode.Text=Test Mode/测试模式")

                file.WriteLine("Label60.Text=Input Link：/Input同步设置：")
                file.WriteLine("Label62.Text=Output Link：/Output同步设置：")
                file.WriteLine("EqTiShi.Text=Left key: frequency/gain, Right Key: Q/按住左键调频率和增益，按住右键调Q值")

                file.WriteLine("GroupBox61.Text=Situational Model/情景模式")
                file.WriteLine("GroupBox56.Text=User Defined/自定义")


                file.WriteLine("FontSearchBt=Search Device/搜索设备")
                file.WriteLine("FixDeviceIdBt.Text=Change/修改")
                file.WriteLine("GroupBox47.Text=Change Device ID/修改当前设备的ID")

                file.WriteLine("Label695.Text=Minute/分钟")
                file.WriteLine("CheckBoxAutoStandbySw.Text=Auto Standby：/自动待机时间：")
                file.WriteLine("CheckBoxAutoPowerOnSw.Text=Auto Power On/有信号自动开机")
                file.WriteLine("Label693.Text=Value/实时参考值")
                file.WriteLine("CheckBox14.Text=PowerOn LED OFF/开机关灯")
                file.WriteLine("CheckBox15.Text=Standby LED OFF/待机关灯")
                file.WriteLine("CheckBox46.Text=DA EQ/动态EQ")
                file.WriteLine("CheckBoxAuoMute.Text=Auto Mute/自动静音")
                file.WriteLine("CheckBoxWhiteNoiseTest.Text=White Noise Test/白噪音测试")

                file.WriteLine("Label244.Text=Main Source：/信号输入：")

                file.WriteLine("Label696.Text=ID Max：/可搜索ID号的最大值：")


                file.WriteLine("FontOn=ON/开")
                file.WriteLine("FontOff=OFF/关")
                file.WriteLine("FontValueMax=Already Max/已是最大")
                file.WriteLine("FontValueMin=Already Min/已是最小")

                file.WriteLine("Label564.Text=Delay Unit/延时单位")
                file.WriteLine("FontDelayMs=(ms)/(毫秒)")
                file.WriteLine("FontDelayMetres=(m)/(米)")
                file.WriteLine("FontDelayFeet=(ft)/(英尺)")
                file.WriteLine("sysDelayUnit.Items(0)=Millisecond/时间(毫秒)")
                file.WriteLine("sysDelayUnit.Items(1)=Metres/距离(米)")
                file.WriteLine("sysDelayUnit.Items(2)=Feet/距离(英尺)")


                file.WriteLine("Label268.Text=Highpass Filter/高通(低切)")
                file.WriteLine("Label267.Text=Lowpass Filter/低通(高切)")
                file.WriteLine("Label264.Text=Frequency/中心频率(Hz)")
                file.WriteLine("Label265.Text=Q/Q值")
                file.WriteLine("Label266.Text=Gain/增益(dB)")
                file.WriteLine("Label86.Text=Type/类型")
                file.WriteLine("PeqEqPingZhiCheckText=Bypass/平直")
                file.WriteLine("Button105.Text=Reset All PEQs/复位所有均衡")
                file.WriteLine("Button104.Text=All PEQs Bypass/全部均衡平直")

                file.WriteLine("Label186.Text=Limiter/限幅器")
                file.WriteLine("Label185.Text=Threshold(dBu)/门限值(dBu)")
                file.WriteLine("Label187.Text=Attack Time(ms)/启动时间(ms)")
                file.WriteLine("Label188.Text=Release(ms)/释放时间(ms)")

                file.WriteLine("BtResetAllPeqMsgBoxMsg=Reset All PEQs to Flat?/拉平所有的均衡段？")
                file.WriteLine("BtResetAllPeqMsgBoxTitle=Message/消息")

                file.WriteLine("setResetMsgBoxTitle=Message/消息")
                file.WriteLine("setResetMsgBoxMsg=Reset All?/设置机器复位？")

                file.WriteLine("setWiFiMsgBoxTitle=Message/消息")
                file.WriteLine("setWiFiMsgBoxMsg=Change machine WiFi name and password?/修改机器WiFi名称和密码？")

                file.WriteLine("setPowerMsgBoxTitle=Message/消息")
                file.WriteLine("setPowerMsgBoxMsg=Do you need to power off?/是否需要关机？")

                file.WriteLine("setPreMsgBoxTitle=Message/消息")
                file.WriteLine("setPreMsgBoxMsg=Set /设置")

                file.WriteLine("setRoutePreMsgBoxTitle=Warning/警告")
                file.WriteLine("setRoutePreMsgBoxMsg=Apply matrix changes?/是否应用矩阵更改？")

                file.WriteLine("FontTongBu=Synchronizing/正在同步")
                file.WriteLine("FontReName=ReName/重命名")

                file.WriteLine("ReName.Text=ReName/重命名")
                file.WriteLine("ReName.ButtonOk.Text=OK/确定")
                file.WriteLine("ReName.ButtonCance.Text=Cancel/取消")

                file.WriteLine("closeWindow.Label2.Text=Do you want to save the data?/是否保存数据？")
                file.WriteLine("closeWindow.ButtonOk.Text=Yes/是")
                file.WriteLine("closeWindow.ButtonCance.Text=No/否")

                file.WriteLine("Lock.Label1Text0=Please enter 4 bit passwords:/请输入4位密码：")
                file.WriteLine("Lock.Label1Text1=Locked,Please enter passwords:/已锁定，请输入密码解锁：")
                file.WriteLine("Lock.ChangePassWordBtText=Change PassWord/修改密码")
                file.WriteLine("Lock.Label2Text=Please enter old passwords:/请输入原密码：")
                file.WriteLine("Lock.Label3Text=Please enter new passwords:/请输入新密码：")

                file.WriteLine("ButtonABbridge.Text=Bridge/桥接")
                file.WriteLine("ButtonCDbridge.Text=Bridge/桥接")

                ' Writes one line per DeviceListName slot, with its 1-based number in both halves;
                ' i = 0 writes "DeviceListName(0)=1/1". The number of lines follows the array's
                ' current upper bound.
                For i As Integer = 0 To UBound(DeviceListName)
                    file.WriteLine("DeviceListName(" & i & ")=" & i + 1 & "/" & i + 1)

                Next

                ' These last keys hold single values with no English/Chinese split.
                file.WriteLine("testModeSn=hivipro")
                file.WriteLine("userSn=NullNull")
                file.WriteLine("Test=Off")

            End Using
        Catch ex As Exception
            zDebug("initWriteSaveData异常:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only while usbRunStatus is True, so a second call does nothing. Clearing usbRunStatus
    ''' also ends usbSearchDevice's loop at its next check.
    ''' </summary>
    Private Sub usbClose()

        Try
            If usbRunStatus = True Then
                TimerV.Stop()
                usbRunStatus = False

                HID.CloseCommunications()
                LabelMsg.Text = FontDeviceStatusSearch
                LabelMsg.ForeColor = Color.Black

                ' These device-only actions stay disabled until a successful connection and
                ' ReDataCmdExe's handshake enable them again.
                saveToDeviceToolStripTextBox.Enabled = False
                FixDeviceIdBt.Enabled = False


                ' Abort ends the search thread even if it is inside a pass of its loop rather than
                ' at the usbRunStatus check.
                If usbSearchDeviceThread IsNot Nothing Then
                    usbSearchDeviceThread.Abort()
                End If
            End If
        Catch ex As Exception
            zDebug("usbClose异常：" & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Points HID at vendor 0483 and product 5750, given as hex strings. It hands HID this form's
    ''' window handle and the form itself as its synchronizing object, then starts HID and the
    ''' search thread. DeviceID restarts at 0.
    ''' </summary>
    Private Sub initUsb()
        Try

            SearchBt.Enabled = True

            DeviceID = 0

            FrmMy = Me
            HID.FrmMyHandle = Handle
            HID.MeISynchronizeInvoke = Me

            HID.VendorID = "0483"
            HID.ProductID = "5750"

            HID.Startup()

            ' Must be set before the thread starts, because usbSearchDevice leaves its loop at
            ' once while usbRunStatus is False.
            usbRunStatus = True


            usbSearchDeviceThread = New Threading.Thread(AddressOf usbSearchDevice)
            usbSearchDeviceThread.Start()
        Catch ex As Exception
            zDebug("异常：" & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on its own thread and loops with no sleep for as long as usbRunStatus stays True.
    ''' </summary>
    Private Sub usbSearchDevice()

        While usbRunStatus = True
            ' A new search waits until the last sender has seen the link close and ended: one
            ' sender at a time, and its last step (stopping TimerV) comes before the new start.
            If (Not HID.myDeviceDetected) AndAlso (usbSendDataThread Is Nothing OrElse Not usbSendDataThread.IsAlive) Then
                ' A search happens only when searchCount is 0. Setting it to 10 holds off further
                ' searches until it is 0 again, and this loop never lowers it.
                If searchCount = 0 Then
                    searchCount = 10
                    ' On the UI thread, as every control here: Mono's timer list is not shared
                    ' safely with another thread, and the UI loop ended on it.
                    Invoke(New MethodInvoker(AddressOf TimerV.Stop))
                    ' On success, showDataLabelMsg runs on the UI thread and starts the sender. On
                    ' failure, the search text is shown and clearVlevel runs here on the search
                    ' thread.
                    If HID.FindTheHid() Then
                        Invoke(New showStrData(AddressOf showDataLabelMsg), FontDeviceStatusSuccess)
                    Else
                        Invoke(New showStrData(AddressOf showDataLabelMsg), FontDeviceStatusSearch)
                        clearVlevel()
                    End If

                End If

            End If

        End While

    End Sub

    ''' <summary>
    ''' Called on the UI thread with one of the status texts. Only an exact match with
    ''' FontDeviceStatusSuccess is treated as a connection; any other text counts as still
    ''' searching.
    ''' </summary>
    Private Sub showDataLabelMsg(ByRef msg As String)
        LabelMsg.Text = msg
        zDebug("设备状态:" & msg)

        If msg = FontDeviceStatusSuccess Then
            LabelMsg.ForeColor = Color.LimeGreen
            ' With usbToMcuCount at 0 and SendDataOkFlag at 1, the new sender can put out its
            ' first packet at its next check.
            usbSendDataThread = New Threading.Thread(AddressOf usbSendData)
            usbSendDataThread.Start()

            SendDataOkFlag = 1

            usbToMcuRate = 1
            usbToMcuCount = 0
            TimerV.Start()
            saveToDeviceToolStripTextBox.Enabled = True

            SearchDeviceFuc()

        Else
            ' Every second non-success message is red and the others black, so repeated search
            ' messages flash. Calls 1, 2, 3 give counts 1, 0 (red), 1.
            countForMsgFlash += 1
            If countForMsgFlash = 2 Then
                countForMsgFlash = 0
                LabelMsg.ForeColor = Color.Red
            Else
                LabelMsg.ForeColor = Color.Black
            End If
            saveToDeviceToolStripTextBox.Enabled = False
            ' While a TongBu window is open, sets showTongBuSw to 2, the same value usbSendData
            ' and readFuc set when a transfer ends.
            If My.Application.OpenForms.Item("TongBu") IsNot Nothing Then
                zDebug("TongBu已经打开，马上关闭")
                showTongBuSw = 2

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sends one packet at a time. A packet goes only when usbToMcuCount is 0 and SendDataOkFlag is
    ''' 1. The flag goes back to 1 in showRdataTure after a reply has been handled, and also after
    ''' a read timeout or a failed send.
    ''' </summary>
    Private Sub usbSendData()
        While HID.myDeviceDetected = True
            ' usbToMcuCount is reloaded with usbToMcuRate at each pass. This loop never lowers it,
            ' so the next pass waits until it is back at 0.
            If (usbToMcuCount = 0) Then
                usbToMcuCount = usbToMcuRate
                If usbToMcuData.Count = 0 Then
                    ' Asked on the UI thread and only while a file's data goes out: under Mono,
                    ' reading OpenForms here while a dialog opens or closes throws, and this thread
                    ' has no Catch.
                    If openFileTongBu = 1 AndAlso CBool(Invoke(New Func(Of Boolean)(Function() My.Application.OpenForms.Item("TongBu") IsNot Nothing))) Then
                        If openFileTongBu = 1 Then
                            openFileTongBu = 0
                            showTongBuSw = 2
                        End If
                    Else

                    End If

                    ' With nothing queued and AlwaysSendCheckBox ticked, a poll goes out instead.
                    ' For DeviceID 3 it reads "3 0000 01 01 00": address 0000, command byte 01,
                    ' one value of 0.
                    If AlwaysSendCheckBox.Checked = True Then
                        If SendDataOkFlag = 1 Then
                            SendDataOkFlag = 0
                            SendData2(CStr(CUInt(DeviceID)) & " 0000 01 01 00")
                        End If
                    End If

                Else
                    ' Sends the head of the queue and then drops it, even when SendData2 failed
                    ' inside. SendData2's Catch reopens the flag, so a bad entry is skipped rather
                    ' than retried.
                    If SendDataOkFlag = 1 Then
                        SendDataOkFlag = 0
                        SendData2(CStr(usbToMcuData(0)))
                        usbToMcuData.RemoveAt(0)
                    End If
                End If
            End If

        End While
        ' Reached once the device is no longer detected. On the UI thread, as above, unless the
        ' window is already gone (the exit closes USB too).
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf TimerV.Stop))
    End Sub

    ''' <summary>
    ''' Invoked by readFuc on the UI thread after a transfer error has closed USB.
    ''' </summary>
    Private Sub OpenMsgBox()
        MsgBox("Error!")
    End Sub

    ''' <summary>
    ''' Opens TongBu only if no form of that name is already open.
    ''' </summary>
    Private Sub OpenTongBu()

        Try
            If My.Application.OpenForms.Item("TongBu") IsNot Nothing Then
                zDebug("TongBu已经打开")
            Else
                zDebug("TongBu没有打开")
                ' ShowDialog blocks until the window closes, so Label2 is set only after that.
                TongBu.ShowDialog()
                TongBu.Label2.Text = "5"
            End If
        Catch ex As Exception
            zDebug("OpenTongBu异常:" & ex.ToString)
        End Try

    End Sub

    Private Sub closeTongBu()
        Try
            TongBu.Close()
        Catch ex As Exception
            zDebug("closeTongBu异常:" & ex.ToString)
        End Try

    End Sub

    '用usb发送
    Public Sub SendData(ByVal s As String)
        ' s is "AAAA CC NN v1 v2 …" with a 4-hex-digit address, a hex command byte, a hex value
        ' count and the values. Nothing is sent while FormOn is not 1.
        If FormOn <> 1 Then
            Exit Sub
        End If
        zDebug("SendData:" & s)

        If HID.myDeviceDetected Then

            ' The device ID is prefixed in decimal, so DeviceID 3 and s "0102 00 01 1.5" queue "3
            ' 0102 00 01 1.5".
            usbToMcuData.Add(CStr(CUInt(DeviceID)) & " " & s)
            ' With several devices, the same packet is also queued for each device whose button in
            ' the current connection's row is LimeGreen. The current ID is skipped so it is not
            ' queued twice.
            If DeviceList.Count > 1 Then
                For i As Int32 = 0 To DeviceList.Count - 1
                    If CType(DeviceListBtLianTiaoAll(CurrentConnectIndex)(i).BackColor, Color) = Color.LimeGreen Then
                        If DeviceIdIndex(i) <> DeviceID Then
                            usbToMcuData.Add(CStr(CUInt(DeviceIdIndex(i))) & " " & s)
                        End If
                    End If

                Next

            End If


        End If

        ' The WiFi and serial copies go to Rs232TxData without the device ID prefix.
        If mySocket IsNot Nothing Then
            If WiFiRxStop = False Then
                Rs232TxData.Add(s)
                System.Threading.Thread.Sleep(50)
            End If
        End If

        '串口
        If PortConnect = True Then
            Rs232TxData.Add(s)
            System.Threading.Thread.Sleep(1)
        End If
    End Sub

    ''' <summary>
    ''' Takes its input from sendDataTemp, which must be set before the call; being parameterless,
    ''' it fits a plain delegate or thread start.
    ''' </summary>
    Private Sub writeFuc()
        SendData1(sendDataTemp)
    End Sub

    ''' <summary>
    ''' Both this and showSendText write Test1. The sent text shown first is then replaced by the
    ''' byte dump in SendData1 and SendData2.
    ''' </summary>
    Private Sub showWdataTest(ByRef msg As String)
        Test1.Text = msg
    End Sub

    Private Sub showSendText(ByRef msg As String)
        Test1.Text = msg
    End Sub

    ''' <summary>
    ''' Packs a packet whose first field is the 4-hex-digit address, with no device ID. It then
    ''' shifts the bytes up one place so the layout matches SendData2, with the DeviceID at index 1.
    ''' </summary>
    Public Sub SendData1(ByVal data As String)
        Try
            If (HID.myDeviceDetected) Then

                If AlwaysSendCheckBox.Checked = False Then
                    zDebug("PC发送的数据是：" & data)
                    Invoke(New showWdata(AddressOf showSendText), data)
                End If

                Dim myString() As String
                myString = Split(data, " ")

                Dim Temp As Single

                Dim temp8() As Byte

                ' Clears the buffer so bytes left over from a longer earlier packet are not sent.
                For k As Integer = 0 To UBound(HID.outputReportBuffer) - 1
                    HID.outputReportBuffer(k) = 0
                Next

                HID.outputReportBuffer(1) = Convert.ToByte(Mid(myString(0), 1, 2), 16)
                HID.outputReportBuffer(2) = Convert.ToByte(Mid(myString(0), 3, 2), 16)

                HID.outputReportBuffer(3) = Convert.ToByte(myString(1), 16)
                HID.outputReportBuffer(4) = Convert.ToByte(myString(2), 16)


                ' Each value is a Single written as 4 bytes in the machine's byte order, starting
                ' at index 5. The count in index 4 must fit the buffer, or the write throws and is
                ' only logged.
                For i As Integer = 0 To HID.outputReportBuffer(4) - 1

                    Temp = CSng(myString(3 + i))
                    temp8 = BitConverter.GetBytes(Temp)
                    For j As Int32 = 0 To UBound(temp8)

                        HID.outputReportBuffer(5 + i * 4 + j) = temp8(j)

                    Next

                Next

                '测试代码
                If AlwaysSendCheckBox.Checked = False Then
                    Dim SendString As String
                    SendString = ""
                    For i As Integer = 1 To UBound(HID.outputReportBuffer)
                        SendString = SendString & i & ": " & HID.outputReportBuffer(i).ToString & vbNewLine

                    Next
                    Invoke(New showWdata(AddressOf showWdataTest), SendString)
                End If

                ' Moves bytes 1 to UBound-1 up one place and drops the last byte. For "0102 00 01
                ' 1.5", index 1 = 01, 2 = 02, 3 = 00, 4 = 01 and 5–8 = 00 00 C0 3F. This becomes 2
                ' = 01, 3 = 02, 4 = 00, 5 = 01 and 6–9 = the float, and index 1 then takes
                ' DeviceID. Index 0 stays 0.
                Dim h As UInt16
                h = UBound(HID.outputReportBuffer)
                For k As Integer = 2 To UBound(HID.outputReportBuffer)
                    HID.outputReportBuffer(h) = HID.outputReportBuffer(h - 1)
                    h = h - 1
                Next


                HID.outputReportBuffer(1) = CByte(DeviceID)

                ' Unlike SendData2, this path leaves SendDataOkFlag unchanged.
                HID.WriteAndReadReports()


                Dim readFucThread = New Threading.Thread(AddressOf readFuc)
                readFucThread.Start()


            End If
        Catch ex As Exception
            zDebug("SendData1异常：" & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' data is "ID AAAA CC NN v1 …", with the ID in decimal and the rest in hex. The layout is
    ''' index 1 = ID, 2–3 = address high/low, 4 = command, 5 = value count, and Singles from 6.
    ''' </summary>
    Public Sub SendData2(ByVal data As String)

        Try

            If (HID.myDeviceDetected) Then

                If AlwaysSendCheckBox.Checked = False Then
                    zDebug("PC发送的数据是：" & data)
                    Invoke(New showWdata(AddressOf showSendText), data)
                End If

                Dim myString() As String
                myString = Split(data, " ")

                Dim Temp As Single

                Dim temp8() As Byte

                For k As Integer = 0 To UBound(HID.outputReportBuffer) - 1
                    HID.outputReportBuffer(k) = 0
                Next

                ' Parsed as decimal, so the ID must be 0 to 255 or Convert.ToByte throws.
                HID.outputReportBuffer(1) = Convert.ToByte(myString(0), 10)

                HID.outputReportBuffer(2) = Convert.ToByte(Mid(myString(1), 1, 2), 16)
                HID.outputReportBuffer(3) = Convert.ToByte(Mid(myString(1), 3, 2), 16)
                HID.outputReportBuffer(4) = Convert.ToByte(myString(2), 16)
                HID.outputReportBuffer(5) = Convert.ToByte(myString(3), 16)


                ' Values must fit the buffer: the last byte written is 6 + count*4 - 1, so a count
                ' that overruns UBound throws into the Catch below.
                For i As Integer = 0 To HID.outputReportBuffer(5) - 1

                    Temp = CSng(myString(4 + i))
                    temp8 = BitConverter.GetBytes(Temp)
                    For j As Int32 = 0 To UBound(temp8)

                        HID.outputReportBuffer(6 + i * 4 + j) = temp8(j)

                    Next

                Next

                If AlwaysSendCheckBox.Checked = False Then
                    Dim SendString As String
                    SendString = ""
                    For i As Integer = 1 To UBound(HID.outputReportBuffer)
                        SendString = SendString & i & ": " & HID.outputReportBuffer(i).ToString & vbNewLine

                    Next
                    Invoke(New showWdata(AddressOf showWdataTest), SendString)
                End If

                ' The write starts the transfer and readFuc waits for its outcome on a new thread.
                ' SendDataOkFlag stays 0 until that outcome is handled.
                HID.WriteAndReadReports()
                Dim readFucThread = New Threading.Thread(AddressOf readFuc)
                readFucThread.Start()


            End If
        Catch ex As Exception
            zDebug("SendData2异常：" & ex.ToString)
            ' Reopens the flag because no readFuc was started for this packet; otherwise
            ' usbSendData would wait forever.
            SendDataOkFlag = 1
            zDebug("data=" & data)
        End Try

    End Sub

    ''' <summary>
    ''' Polls HID.transferInProgress until it is 0. 1 is waiting, 2 means a reply is ready, 3 is a
    ''' timeout, and 4 is an error that closes USB.
    ''' </summary>
    Private Sub readFuc()
        Try
            ' Loops with no sleep until some case sets the state back to 0.
            While (HID.transferInProgress <> 0)

                ' A lost device forces 0. The Select below then matches nothing and the loop ends
                ' without reopening SendDataOkFlag; that happens on the next connection in
                ' showDataLabelMsg.
                If (Not HID.myDeviceDetected) Then
                    HID.transferInProgress = 0
                    zDebug("HID.myDeviceDetected = False没有读")
                End If

                Select Case HID.transferInProgress
                    Case 1
                        ' Left as it is: the read's callback may set 2 at any moment, and a value
                        ' written here would overwrite it, so that the reply is never handled.
                    Case 2
                        HID.transferInProgress = 0

                        ' The reply is handled on the UI thread, which then reopens
                        ' SendDataOkFlag.
                        Invoke(New showRdata(AddressOf showRdataTure))
                    Case 3
                        ' A timeout drops the packet and lets the sender move on.
                        HID.transferInProgress = 0
                        zDebug("读取超时")
                        SendDataOkFlag = 1
                    Case 4
                        HID.transferInProgress = 0
                        zDebug("异常")
                        ' Closes USB on the UI thread before the error box. OpenMsgBox is modal,
                        ' so this thread waits until it is dismissed.
                        Invoke(New showData(AddressOf usbErrorClose))
                        showTongBuSw = 2
                        Invoke(New showData(AddressOf OpenMsgBox))

                End Select
            End While
        Catch ex As Exception
            zDebug("readFuc异常：" & ex.ToString)
        End Try

    End Sub

    Private Sub usbErrorClose()
        LabelMsg.Text = FontDeviceStatusError
        MenuSetUSB.Checked = False
        usbClose()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread for each reply in the SendData2 layout. It reads the address from
    ''' bytes 2–3, the command from byte 4, the count from byte 5 and the Singles from byte 6. Each
    ''' value goes to its own address.
    ''' </summary>
    Private Sub showRdataTure()
        Try
            If AlwaysSendCheckBox.Checked = False Then
                Test.Text = ""
                Test0.Text = ""

                For i As Integer = 1 To UBound(HID.inputReportBuffer)
                    Test0.Text = Test0.Text & i & ": " & HID.inputReportBuffer(i).ToString & vbNewLine
                    Test.Text = Test.Text & i & ": " & Chr(HID.inputReportBuffer(i)) & vbNewLine
                Next

            End If


            Dim addr As UInt16

            ' Big-endian address: bytes 01 and 02 build "&H0102", which is 258.
            addr = CUShort("&H" & String.Format("{0:X2}", HID.inputReportBuffer(2)) & String.Format("{0:X2}", HID.inputReportBuffer(3)))
            ' A VB array bound, so it holds count + 1 slots and the last one is unused.
            Dim tempArray(HID.inputReportBuffer(5)) As Single
            For j As Int32 = 0 To HID.inputReportBuffer(5) - 1
                tempArray(j) = BitConverter.ToSingle(HID.inputReportBuffer, 6 + j * 4)
            Next

            Dim DataOk As Byte
            Dim a As Int32

            DataOk = 0
            For a = 0 To UBound(HID.inputReportBuffer)
                If HID.outputReportBuffer(a) <> HID.inputReportBuffer(a) Then
                    DataOk = 1
                    Exit For '不相等
                End If
            Next
            If DataOk = 1 Then
            Else
                zDebug("自己发送的数据,不处理")
            End If

            DataOk = 1
            If DataOk = 1 Then
                ' A zero command byte sends values to ReDataExe and any other byte to
                ' ReDataCmdExe. For address 0x0102 and count 2, the calls are (0x0102, v0) and
                ' (0x0103, v1).
                For j As Int32 = 0 To HID.inputReportBuffer(5) - 1
                    If HID.inputReportBuffer(4) = 0 Then
                        '去执行
                        ReDataExe(addr + j, tempArray(j))

                    Else

                        '执行一些命令
                        ReDataCmdExe(addr + j, tempArray(j))

                    End If
                Next
            Else
                zDebug("自己发送的数据,不处理")
            End If

        Catch ex As Exception
            ' On a malformed reply, the raw bytes are logged and appended to the debug boxes.
            zDebug("showRdataTure异常：" & ex.ToString)
            For i As Integer = 1 To UBound(HID.inputReportBuffer)
                zDebug(i & ": " & String.Format("{0:X2} ", HID.inputReportBuffer(i)))
                Test0.Text = Test0.Text & i & ": " & HID.inputReportBuffer(i).ToString & vbNewLine
                Test.Text = Test.Text & i & ": " & Chr(HID.inputReportBuffer(i)) & vbNewLine
            Next
        End Try
        ' Outside the Try, so the sender is released whether or not the reply could be handled.
        SendDataOkFlag = 1
    End Sub
    ''' <summary>
    ''' Receives command replies. A reply to address 0 with a nonzero command byte, the shape of
    ''' usbSendData's poll, ends up here.
    ''' </summary>
    Private Sub ReDataCmdExe(ByVal addr As UInt16, ByVal s As String)
        zDebug("ReDataCmdExe:" & String.Format("{0:X4} ", addr) & " " & s)
        Try
            Select Case addr

                Case 0 '连上设备了
                    ' s holds the Single as text and is compared with 2 numerically. A value of 2
                    ' at address 0 finishes the connection: it resets the rate and the sync state,
                    ' shows the device ID and opens the first main panel.
                    If s = 2 Then
                        TongBu.Label2.Text = "0"
                        TimerForWiFiInterval = 1
                        usbToMcuRate = 1

                        showTongBuSw = 2
                        Rs232PollingSendSw = 0
                        CurrentDeviceId.Value = DeviceID
                        FixDeviceIdBt.Enabled = True

                        ' Resets every title button to dark grey before panel 1 is shown and its
                        ' button highlighted.
                        For i As Int32 = 0 To UBound(Btitle)
                            Btitle(i).BackColor = Color.FromArgb(255, 50, 50, 50)
                        Next
                        showGroupBoxMain(1)
                        Btitle(1).BackColor = SystemColors.Highlight
                    End If

                ' Addresses 1 to 4 are matched but nothing is done; any other address passes
                ' through with no action.
                Case 1

                Case 2

                Case 3


                Case 4

            End Select
        Catch ex As Exception
            zDebug("ReDataCmdExe异常：" & ex.ToString)
            zDebug("ReDataCmdExe异常0:" & String.Format("{0:X4} ", addr) & " " & s)
        End Try

    End Sub
End Class
