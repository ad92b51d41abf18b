Imports System.IO
Imports System.Runtime.ConstrainedExecution
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Runtime.InteropServices.Marshal
Imports System.Diagnostics.Process
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a filter name to a vertical drawing position. Bypass stays at poY, every Link/Riley
    ''' slope sits H/6 (H/36*6) lower, and each other named filter sits H/12 (H/36*3) lower. For
    ''' example, with H = 360 a Link/Riley curve gets poY + 60 and a Butterworth curve gets poY +
    ''' 30. A name not listed here is logged and falls back to poY, the same as Bypass.
    ''' </summary>
    Function setDataHLFGain(filter As String) As Single
        Select Case filter
            Case "Bypass"
                Return poY
            Case "1stOrder 6dB"
                Return poY + H / 36 * 3
            Case "Bessel 12dB"
                Return poY + H / 36 * 3
            Case "Butterworth 12dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 12dB"
                Return poY + H / 36 * 6
            Case "Bessel 18dB"
                Return poY + H / 36 * 3
            Case "Butterworth 18dB"
                Return poY + H / 36 * 3
            Case "Bessel 24dB"
                Return poY + H / 36 * 3
            Case "Butterworth 24dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 24dB"
                Return poY + H / 36 * 6
            Case "Bessel 36dB"
                Return poY + H / 36 * 3
            Case "Butterworth 36dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 36dB"
                Return poY + H / 36 * 6
            Case "Bessel 48dB"
                Return poY + H / 36 * 3
            Case "Butterworth 48dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 48dB"
                Return poY + H / 36 * 6
        End Select
        zDebug("setDataHLFGain: Error ")
        Return poY
    End Function
    ''' <summary>
    ''' Returns a fixed Single for each filter name; Bypass and any unknown name give 0. Within a
    ''' family the value grows with the slope, e.g. Butterworth 12 to 48 dB goes 0.021, 0.027,
    ''' 0.036, 0.055, 0.065.
    ''' </summary>
    Function setDataHLFQ(filter As String) As Single
        Select Case filter
            Case "Bypass"
                Return 0
            Case "1stOrder 6dB"
                Return 0.0125
            Case "Bessel 12dB"
                Return 0.0175
            Case "Butterworth 12dB"
                Return 0.021
            Case "Link/Riley 12dB"
                Return 0.012
            Case "Bessel 18dB"
                Return 0.0202
            Case "Butterworth 18dB"
                Return 0.027
            Case "Bessel 24dB"
                Return 0.0225
            Case "Butterworth 24dB"
                Return 0.036
            Case "Link/Riley 24dB"
                Return 0.023
            Case "Bessel 36dB"
                Return 0.0228
            Case "Butterworth 36dB"
                Return 0.055
            Case "Link/Riley 36dB"
                Return 0.035
            Case "Bessel 48dB"
                Return 0.023
            Case "Butterworth 48dB"
                Return 0.065
            Case "Link/Riley 48dB"
                Return 0.045
        End Select
        zDebug("setDataHLFGain: Error ")
        Return 0
    End Function
    ''' <summary>
    ''' Shifts lY by the distance pY lies past sY, e.g. lY = 100, pY = 250, sY = 200 gives 150. The
    ''' integer result is widened to Single.
    ''' </summary>
    Function getGainPy(lY As Integer, pY As Integer, sY As Integer) As Single
        Return lY + (pY - sY)
    End Function
    ''' <summary>
    ''' Counts usbToMcuCount down by one per tick and stops at zero, so this handler never drives it
    ''' negative.
    ''' </summary>
    Private Sub TimerV_Tick(sender As Object, e As EventArgs) Handles TimerV.Tick
        If usbToMcuCount <> 0 Then
            usbToMcuCount -= 1
        End If
    End Sub
    ''' <summary>
    ''' Gives every channel from 0 to PeqChNMax the defaults (threshold 15, attack 10, release
    ''' 1000). Channels 3 and 4 then get their own values, so the arrays must reach index 4.
    ''' </summary>
    Private Sub initLimiter()
        For i = 0 To PeqChNMax
            LimiterThresholdValue(i) = 15
            LimiterAttackTimeValue(i) = 10
            LimiterReleaseValue(i) = 1000
        Next
        ' These overrides must come after the loop, or the loop would write the defaults back over
        ' them.
        LimiterThresholdValue(3) = -20
        LimiterAttackTimeValue(3) = 2
        LimiterReleaseValue(3) = 20
        LimiterThresholdValue(4) = -12
        LimiterAttackTimeValue(4) = 50
        LimiterReleaseValue(4) = 500
    End Sub

    ''' <summary>
    ''' Only the channel selected in PeqChN takes the new threshold.
    ''' </summary>
    Private Sub NumericUpDown50_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown50.ValueChanged
        LabelStatusShow(sender)
        LimiterThresholdValue(PeqChN) = NumericUpDown50.Value

        ' The value is not sent from here; the send is started through TimerSendStart with
        ' argument 4.
        TimerSendStart(4)
    End Sub


    ''' <summary>
    ''' Clears all three text boxes, while the handlers below each clear just one.
    ''' </summary>
    Private Sub BtClearAll_Click(sender As Object, e As EventArgs) Handles BtClearAll.Click
        Test.Text = ""
        Test0.Text = ""
        Test1.Text = ""
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        Test1.Text = ""
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        Test0.Text = ""
    End Sub

    Private Sub BtClear_Click(sender As Object, e As EventArgs) Handles BtClear.Click
        Test.Text = ""

    End Sub

    ''' <summary>
    ''' Tells the device the new source index over whichever link BtSet marks: 0 is USB, 1 is WiFi
    ''' and 2 is RS232. If no button is checked nothing is sent, but the panels below are still
    ''' switched.
    ''' </summary>
    Private Sub SourceSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SourceSelect.SelectedIndexChanged
        ' USB queues it as every other command: sent at once, it went out while another report was
        ' in flight, and one of the two replies was lost.
        If BtSet(0).Checked = True Then
            ' For USB, the device id is the first space-separated field of the queued string. WiFi
            ' and RS232 take it as a separate argument.
            usbToMcuData.Add(CStr(CUInt(DeviceID)) + " 036B 00 01 " + SourceSelect.SelectedIndex.ToString)
        ElseIf BtSet(1).Checked = True Then
            SendWiFiData1(DeviceID, "036B 00 01 " + SourceSelect.SelectedIndex.ToString)
        ElseIf BtSet(2).Checked = True Then
            Rs232SendData0(DeviceID, "036B 00 01 " + SourceSelect.SelectedIndex.ToString)
        End If
        ' Index 0 shows the A-side controls. Any other index shows the B side and enables
        ' NumericUpDown36 in place of NumericUpDown35.
        If SourceSelect.SelectedIndex = 0 Then
            GroupBox46.Visible = True
            ' The analog auto-mute readouts appear only in test mode, but every other source hides
            ' them whatever TestMode is.
            If TestMode = 1 Then
                AnalogAutoMuteValue.Visible = True
                Label692.Visible = True
                Label693.Visible = True
                NowAnalogValue.Visible = True
            End If
            BtInputA.Enabled = True
            BtInputB.Enabled = False
            GroupBox12.Visible = True
            GroupBox4.Visible = False
            NumericUpDown35.Enabled = True
            NumericUpDown36.Enabled = False
        Else
            GroupBox46.Visible = False
            AnalogAutoMuteValue.Visible = False
            Label692.Visible = False
            Label693.Visible = False
            NowAnalogValue.Visible = False
            BtInputA.Enabled = False
            BtInputB.Enabled = True
            GroupBox12.Visible = False
            GroupBox4.Visible = True
            NumericUpDown35.Enabled = False
            NumericUpDown36.Enabled = True
        End If
        If FormOn = 0 Then Exit Sub
    End Sub


    Private Sub sysLockBt_Click(sender As Object, e As EventArgs) Handles sysLockBt.Click
        Lock.ShowDialog()
    End Sub

#Region "WiFI"

    '主动关闭WiFi关闭按扭，被动
    Private Sub WiFiClose()
        ' Sends "0000 01 01 3" first, while the socket is still open, then updates the UI and
        ' stops polling. Invoke is used because the receiver thread also calls this on errors.
        Try
            SendWiFiData("0000 01 01 3")
            Me.Invoke(New showStrData(AddressOf showWiFiDataLabelMsg), FontDeviceStatusSearch)
            Me.Invoke(New showData(AddressOf closeTongBu))
            Me.Invoke(New showData(AddressOf MenuSetWiFiData))
            WiFiPollingSendSw = 0
            ' Nothing more to do when no socket is open. A repeat call, such as the one the
            ' receiver's exception handler makes after Close, stops here and skips Close.
            If mySocket Is Nothing Then
                Exit Sub
            End If
            ' WiFiRxStop is set before Close, so the receive loop, whose blocked Receive then
            ' throws, leaves its While loop after handling that exception.
            WiFiRxStop = True
            mySocket.Close()
            zDebug("WiFiClose断开Socket!")
            mySocket = Nothing
            FixDeviceIdBt.Enabled = False
        Catch ex As Exception
            zDebug("WiFiClose异常：" + ex.ToString)
        End Try
    End Sub
    '建立WiFI连接
    Private Sub StartConnection()
        ' Runs on the thread started by initWiFi, so every UI change goes through Me.Invoke.
        If mySocket Is Nothing Then
            Try
                ' The device's address; a line "WiFiAddress=host:port" in the save file points the
                ' link elsewhere (e.g. at the device stand-in on this machine).
                Dim WiFiAddress As String = ReadSaveFile("WiFiAddress")
                ' Split on ":" takes the host from field 0 and the port from field 1. The port
                ' string is converted implicitly to the integer that IPEndPoint needs.
                If WiFiAddress = "" Then WiFiAddress = "192.168.4.1:8060"
                Dim hostPort() As String = Split(WiFiAddress, ":")
                zDebug("正在连接到" & WiFiAddress & "......")
                mySocket = New System.Net.Sockets.Socket _
                    (AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)      ' 定义套接字类型必须在End Sub之前，不然可能会错
                mySocket.Connect(New System.Net.IPEndPoint _
                (System.Net.IPAddress.Parse(hostPort(0)), hostPort(1)))    '定义侦听的端口号8060
                zDebug("WiFi连接成功")
                Me.Invoke(New showStrData(AddressOf showWiFiDataLabelMsg), FontDeviceStatusSuccess)
                ' A background thread, so a receive that is still blocked does not keep the
                ' process alive when the form exits.
                Dim Msg = New Thread(New ThreadStart(AddressOf WiFiReceived))
                Msg.IsBackground = True
                Msg.Start()             'WiFi直接自动开启消息传输
                ' The ID query goes out only after the receiver has started, so its reply is read.
                SendWiFiData("0600 00 01 0")     'WiFi连接后启动询问建设ID，速度会快，因为USB搜索到设备需要等待TimerV时间(100MS).
                ' Arms the connect timeout. TimerForWiFi_Tick counts this down and, if it reaches
                ' zero, reports a timeout and closes the link.
                WiFiConnectCount = 100
            Catch er1 As SocketException
                ' Resetting mySocket to Nothing lets a later call try to connect again instead of
                ' logging that it is already connected.
                zDebug("WiFi连接失败：" + er1.ToString)
                mySocket = Nothing
                WiFiPollingSendSw = 0
                MessageBox.Show("WiFi连接失败!请连接WiFi:X8Pro并重试")
                Me.Invoke(New showData(AddressOf MenuSetWiFiData))
                Me.Invoke(New showData(AddressOf closeTongBu))
            End Try
        Else
            zDebug("WiFi已经连接")
        End If
    End Sub
    Private Sub MenuSetWiFiData()
        MenuSetWiFi.Checked = False                ' 设置，调试同步语言
    End Sub
    '显示通讯方式
    Private Sub showWiFiDataLabelMsg(ByRef msg As String)
        ' Called through Invoke on the UI thread. Only the exact FontDeviceStatusSuccess text
        ' turns the label green, enables saving to the device and starts a device search; any
        ' other message turns it red and disables saving.
        LabelMsg.Text = msg
        zDebug("设备状态" + msg)
        If msg = FontDeviceStatusSuccess Then
            LabelMsg.ForeColor = Color.LimeGreen
            saveToDeviceToolStripTextBox.Enabled = True
            SearchDeviceFuc()
        Else
            LabelMsg.ForeColor = Color.Red
            saveToDeviceToolStripTextBox.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Decodes one frame that has no device byte. Bytes 0-1 are a big-endian start id, byte 2 picks
    ''' ReDataExe (0) or ReDataCmdExe (any other value), byte 3 is the count n, and n 4-byte floats
    ''' follow, read by BitConverter. Value i goes to id + i. For example, 01 0A 00 02 followed by
    ''' two floats calls ReDataExe for 0x010A and 0x010B.
    ''' </summary>
    Private Sub showRdataTureWiFiSub(ByRef buffer() As Byte)        ' WiFi处理函数..................
        Try
            ' Builds "&H" plus two hex digits per byte and converts the result, which equals
            ' buffer(0) * 256 + buffer(1).
            Dim id As UShort = CType("&H" + String.Format("{0:X2}", buffer(0)) + String.Format("{0:X2}", buffer(1)), UInt16)
            ' The array has n + 1 slots, but only 0 to n - 1 are filled and used.
            Dim num(buffer(3)) As Single
            For i As Integer = 0 To buffer(3) - 1 Step 1
                num(i) = System.BitConverter.ToSingle(buffer, 4 + 4 * i)        '设法将从第5个4字节转换为float
            Next
            For i As Integer = 0 To buffer(3) - 1 Step 1
                If buffer(2) = 0 Then
                    ReDataExe(id + i, CStr(num(i)))
                Else
                    ReDataCmdExe(id + i, CStr(num(i)))
                End If
            Next
        Catch ex As Exception
            Debug.Write("showRdataTureWiFiSub异常：" + ex.ToString)
        End Try
    End Sub
    ' The start of a frame that the last chunk ended inside: TCP keeps no frame boundaries.
    Dim WiFiRxRest() As Byte = {}
    ''' <summary>
    ''' Splits a TCP chunk into frames of 5 + 4n bytes: a device byte, the two id bytes, the mode
    ''' byte, the count n and 4n float bytes. len is the last index, not the length, and both
    ''' arguments are replaced with the joined buffer.
    ''' </summary>
    Private Sub showRdataTureWiFi(ByRef buffer() As Byte, ByRef len As Integer)     '使用WiFi接收到返回的数据
        Try
            ' Puts the unfinished tail of the previous chunk in front of this chunk's len + 1
            ' bytes, so a frame split across two Receive calls is rebuilt.
            buffer = WiFiRxRest.Concat(buffer.Take(len + 1)).ToArray()
            len = buffer.Length - 1
            Dim data(len) As Byte
            Dim msg As String = ""
            Dim i As Integer
            Dim s As Integer
            Dim dataEnd As Integer = 0

            For i = 0 To data.Length - 1 Step 1
                data(i) = 0
            Next
            dataEnd = 0
            s = 0
            For i = 0 To len Step 1
                msg = msg + String.Format("{0:X2} ", buffer(i))         ' 显示到窗口，形式不同，不影响数据
                data(s) = buffer(i)
                s += 1
                ' A frame's length is known only once its count byte, 4 bytes past its start, is
                ' inside the buffer.
                If len > (3 + dataEnd) Then
                    ' For example, a count byte of 2 completes a frame at s = 13.
                    If s = (buffer(4 + dataEnd) * 4 + 5) Then
                        ' Shifts the frame left one byte to drop the device byte, so the frame
                        ' decoder finds the id at index 0. Bytes left over from a longer earlier
                        ' frame don't matter, because only count-many values are read.
                        For j As Integer = 0 To data.Length - 2 Step 1
                            data(j) = data(j + 1)
                        Next
                        showRdataTureWiFiSub(data)
                        ' The next frame starts just past this one, and s restarts so that frame
                        ' is collected from data(0).
                        dataEnd = i + 1
                        s = 0
                    End If
                End If
            Next
            ' Keeps the bytes after the last complete frame. For example, a 20-byte buffer holding
            ' one 13-byte frame carries 7 bytes into the next call; if it ends exactly on a frame
            ' boundary, nothing is kept.
            WiFiRxRest = buffer.Skip(dataEnd).ToArray()
        Catch ex As Exception
            ' A parse error drops the whole connection rather than skipping the bad frame.
            Debug.Write("showRdataTureWiFi异常：" + ex.ToString)
            WiFiClose()
        End Try
    End Sub
    ''' <summary>
    ''' Treats the chunk as exactly one frame whose id starts at byte 0, with no device byte and no
    ''' joining of data across chunks.
    ''' </summary>
    Private Sub showRdataTureWiFi111111111111111(ByRef buffer() As Byte, ByRef len As Integer)     '使用WiFi接收到返回的数据
        Try
            Dim msg As String = ""
            For i As Integer = 0 To len Step 1
                msg = msg + CStr(i) + ": " + buffer(i).ToString + vbCrLf         ' 显示到窗口，形式不同，不影响数据
            Next
            Dim id As UShort = CType("&H" + String.Format("{0:X2}", buffer(0)) + String.Format("{0:X2}", buffer(1)), UInt16)
            Dim num(buffer(3)) As Single
            For i As Integer = 0 To buffer(3) - 1 Step 1
                num(i) = System.BitConverter.ToSingle(buffer, 4 + 4 * i)        '设法将从第5个4字节转换为float
            Next
            For i As Integer = 0 To buffer(3) - 1 Step 1
                If buffer(2) = 0 Then
                    ReDataExe(id + i, CStr(num(i)))
                Else
                    ReDataCmdExe(id + i, CStr(num(i)))
                End If
            Next
        Catch ex As Exception
            Debug.Write("showRdataTureWiFi异常：" + ex.ToString)
            WiFiClose()
        End Try
    End Sub
    '第二个线程，用于实时接收数据，此线程里所有操作不能影响主线程
    Private Sub WiFiReceived()
        ' The loop ends when WiFiClose sets WiFiRxStop, or when Receive returns 0 because the peer
        ' closed its side.
        WiFiRxStop = False
        ' Clears any fragment left by an earlier connection, so it is never joined to this
        ' connection's first frame.
        WiFiRxRest = {}
        While WiFiRxStop = False
            Try
                ' A new 4097-byte buffer on each pass, so a chunk handed to the UI thread is never
                ' overwritten by the next Receive.
                Dim buffer(4096) As Byte        '4097个字节数组储接收到的数据（字节格式）
                Dim len As Integer = mySocket.Receive(buffer)  ' Receive 用于从绑定的 Socket 中接收数据,没有时，会停在这里等
                If len = 0 Then
                    Exit Sub
                End If
                ' The second argument is the last index, not the length, as showRdataTureWiFi reads it.
                Me.Invoke(New showStrWiFiData(AddressOf showRdataTureWiFi), buffer, len - 1)        '用delegate方式实现跨线程调用控件
                ' Any received data restarts the polling count in TimerForWiFi_Tick, which delays
                ' the next poll.
                WiFiCount = 0
            Catch er1 As Exception
                Debug.Write("WiFiReceived异常：" + er1.ToString)
                WiFiClose()
            End Try
        End While
 
    End Sub
#End Region
#Region "WiFiSend"
    ''' <summary>
    ''' Turns a text command "IIII MM NN v1 v2 ..." into bytes. IIII is a 4-digit hex id, MM a hex
    ''' mode, NN a hex count and the v values are decimal floats. The output is id high, id low,
    ''' mode, count, 4 bytes per value, CR and LF, with DeviceID put in front. For example, "0000 01
    ''' 01 0" becomes 11 bytes: DeviceID 00 00 01 01 00 00 00 00 0D 0A.
    ''' </summary>
    Public Sub SendWiFiData(ByVal data As String)    '发送数据到WiFi
        If mySocket Is Nothing Then
            Exit Sub
        End If
        ' Any send restarts the polling interval too, not just a receive.
        WiFiCount = 0
        '数据格式化，00 12434 .....
        Dim i As Integer = 0
        Dim j As Integer = 0
        '将接收到的数据字符串都变为数组
        Try
            Dim outArr() As String = Split(data, " ")       ' 将数据捕捉到数组
            ' NN is read as hex, so "10" means 16 values, and there must be at least that many
            ' value fields.
            Dim dataLen As Int16 = System.Convert.ToByte(outArr(2), 16)     ' 数据长度
            ' An upper bound of 5 + 4n gives 6 + 4n bytes: a 4-byte header, the values, then CR
            ' LF.
            Dim tr(5 + dataLen * 4) As Byte         ' 字节数 声明一个长为数据长度的缓存数组
            For i = 0 To UBound(tr) - 1 Step 1
                tr(i) = 0      ' 将缓冲数组的每一个单元均赋值0
            Next
            tr(0) = System.Convert.ToByte(Mid(outArr(0), 1, 2), 16)     ' 将输入的16进制字符串转为16进制数放入第一个字缓冲
            tr(1) = System.Convert.ToByte(Mid(outArr(0), 3, 2), 16)
            tr(2) = System.Convert.ToByte(outArr(1), 16)
            tr(3) = CByte(dataLen)
            For i = 0 To tr(3) - 1 Step 1
                Dim num As Single = CType(outArr(3 + i), Single)    '单精度,从第5个数据开始，对数组第4个位里面的数据转换为单精度
                Dim bt() As Byte = System.BitConverter.GetBytes(num)        '将单精度转换为4位16进制数组
                For j = 0 To UBound(bt)
                    tr(4 + 4 * i + j) = bt(j)
                Next
            Next
            tr(4 + tr(3) * 4) = &HD
            tr(5 + tr(3) * 4) = &HA

            ' One byte longer than tr, to make room for the device byte at index 0.
            Dim s(tr.Length) As Byte        '上面做多一个字439
            s(0) = DeviceID     ' 即将添加一个设备ID，0在动态改变
            For i = 1 To s.Length - 1 Step 1
                s(i) = tr(i - 1)        ' 添加
            Next

            Dim length As Long = mySocket.Send(s)        ' 只是将数据放入发送缓冲，它发送的数据需要手机APP的支持，因为接收后已经处理没有再发回信息给WiFi
            Dim msg As String = ""
            For i = 0 To UBound(tr)
                msg = msg + CStr(i) + ": " + String.Format("{0:X2} ", tr(i)) + vbCrLf
            Next
        Catch ex As Exception
            ' Any malformed command or send error closes the link, not just this command.
            zDebug("SendWiFiData异常：" + ex.ToString)
            WiFiClose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the same frame as SendWiFiData but puts the id argument in front instead of DeviceID.
    ''' An id above 255 does not fit the byte and ends up in the catch, which closes the link.
    ''' </summary>
    Public Sub SendWiFiData1(ByVal id As UInt16, ByVal data As String)    '同第上个一样，只不过发送命令的设备ID号不一样
        If mySocket Is Nothing Then
            Exit Sub
        End If
        WiFiCount = 0
        '数据格式化，00 12434 .....
        Dim i As Integer = 0
        Dim j As Integer = 0
        '将接收到的数据字符串都变为数组
        Try
            Dim outArr() As String = Split(data, " ")       ' 将数据捕捉到数组
            Dim dataLen As Int16 = System.Convert.ToByte(outArr(2), 16)     ' 数据长度
            Dim tr(5 + dataLen * 4) As Byte         ' 字节数 声明一个长为数据长度的缓存数组
            For i = 0 To UBound(tr) - 1 Step 1
                tr(i) = 0      ' 将缓冲数组的每一个单元均赋值0
            Next
            tr(0) = System.Convert.ToByte(Mid(outArr(0), 1, 2), 16)     ' 将输入的16进制字符串转为16进制数放入第一个字缓冲
            tr(1) = System.Convert.ToByte(Mid(outArr(0), 3, 2), 16)
            tr(2) = System.Convert.ToByte(outArr(1), 16)
            tr(3) = CByte(dataLen)
            For i = 0 To tr(3) - 1 Step 1
                Dim num As Single = CType(outArr(3 + i), Single)    '单精度,从第5个数据开始，对数组第4个位里面的数据转换为单精度
                Dim bt() As Byte = System.BitConverter.GetBytes(num)        '将单精度转换为4位16进制数组
                For j = 0 To UBound(bt)
                    tr(4 + 4 * i + j) = bt(j)
                Next
            Next
            tr(4 + tr(3) * 4) = &HD
            tr(5 + tr(3) * 4) = &HA

            Dim s(tr.Length) As Byte        '上面做多一个字439
            s(0) = id     ' 即将添加一个设备ID，0在动态改变
            For i = 1 To s.Length - 1 Step 1
                s(i) = tr(i - 1)        ' 添加
            Next

            Dim length As Long = mySocket.Send(s)        ' 只是将数据放入发送缓冲，它发送的数据需要手机APP的支持，因为接收后已经处理没有再发回信息给WiFi
            Dim msg As String = ""
            For i = 0 To UBound(tr)
                msg = msg + CStr(i) + ": " + String.Format("{0:X2} ", tr(i)) + vbCrLf
            Next
        Catch ex As Exception
            zDebug("SendWiFiData异常：" + ex.ToString)
            WiFiClose()
        End Try
    End Sub
    Private Sub initWiFi()
        Try
            SearchBt.Enabled = True
            ' DeviceID is reset before connecting, so the first frames, such as the ID query,
            ' carry device byte 0.
            DeviceID = 0
            ' Connect blocks, so it runs on its own thread and the form stays responsive
            ' meanwhile.
            Dim newThread As Thread = New Thread(AddressOf StartConnection)                     ' 此线程去连接WiFi
            newThread.Start()
        Catch ex As Exception
            zDebug("initWiFi异常：" + ex.ToString)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Each tick does three jobs in turn: the connect timeout, polling or sending one queued
    ''' command, and opening or closing the sync dialog.
    ''' </summary>
    Private Sub TimerForWiFi_Tick(sender As Object, e As EventArgs) Handles TimerForWiFi.Tick
        If WiFiConnectCount > 0 Then
            WiFiConnectCount -= 1
            ' Fires only on the tick that brings the count from 1 to 0; after that it stays at 0
            ' and is not rechecked.
            If WiFiConnectCount = 0 Then
                MessageBox.Show("WiFi连接失败：连接超时，机器设置WiFi后重试")
                WiFiClose()
            End If
        End If
        If WiFiPollingSendSw <> 0 Then   ' 防止USB与WiFi同时发送。
            ' WiFiCount is zeroed by every send and receive, so a poll goes out only after
            ' TimerForWiFiInterval + 1 quiet ticks. For example, with an interval of 5 it goes out
            ' on the sixth tick.
            If WiFiCount < TimerForWiFiInterval Then
                WiFiCount += 1
            Else
                WiFiCount = 0
                ' With nothing queued, a "0000 01 01 0" frame is sent as the poll. Otherwise the
                ' oldest queued command is sent instead, one per interval.
                If Rs232TxData.Count = 0 Then
                    SendWiFiData("0000 01 01 0")
                Else
                    SendWiFiData1(DeviceID, Rs232TxData(0))
                    ' With more than one device, the same command also goes to each device whose
                    ' button in the current connection row is LimeGreen. DeviceID is skipped
                    ' because it was already sent above.
                    If DeviceList.Count > 1 Then
                        For j = 0 To DeviceList.Count - 1
                            If CType(DeviceListBtLianTiaoAll(CurrentConnectIndex)(j).BackColor, Color) = Color.LimeGreen Then
                                If DeviceIdIndex(j) <> DeviceID Then
                                    SendWiFiData1(DeviceIdIndex(j), Rs232TxData(0))
                                End If
                            End If
                        Next
                    End If
                    ' Removed even if a send failed, since SendWiFiData1 catches its own errors,
                    ' so a bad command is never retried.
                    Rs232TxData.RemoveAt(0)
                End If
            End If
        End If
        ' 1 asks for the sync dialog to open and 2 for it to close. The flag is zeroed first, so
        ' each request is handled once.
        If showTongBuSw = 1 Then
            showTongBuSw = 0
            ' Posted, so that this tick ends before the dialog's modal loop: Mono fires a timer
            ' again only after its Tick returns, and the next tick closes the dialog.
            Me.BeginInvoke(New showData(AddressOf OpenTongBu))
        ElseIf showTongBuSw = 2 Then
            showTongBuSw = 0
            Me.Invoke(New showData(AddressOf closeTongBu))
            zDebug("同步完成，更新曲线")
            ' Redraws the curve for the current channel once syncing is done.
            selectPeq(PeqChN)
            ' Only values below 2000000 are cleared; larger ones are kept and logged.
            If userChangeDspData < 2000000 Then
                userChangeDspData = 0
            Else
                zDebug("userChangeDspData=4")
            End If
        End If
    End Sub

    Private Sub sysWiFiChangeBt_Click(sender As Object, e As EventArgs) Handles sysWiFiChangeBt.Click
        ' A name that is blank after trimming, or an SN shorter than 8 characters, is rejected
        ' before setWiFiNameSn runs.
        If Trim(WiFiNameText.Text).Length = 0 Then
            MsgBox("Error:" + "WiFi Name is Null")
            Exit Sub
        End If
        If WiFiSNText.Text.Length < 8 Then
            MsgBox("Error:" + "WiFi SN Length:8-16")
            Exit Sub
        End If
        setWiFiNameSn()
    End Sub
End Class
