' Runs the serial link to one or more devices and the panel controls that send settings to them.
' Outgoing commands are text such as "0400 0 3 97 98 99". Rs232SendData and Rs232SendData0 turn
' them into binary frames: a device ID byte, two address bytes, a type byte, a count byte,
' little-endian floats, then CR LF. Incoming bytes flow from SerialPort1_DataReceived through
' myfunction, on the UI thread, into the Rs232RxData queue. The background Rs232Received loop
' drains that queue into showRdataTureRs232, which splits CR LF frames and passes each to
' showRdataTureRs232Sub for float decoding. The same loop sends polls and queued Rs232TxData
' commands. PortConnect gates every send, and Rs232RxStop ends the loop, which then closes the
' port.
Imports System.Threading
Imports System.Net.Sockets
Imports System.Text
Imports System.IO.Ports
Imports System.IO
Imports System.Math
Imports System.Drawing.Drawing2D


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Win python connect"
    ''' <summary>
    ''' After a Yes (No is the default button), the Wi-Fi name and the SN are each sent as decimal
    ''' character codes. The first 8 characters go to one address and any remaining characters to
    ''' the next address 8 higher.
    ''' </summary>
    Private Sub setWiFiNameSn()
        Dim msgboxNum As Integer
        msgboxNum = MsgBox(setWiFiMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setWiFiMsgBoxTitle)

        If msgboxNum = MsgBoxResult.Yes Then
            Dim Temp1 As String = ""
            Dim Temp2 As String = ""
            Dim WifiTempLen As Integer = WiFiNameText.Text.Length

            ' Each character becomes a space plus its character code; characters 1 to 8 go to
            ' Temp1 and character 9 onward to Temp2. For example, "abc" gives Temp1 = " 97 98 99".
            For i As Integer = 1 To WifiTempLen
                If i < 9 Then
                    Temp1 = Temp1 & " "c & Asc(Mid(WiFiNameText.Text, i, 1)).ToString()
                Else
                    Temp2 = Temp2 & " "c & Asc(Mid(WiFiNameText.Text, i, 1)).ToString()
                End If
            Next

            ' "abc" sends "0400 0 3 97 98 99". A 10-character name sends "0400 0 8" with 8 codes,
            ' then "0408 0 2" with the last 2 codes. There is no upper limit, so every character
            ' past 8 goes in the second command.
            If WiFiNameText.Text.Length < 9 Then
                SendData("0400 0 " & WiFiNameText.Text.Length & Temp1)

            Else
                SendData("0400 0 8" & Temp1)
                SendData("0408 0 " & WiFiNameText.Text.Length - 8 & Temp2)
            End If
            Temp1 = ""
            Temp2 = ""
            Dim SnTempLen As Integer = WiFiSNText.Text.Length
            For i As Integer = 1 To SnTempLen
                If i < 9 Then
                    Temp1 = Temp1 & " "c & Asc(Mid(WiFiSNText.Text, i, 1)).ToString()
                Else
                    Temp2 = Temp2 & " "c & Asc(Mid(WiFiSNText.Text, i, 1)).ToString()
                End If
            Next

            ' The SN uses the same split, at 0410 for characters 1 to 8 and 0418 for the rest.
            If WiFiSNText.Text.Length < 9 Then
                SendData("0410 0 " & WiFiSNText.Text.Length & Temp1)
            Else
                SendData("0410 0 8" & Temp1)
                SendData("0418 0 " & WiFiSNText.Text.Length - 8 & Temp2)
            End If

        Else
        End If


    End Sub

    ''' <summary>
    ''' Keeps only characters with codes 32 to 122. On the first other character it warns and cuts
    ''' the text back to the valid prefix. That also rejects { | } ~, although they are printable.
    ''' </summary>
    Private Sub WiFiNameText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WiFiNameText.TextChanged
        Dim AsciiText As Integer
        Dim TempString As String = ""
        Try
            For i As Integer = 1 To WiFiNameText.Text.Length
                AsciiText = Asc(Mid(WiFiNameText.Text, i, 1))
                If (AsciiText > 31) And (AsciiText < 123) Then
                    TempString = TempString & Mid(WiFiNameText.Text, i, 1)

                Else
                    MsgBox("Error:A-Z/a-z/0-9")
                    ' Assigning Text raises TextChanged again; that second pass finds only valid
                    ' characters and changes nothing.
                    WiFiNameText.Text = TempString
                    Exit For
                End If
            Next
        Catch ex As Exception
            zDebug("Exception:" & ex.ToString())
            WiFiNameText.Text = TempString
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same 32 to 122 filter and truncation to the SN box.
    ''' </summary>
    Private Sub WiFiSNText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WiFiSNText.TextChanged
        Dim AsciiText As Integer
        Dim TempString As String = ""
        Try
            For i As Integer = 1 To WiFiSNText.Text.Length
                AsciiText = Asc(Mid(WiFiSNText.Text, i, 1))
                If (AsciiText > 31) And (AsciiText < 123) Then
                    TempString = TempString & Mid(WiFiSNText.Text, i, 1)

                Else
                    MsgBox("Error:A-Z/a-z/0-9")
                    WiFiSNText.Text = TempString
                    Exit For
                End If
            Next
        Catch ex As Exception
            zDebug("Exception:" & ex.ToString())
            WiFiSNText.Text = TempString
        End Try
    End Sub
#End Region

#Region "串口接收数据："

    ''' <summary>
    ''' Rebuilds the list on every mouse down, so ports plugged in after start-up show up before the
    ''' list opens.
    ''' </summary>
    Private Sub portnamebox_MouseDown(ByVal sender As Object, ByVal e As EventArgs) Handles portnamebox.MouseDown
        '自动检测可用的串口并初始化portnamebox
        Dim sArray As String()
        Try
            sArray = SerialPort.GetPortNames()  'sArray用于存储可用的串口名称
            portnamebox.Items.Clear()
            For Each s As String In sArray
                portnamebox.Items.Add(s)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Serial_Port_Init()
        Dim st1 As StopBits
        SerialPort1.BaudRate = 115200
        SerialPort1.PortName = portnamebox.Text
        SerialPort1.DataBits = 8
        ' StopBits.One has the value 1, so the port is set up as 115200 baud, 8 data bits, no
        ' parity, 1 stop bit; this must run before SerialPort1.Open.
        st1 = 1
        SerialPort1.StopBits = st1
        SerialPort1.Parity = Parity.None
        ' A part frame left from the last time the port was open would be joined to the first reply.
        rs232PendingRx = New Byte() {}
    End Sub

    ''' <summary>
    ''' Ends the session: it tells the device with a "3" value, clears the UI state and raises the
    ''' stop flag. The receiver loop then closes the port itself after it exits.
    ''' </summary>
    Private Sub Rs232Close()
        Try
            Rs232ConnectStatus = 0
            ' This must come before PortConnect = False, because Rs232SendData returns without
            ' sending once PortConnect is false.
            Rs232SendData("0000 01 01 3")
            PortConnect = False
            If SerialPort1.IsOpen Then
                countForSerialPort = 20
                Connect.Text = "连接"
                LabelMsg.ForeColor = Color.Red
                LabelMsg.Text = FontDeviceStatusSearch
                Debug.Print("Rs232Close")
            End If
            ' Rs232Received checks this flag on each pass, leaves its loop and closes SerialPort1
            ' on its own thread.
            Rs232RxStop = True
            FixDeviceIdBt.Enabled = False
            Debug.Print("Rs232Close1")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the port list, selects the last port found and starts a device search when at least
    ''' one port exists. New names are appended without clearing the list first.
    ''' </summary>
    Private Sub initRs232()
        SearchBt.Enabled = True
        portnamebox.Visible = True
        PortConnect = False
        Try
            Rs232ConnectStatus = 0
            Dim temp As String()
            temp = SerialPort.GetPortNames()
            If temp.Count = 0 Then
                MsgBox("你的电脑没有串口设备")
            Else
                For Each tem As String In temp
                    portnamebox.Items.Add(tem)
                Next
                portnamebox.SelectedIndex = portnamebox.Items.Count - 1
                SearchDeviceFuc()
            End If
            ' The receiver thread starts even when no port was found.
            StartRs232Receiver()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the receiver thread unless it runs: an exception in its loop ends it, and the next
    ''' search or connect starts it again. IsBackground lets the process exit without stopping it
    ''' first.
    ''' </summary>
    Private Sub StartRs232Receiver()
        If Rs232_thread Is Nothing OrElse Rs232_thread.IsAlive = False Then
            Rs232_thread = New Threading.Thread(AddressOf Rs232Received) '接收
            Rs232_thread.IsBackground = True
            Rs232_thread.Start()
        End If
    End Sub

    ''' <summary>
    ''' The button text decides the action: "连接" opens the link and "断开" closes it. The close branch
    ''' does not close the port; SerialPort1_DataReceived does that on the next incoming data once
    ''' PortConnect is false.
    ''' </summary>
    Private Sub Connect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Connect.Click
        Try
            Rs232PollingSendSw = 0
            If Connect.Text = "连接" Then
                DeviceID = ComboBoxDeviceId.Text
                CurrentDeviceId.Value = DeviceID
                ' This throws when no device ID is selected, before the port is opened.
                DeviceList(ComboBoxDeviceId.SelectedIndex).Checked = True
                If SerialPort1.IsOpen = False Then
                    Serial_Port_Init()
                    SerialPort1.Open()
                End If
                StartRs232Receiver()
                ' Set before the send below, since Rs232SendData drops everything while
                ' PortConnect is false.
                PortConnect = True
                Connect.Text = "断开"
                LabelMsg.ForeColor = Color.LimeGreen
                Rs232SendData("0000 01 01 1")

            Else
                ' The "3" command goes out while PortConnect is still true; the flags are cleared
                ' after it.
                Rs232SendData("0000 01 01 3")
                countForSerialPort = 20
                Rs232ConnectStatus = 0
                PortConnect = False
                Connect.Text = "连接"
                LabelMsg.ForeColor = Color.Red
                LabelMsg.Text = FontDeviceStatusSearch
                FixDeviceIdBt.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background thread. Each pass either handles one received chunk or, with the
    ''' queue empty and Rs232ConnectStatus at 1, waits 50 ms (fast polling) or 100 ms and then sends
    ''' one command. That command is a "0" poll when nothing is queued, or the oldest Rs232TxData
    ''' entry.
    ''' </summary>
    Private Sub Rs232Received()
        ' Cleared on entry so a thread started after Rs232Close runs again.
        Rs232RxStop = False
        Dim ii As Integer
        While Rs232RxStop = False
            Try
                If Rs232RxData.Count = 0 Then
                    If Rs232ConnectStatus = 1 Then
                        If Rs232PollingSendSw = 1 Then
                            Thread.Sleep(50)
                        Else
                            Thread.Sleep(100)
                        End If
                        If Rs232TxData.Count = 0 Then
                            ' Me.Invoke blocks until the send finishes on the UI thread, because
                            ' SerialPort1 and the form controls are used there.
                            Me.Invoke(New MethodInvoker(Sub() Rs232SendData("0000 01 01 0")))
                        Else
                            Me.Invoke(New MethodInvoker(Sub() Rs232SendData0(DeviceID, Rs232TxData(0))))
                            ' The same command also goes to every other device whose button in the
                            ' current linked row is LimeGreen. Invoke is synchronous, so the
                            ' lambda reads ii and Rs232TxData(0) before the loop moves on.
                            If DeviceList.Count > 1 Then
                                For ii = 0 To DeviceList.Count - 1
                                    If (DeviceListBtLianTiaoAll(CurrentConnectIndex)(ii).BackColor = Color.LimeGreen) Then
                                        If (DeviceIdIndex(ii) <> DeviceID) Then
                                            Me.Invoke(New MethodInvoker(Sub() Rs232SendData0(DeviceIdIndex(ii), Rs232TxData(0))))
                                        End If
                                    End If
                                Next
                            End If
                            ' Removed only after all copies are sent, so each device gets the same
                            ' entry.
                            Rs232TxData.RemoveAt(0)
                        End If
                    End If
                Else
                    For i As Object = 0 To Rs232RxData(0).Length - 1
                    Next
                    ' The second argument is the last index, not the length; a 10-byte chunk
                    ' passes 9.
                    Me.Invoke(New showStrWiFiData(AddressOf showRdataTureRs232), Rs232RxData(0), Rs232RxData(0).Length - 1)
                    Rs232RxData.RemoveAt(0)
                End If
            Catch ex As Exception
                zDebug("Rs232Received异常：" & ex.ToString())
                Try
                    ' Any failure shuts the link through Rs232Close, which sets Rs232RxStop. If
                    ' the Invoke itself fails, the flag is set here so the loop still ends.
                    Me.Invoke(New MethodInvoker(AddressOf Rs232Close))
                Catch
                    Rs232RxStop = True
                End Try
            End Try
        End While
        zDebug("Rs232Received Close")
        ' The port is closed here after the loop, not in Rs232Close.
        If SerialPort1.IsOpen = True Then
            zDebug("SerialPort1 Close0")
            SerialPort1.Close()
            zDebug("SerialPort1 Close1")
        Else
            zDebug("Rs232Received goto 3")
        End If
    End Sub
    ''' <summary>
    ''' Raised on a SerialPort worker thread, so the read is moved to the UI thread through Invoke.
    ''' </summary>
    Public Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' The short wait lets more bytes arrive, so one event tends to carry a larger chunk.
        Thread.Sleep(10)
        Try
            ' After a disconnect, the first incoming data discards the buffer and closes the port.
            If PortConnect = False Then
                Debug.Print("goto 0")
                SerialPort1.DiscardInBuffer()
                SerialPort1.Close()
                Debug.Print("goto 1")
            Else
                Me.Invoke(New _dlmyfunction(AddressOf myfunction))
            End If
        Catch ex As Exception
            zDebug("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads every byte waiting now as one chunk and queues it for Rs232Received. Chunk edges need
    ''' not match frame edges; showRdataTureRs232 rejoins them.
    ''' </summary>
    Private Sub myfunction()
        Dim ii As Integer
        Dim bytes As Integer = SerialPort1.BytesToRead
        Dim tempstring As String = ""
        If bytes > 0 Then
            Dim buffer(bytes - 1) As Byte
            SerialPort1.Read(buffer, 0, bytes)
            Rs232RxData.Add(buffer)
            ' Hex() adds no padding, so 0x0A shows as "A" in this log.
            For ii = LBound(buffer) To UBound(buffer)
                tempstring = tempstring + Hex(buffer(ii)) & " "
            Next
            If AlwaysSendCheckBox.Checked = False Then
                Test1.Text = Test1.Text + tempstring + vbCrLf
            End If

        End If
    End Sub

    ''' <summary>
    ''' Holds the bytes after the last CR LF of the previous chunk; it is empty when that chunk
    ''' ended on a frame boundary.
    ''' </summary>
    Private rs232PendingRx() As Byte = New Byte() {}

    ''' <summary>
    ''' Splits buffer(0..len) into frames ending in CR LF. Each frame is built in temp: the first
    ''' byte is the device ID, then the payload, with the CR kept and the LF dropped. A frame whose
    ''' ID matches DeviceID, or any frame when DeviceID is 0, is passed on without its ID byte.
    ''' </summary>
    Private Sub showRdataTureRs232(ByRef buffer() As Byte, ByRef len As Integer)
        Dim temp(65) As Byte
        Dim temp1 As String = ""
        Dim i, j, kk As Integer
        For i = 0 To temp.Length - 1
            temp(i) = &H0
        Next

        kk = 0
        Try
            If rs232PendingRx.Length > 0 Then
                ' For example, with 3 pending bytes and a chunk with len = 4, joined has 8 bytes
                ' (upper bound 7). The chunk goes after the pending bytes, and len becomes 7.
                Dim joined(rs232PendingRx.Length + len) As Byte
                rs232PendingRx.CopyTo(joined, 0)
                Array.Copy(buffer, 0, joined, rs232PendingRx.Length, len + 1)
                buffer = joined
                len = UBound(joined)
                rs232PendingRx = New Byte() {}
            End If
            ' buffer(0) must be the first byte of a frame; the loop starts at 1 so it can look
            ' back at i - 1 for the CR.
            temp(0) = buffer(0)
            temp1 = "0: " & String.Format("{0:X2} ", buffer(0)) & vbCrLf
            ' Bytes after the last CR LF are kept and put in front of the next chunk, so a frame
            ' split across two chunks is decoded whole.
            For i = 1 To len
                temp1 = temp1 & i & ": " & String.Format("{0:X2} ", buffer(i)) & vbCrLf
                If (buffer(i) = &HA) And (buffer(i - 1)) = &HD Then
                    ' Shifting left drops the ID byte, so showRdataTureRs232Sub sees the address
                    ' at index 0.
                    If (temp(0) = DeviceID) Or (DeviceID = 0) Then
                        For j = 0 To temp.Length - 2
                            temp(j) = temp(j + 1)
                        Next
                        showRdataTureRs232Sub(temp)
                    End If
                    For j = 0 To temp.Length - 1
                        temp(j) = &H0
                    Next
                    ' kk is where the next frame starts, and temp(i - kk) writes each byte
                    ' relative to that start.
                    kk = i + 1
                Else
                    ' A frame longer than 66 bytes throws here. The catch only logs, so the rest
                    ' of that chunk, tail included, is lost, because rs232PendingRx was already
                    ' emptied.
                    temp(i - kk) = buffer(i)
                End If
            Next
            ' For example, with len = 9 and the last CR LF at 6 and 7, kk = 8 and bytes 8 and 9
            ' are kept. A chunk that ends exactly on LF gives kk = len + 1, so nothing is kept.
            If kk <= len Then
                rs232PendingRx = New Byte(len - kk) {}
                Array.Copy(buffer, kk, rs232PendingRx, 0, len - kk + 1)
            End If
            If AlwaysSendCheckBox.Checked = False Then
                Test.Text = Test.Text & temp1 & vbCrLf
            End If
        Catch ex As Exception
            Debug.Write("showRdataTureRs232异常：" & ex.ToString() & vbCrLf)
            zDebug("len=" & len.ToString())
            zDebug("i=" & i.ToString())
            zDebug(vbCrLf & "error:Rs232接收到：" & temp1 & vbCrLf)
        End Try
    End Sub


    ''' <summary>
    ''' Expects the address high byte, the address low byte, the type, a count n, then n floats of 4
    ''' bytes each. Value j goes to address addr + j, through ReDataExe when the type is 0 and
    ''' ReDataCmdExe otherwise.
    ''' </summary>
    Private Sub showRdataTureRs232Sub(ByRef buffer() As Byte)
        Try
            ' The two bytes are joined as a hex literal; 04 10 gives "&H0410", which converts to
            ' 1040.
            Dim addr As UShort = "&H" & String.Format("{0:X2}", buffer(0)) & String.Format("{0:X2}", buffer(1))
            Dim data(buffer(3)) As Single
            Dim i As Integer
            For i = 0 To buffer(3) - 1
                ' Float i starts at byte 4 + 4i; BitConverter reads it in machine byte order,
                ' which matches the order GetBytes writes in Rs232SendData.
                data(i) = BitConverter.ToSingle(buffer, 4 + 4 * i)
            Next
            For j = 0 To buffer(3) - 1
                If buffer(2) = 0 Then
                    ReDataExe(addr + j, CStr(data(j)))
                Else
                    ReDataCmdExe(addr + j, CStr(data(j)))
                End If
            Next

        Catch ex As Exception
            Debug.Write("showRdataTureRs232Sub异常：" & ex.ToString())
            Dim temp As String = ""
            For k = 0 To buffer.Length - 1
                temp = temp & k & ": " & String.Format("{0:X2} ", buffer(k)) & vbCrLf
            Next
            zDebug(vbCrLf & "error:Rs232Sub接收到：" & temp & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Parses "AAAA TT NN v1 ... vN". AAAA is a 4-hex-digit address split into two bytes, TT is the
    ''' type in hex and NN is the count in hex. The values are floats, and the frame is sent with
    ''' the current DeviceID in front.
    ''' </summary>
    Private Sub Rs232SendData(ByVal data As String)
        If PortConnect = False Then
            Exit Sub
        End If
        Dim i, j As Int32
        i = 0
        j = 0
        Try
            Dim str() As String
            Dim readdata As Single
            Dim datalen As Short
            str = Split(data, " ")
            ' The count is read as hex, so "10" means 16 values, not 10.
            datalen = Convert.ToByte(str(2), 16)
            ' The upper bound 5 + 4n gives 6 + 4n bytes: 4 header bytes, n floats and CR LF.
            Dim data2(5 + datalen * 4) As Byte
            For i = 0 To UBound(data2) - 1
                data2(i) = 0
            Next
            data2(0) = Convert.ToByte(Mid(str(0), 1, 2), 16)
            data2(1) = Convert.ToByte(Mid(str(0), 3, 2), 16)
            data2(2) = Convert.ToByte(str(1), 16)
            data2(3) = datalen
            For i = 0 To data2(3) - 1
                ' Fewer values than the count makes str(3 + i) throw; the catch only logs, and
                ' nothing is written because Write comes later.
                readdata = CSng(str(3 + i))
                Dim data1() As Byte
                data1 = BitConverter.GetBytes(readdata)
                For j = 0 To UBound(data1)
                    data2(4 + i * 4 + j) = data1(j)
                Next
            Next
            ' CR LF ends the frame; the receive side splits frames on this pair.
            data2(4 + data2(3) * 4) = &HD
            data2(5 + data2(3) * 4) = &HA

            Dim tempstring As String = ""
            Dim data3() As Byte
            ' ReDim with upper bound data2.Length makes data3 one byte longer, to make room for
            ' the ID byte.
            ReDim data3(data2.Length)
            data3(0) = DeviceID
            tempstring = String.Format("{0:X2} ", data3(0))
            For i = 1 To data3.Length - 1
                data3(i) = data2(i - 1)
                tempstring = tempstring + String.Format("{0:X2} ", data3(i))
            Next
            ' "0000 01 01 1" goes out as 11 bytes: ID, 00 00 01 01, 00 00 80 3F (1.0f
            ' little-endian), 0D 0A.
            SerialPort1.Write(data3, 0, data3.Length)
            For i = 0 To UBound(data2)
                tempstring = tempstring & i & ": " & String.Format("{0:X2} ", data2(i)) & vbCrLf
            Next
            If AlwaysSendCheckBox.Checked = False Then
                Test0.Text = Test0.Text & tempstring & vbCrLf
            End If
        Catch ex As Exception
            zDebug("Rs232SendData异常：" & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same frame as Rs232SendData but puts the given id in front instead of DeviceID.
    ''' Rs232Received uses it to send one command to several linked devices.
    ''' </summary>
    Private Sub Rs232SendData0(ByVal id As UShort, ByVal data As String)
        If PortConnect = False Then
            Exit Sub
        End If
        Dim i, j As Int32
        i = 0
        j = 0
        Try
            Dim str() As String
            Dim readdata As Single
            Dim datalen As Short
            str = Split(data, " ")
            datalen = Convert.ToByte(str(2), 16)
            Dim data2(5 + datalen * 4) As Byte
            For i = 0 To UBound(data2) - 1
                data2(i) = 0
            Next
            data2(0) = Convert.ToByte(Mid(str(0), 1, 2), 16)
            data2(1) = Convert.ToByte(Mid(str(0), 3, 2), 16)
            data2(2) = Convert.ToByte(str(1), 16)
            data2(3) = datalen
            For i = 0 To data2(3) - 1
                readdata = CSng(str(3 + i))
                Dim data1() As Byte
                data1 = BitConverter.GetBytes(readdata)
                For j = 0 To UBound(data1)
                    data2(4 + i * 4 + j) = data1(j)
                Next
            Next
            data2(4 + data2(3) * 4) = &HD
            data2(5 + data2(3) * 4) = &HA

            Dim tempstring As String = ""
            Dim data3() As Byte
            ReDim data3(data2.Length)
            ' An id above 255 does not fit a Byte and throws here; the catch logs it and nothing
            ' is sent.
            data3(0) = id
            tempstring = String.Format("{0:X2} ", data3(0))
            For i = 1 To data3.Length - 1
                data3(i) = data2(i - 1)
                tempstring = tempstring + String.Format("{0:X2} ", data3(i))
            Next
            SerialPort1.Write(data3, 0, data3.Length)
            For i = 0 To UBound(data2)
                tempstring = tempstring & i & ": " & String.Format("{0:X2} ", data2(i)) & vbCrLf
            Next
            If AlwaysSendCheckBox.Checked = False Then
                Test0.Text = Test0.Text & tempstring & vbCrLf
            End If
        Catch ex As Exception
            zDebug("Rs232SendData0异常：" & ex.ToString())
        End Try
    End Sub
#End Region

#Region "        直接打开"
    ''' <summary>
    ''' Stores the attack value for the current channel PeqChN and starts the send timer with 5.
    ''' </summary>
    Private Sub NumericUpDown51_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown51.ValueChanged
        LabelStatusShow(sender)
        LimiterAttackTimeValue(PeqChN) = (NumericUpDown51.Value)
        TimerSendStart(5)
    End Sub

    ''' <summary>
    ''' Puts the 23 preset menu items in BtSpeakers slots 0 to 22 and connects them all to one click
    ''' handler.
    ''' </summary>
    Private Sub initSpeakersSelect()
        BtSpeakers(0) = HQ2ToolStripMenuItem
        BtSpeakers(1) = HQ3ToolStripMenuItem
        BtSpeakers(2) = HV15SToolStripMenuItem
        BtSpeakers(3) = HV18SToolStripMenuItem
        BtSpeakers(4) = HV218SToolStripMenuItem
        BtSpeakers(5) = PR1ToolStripMenuItem
        BtSpeakers(6) = PR1PlusToolStripMenuItem
        BtSpeakers(7) = PR2ToolStripMenuItem
        BtSpeakers(8) = PR3ToolStripMenuItem
        BtSpeakers(9) = PR3MToolStripMenuItem
        BtSpeakers(10) = PR5ToolStripMenuItem
        BtSpeakers(11) = PR5MToolStripMenuItem
        BtSpeakers(12) = PR52ToolStripMenuItem
        BtSpeakers(13) = Q10ToolStripMenuItem
        BtSpeakers(14) = Q12ToolStripMenuItem
        BtSpeakers(15) = T3AToolStripMenuItem
        BtSpeakers(16) = T3BToolStripMenuItem
        BtSpeakers(17) = T3SToolStripMenuItem
        BtSpeakers(18) = T5ToolStripMenuItem
        BtSpeakers(19) = T6AToolStripMenuItem
        BtSpeakers(20) = T6BToolStripMenuItem
        BtSpeakers(21) = T8AToolStripMenuItem
        BtSpeakers(22) = T8BToolStripMenuItem


        For i As Integer = 0 To UBound(BtSpeakers)
            AddHandler BtSpeakers(i).Click, New EventHandler(AddressOf BtSpeakers_Click)
        Next
    End Sub
    Private Sub BtSpeakers_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(BtSpeakers)
            ' The loop only confirms that the sender is one of these items; the preset name comes
            ' from the clicked item's own text.
            If BtSpeakers(i).GetHashCode = sender.GetHashCode Then
                setSpeakersNum(sender.[text])
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' After a Yes (No is the default), it loads Resources\&lt;name&gt;.speaker using the clicked
    ''' menu text as the file name.
    ''' </summary>
    Private Sub setSpeakersNum(ByVal n As String)
        Dim msgboxNum As Integer
        msgboxNum = MsgBox(setPreMsgBoxMsg & n & "？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setPreMsgBoxTitle)

        If msgboxNum = MsgBoxResult.Yes Then
            zDebug("直接打开文件" & "Resources\" & n & ".speaker" & "同步")
            checkModeFile("Resources\" & n & ".speaker")
        Else
        End If
    End Sub
    Private Sub checkModeFile(FileName As String)
        ' GetFullPath resolves the relative path against the current working directory, so
        ' starting the program from another folder can lead to "No File!".
        If File.Exists(Path.GetFullPath(FileName)) Then
            zDebug("文件" & FileName & "已经存在")
            OpenFileFuc(FileName)
            showTongBuSw = 2
        Else
            zDebug("文件" & FileName & "不存在")
            MsgBox("No File!", vbOKOnly)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Stores the release value for channel PeqChN and starts the send timer with 6.
    ''' </summary>
    Private Sub NumericUpDown52_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown52.ValueChanged
        LabelStatusShow(sender)
        LimiterReleaseValue(PeqChN) = (NumericUpDown52.Value)
        TimerSendStart(6)
    End Sub

    ''' <summary>
    ''' Does nothing while FormOn is 0. Otherwise it sends the selected index as a single value to
    ''' address 0605.
    ''' </summary>
    Private Sub UsbWiFiSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsbWiFiSelect.SelectedIndexChanged
        If FormOn = 0 Then
            Exit Sub
        End If
        Try
            ' While a form named "TongBu" is open, the change is not sent.
            If My.Application.OpenForms("TongBu") Is Nothing Then '意思就是不存在这窗体
                SendData("0605 00 01 " & CStr(UsbWiFiSelect.SelectedIndex))
            Else
            End If
        Catch ex As Exception
            zDebug("OpenTongBu异常:" & ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Sends the level and the on/off flag together as two values, so either control change sends
    ''' both. Unlike the value handler below, this one sends even while FormOn is not 1.
    ''' </summary>
    Private Sub CheckBoxWhiteNoiseTest_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxWhiteNoiseTest.CheckedChanged
        Dim whiteNoiseOn As String
        If CheckBoxWhiteNoiseTest.Checked = True Then
            whiteNoiseOn = "1"
        Else
            whiteNoiseOn = "0"
        End If
        SendData("0606 00 02 " & CStr(WhiteNoiseTestValue.Value) & " " & whiteNoiseOn)
    End Sub

    ''' <summary>
    ''' Sends only when FormOn is 1, with the same two-value command as the checkbox.
    ''' </summary>
    Private Sub WhiteNoiseTestValue_ValueChanged(sender As Object, e As EventArgs) Handles WhiteNoiseTestValue.ValueChanged
        If FormOn = 1 Then
            Dim whiteNoiseOn As String
            If CheckBoxWhiteNoiseTest.Checked = True Then
                whiteNoiseOn = "1"
            Else
                whiteNoiseOn = "0"
            End If

            SendData("0606 00 02 " & CStr(WhiteNoiseTestValue.Value) & " " & whiteNoiseOn)
        End If
    End Sub

    ''' <summary>
    ''' This handler and the three after it skip while FormOn is 0, then send one value. The values
    ''' go to 0608 (auto-mute switch), 0609 (auto-mute level), 060A (auto-standby switch) and 060B
    ''' (auto-standby time).
    ''' </summary>
    Private Sub CheckBoxAuoMute_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAuoMute.CheckedChanged
        If FormOn = 0 Then
            Exit Sub
        End If
        Dim AuoMuteString As String
        If CheckBoxAuoMute.Checked = True Then
            AuoMuteString = "1"
        Else
            AuoMuteString = "0"
        End If
        SendData("0608 00 01 " & AuoMuteString)
    End Sub
    Private Sub AnalogAutoMuteValue_ValueChanged(sender As Object, e As EventArgs) Handles AnalogAutoMuteValue.ValueChanged
        If FormOn = 0 Then
            Exit Sub
        End If
        SendData("0609 00 01 " & CStr(AnalogAutoMuteValue.Value))
    End Sub
    Private Sub CheckBoxAutoStandbySw_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutoStandbySw.CheckedChanged
        If FormOn = 0 Then
            Exit Sub
        End If
        Dim AutoStandbySw As String
        If CheckBoxAutoStandbySw.Checked = True Then
            AutoStandbySw = "1"
        Else
            AutoStandbySw = "0"
        End If
        SendData("060A 00 01 " & AutoStandbySw)
    End Sub

    Private Sub AutoStandbyTime_ValueChanged(sender As Object, e As EventArgs) Handles AutoStandbyTime.ValueChanged
        If FormOn = 0 Then
            Exit Sub
        End If
        SendData("060B 00 01 " & CStr(AutoStandbyTime.Value))
    End Sub
End Class
