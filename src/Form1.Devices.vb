' Runs the device panel of the form: a search sweeps device IDs on a timer, each found device gets
' a button, and clicking a button connects to that device over whichever of USB, WiFi or serial is
' checked in BtSet. SearchDeviceFuc clears every button and list and sets SearchDeviceIdCount to
' 1; TimerAll_Tick then sends one query per tick and ends the sweep by reselecting the button
' whose ID equals ConnectDeviceID. DeviceList, DeviceIdIndex, DeviceListBtLianTiao,
' DeviceListBtLianTiaoAll and their flag arrays are parallel and indexed by button position, so
' they must be filled in the same order. A right mouse-down sets sIndex, which the context menu
' handlers then use. When userChangeDspData shows unsaved edits, switching device or searching
' first asks whether to save.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelMsg As Label

    ''' <summary>
    ''' Compared with DeviceID when a device is selected, and used at the end of a search to pick
    ''' which button to reselect.
    ''' </summary>
    Dim ConnectDeviceID As UInt16
    ''' <summary>
    ''' Set before the send calls that take no ID argument. During a search it steps from 1 to
    ''' SearchMaxNum and is then set to 0.
    ''' </summary>
    Dim DeviceID As UInt16
    Dim FontDeviceStatusSearch As String
    Dim FontSearchBt As String
    Dim FormOn As Short
    ''' <summary>
    ''' Ticks down in TimerAll_Tick. On reaching zero, USB and serial are closed and the application
    ''' exits.
    ''' </summary>
    Dim closeCount As UInt16
    Dim searchCount As Short
    Dim usbToMcuRate As Short
    ''' <summary>
    ''' Queue of USB commands, each a string of the target ID, a space and the command. Handlers add
    ''' to it instead of sending directly.
    ''' </summary>
    Public usbToMcuData As ArrayList
    Dim DelayChangeFlag As Short
    Dim WiFiConnectCount As Integer
    Dim WiFiPollingSendSw As Short
    ''' <summary>
    ''' True once the serial port has been opened by a search or a selection. While it is true,
    ''' TimerAll_Tick and FixDeviceIdBt_Click send over serial whatever BtSet says.
    ''' </summary>
    Dim PortConnect As Boolean
    ''' <summary>
    ''' Tick countdown after which the serial port is closed. Connect stays disabled until it
    ''' reaches zero.
    ''' </summary>
    Dim countForSerialPort As UInt16
    Dim Rs232ConnectStatus As UInt16
    Dim Rs232PollingSendSw As Short
    ''' <summary>
    ''' Position of the selected device button. It picks the row of DeviceListBtLianTiaoAll whose
    ''' buttons are enabled and clickable.
    ''' </summary>
    Dim CurrentConnectIndex As UInt16
    ''' <summary>
    ''' Device ID for each button position. Saved names are keyed by ID minus one, so ID 3 uses
    ''' "DeviceListName(2)".
    ''' </summary>
    Dim DeviceIdIndex() As UInt16
    Dim DeviceList As ArrayList
    Dim DeviceListBtLianTiao As ArrayList
    ''' <summary>
    ''' One entry per position: 1 while that position's LianTiao button is green, 0 otherwise.
    ''' </summary>
    Dim DeviceListBtLianTiaoFlag() As UInt16
    ''' <summary>
    ''' For each device position, a list of buttons indexed by device position. Loops run j up to
    ''' DeviceList.Count - 1, so each row must hold at least that many buttons. SearchDeviceFuc
    ''' walks rows 0 to 254, so the array needs at least 255 entries.
    ''' </summary>
    Dim DeviceListBtLianTiaoAll() As ArrayList
    ''' <summary>
    ''' Row is the selected device position and column the target position. Clearing a row's buttons
    ''' keeps these flags, so they come back when the row is enabled again.
    ''' </summary>
    Dim DeviceListBtLianTiaoAllFlag(,) As UInt16
    ''' <summary>
    ''' Position chosen by the last right mouse-down on a device button or sub-button. The rename
    ''' and source menu items act on it.
    ''' </summary>
    Dim sIndex As UInt16
    Dim DeviceListName() As String
    ''' <summary>
    ''' Ticks to wait after answering the save prompt before selectIndexDevice is selected. At the
    ''' 100 ms interval a search sets, 10 ticks is about one second.
    ''' </summary>
    Dim CountForTxSaveData As UInt16
    Dim selectIndexDevice As UInt16
    ''' <summary>
    ''' 0 when no search is running. Otherwise the search step, counting from 1 to SearchMaxNum + 2.
    ''' </summary>
    Dim SearchDeviceIdCount As UInt16
    Dim FontDelayFeet As String
    Dim FontDelayMetres As String
    Dim FontDelayMs As String                       '分别选择分别代表什么单位
    Dim FontDeviceStatusSuccess As String           ''设备连接成功
    Dim FontOff As String
    Dim FontOn As String
    Public FontTongBu As String '同步中。。。
    Dim GainBt() As Button
    Private GainMuteBt() As Button
    Private GainOutPhase() As Button
    Dim GainPictureBox() As PictureBox
    Private GainStrData() As String
    Dim GainVolMaxBt() As Button
    Dim GainVolMaxNum() As NumericUpDown
    Friend WithEvents GroupBox61 As GroupBox
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Dim PictureBoxGainG As Graphics
    Dim PictureBoxGainImage As Bitmap
    Dim jiange As Single
    Dim startMove
    Dim BtSpeakers() As ToolStripMenuItem
    Dim Btitle() As Button
    Dim DelayLabel() As Label
    Dim DelayTimeMs() As Decimal
    Dim DelayValue() As NumericUpDown
    Dim DeviceMcuId As String
    Dim DeviceName As String
    Dim DeviceNum As Short
    Dim DeviceStatusSuccess As String
    Dim FontDeviceLink As String
    Dim FontDeviceStatusError As String
    Dim FrmMy As Form1
    Dim GroupBoxMain() As GroupBox
    Dim InputALevelLabel() As Label
    Dim InputBLevelLabel() As Label
    Dim InputCLevelLabel() As Label
    Dim InputDLevelLabel() As Label
    Dim OutputALevelLabel() As Label
    Dim OutputBLevelLabel() As Label
    Dim OutputCLevelLabel() As Label
    Dim OutputDLevelLabel() As Label
    Dim PeqBtBypass As Button
    Dim PeqBtResetAllPeq As Button
    Dim PeqG
    Dim PeqbgImage As Bitmap
    Dim RoutePreBt() As Button
    Dim RouteVol() As NumericUpDown
    Dim Rs232RxData As ArrayList
    Dim Rs232RxStop As Boolean
    Dim Rs232TxData As ArrayList
    Dim Rs232_thread As Threading.Thread
    Dim WiFiRxStop As Boolean
    Dim SendDataOkFlag As Integer
    Dim VolLevel() As Single
    Dim W As Integer
    Dim WiFiCount As Integer
    Public closeTime As Integer
    Dim countForMsgFlash As Integer
    Dim openFileTongBu As Integer
    Dim sendDataTemp As String
    Dim setRoutePreMsgBoxMsg As String
    Dim setRoutePreMsgBoxTitle As String
    Dim setWiFiMsgBoxMsg As String
    Dim setWiFiMsgBoxTitle As String
    Dim softVer As String
    Dim usbRunStatus As Boolean
    Dim usbSearchDeviceThread As Threading.Thread
    Dim usbSendDataThread As Threading.Thread
    Dim usbToMcuCount As Short
    Dim HID As USBHid
    ''' <summary>
    ''' Opens the ReName dialog with the button's current text and writes reN back afterwards, so
    ''' the name stays the same if the dialog leaves reN untouched.
    ''' </summary>
    Private Sub reNameDevice(sender As Object)
        reN = sender.Text()
        ReName.TextName.Text = reN
        ReName.ShowDialog()
        sender.Text() = reN
        For j As Integer = 0 To DeviceList.Count - 1
            ' The name is stored and saved under the key of the ID at sIndex, the same key
            ' AddDevice reads. The matching sub-button is renamed in every row that has buttons.
            DeviceListName(sIndex) = reN
            WriteSaveFile("DeviceListName(" & DeviceIdIndex(sIndex) - 1 & ")", DeviceListName(sIndex))
            If DeviceListBtLianTiaoAll(j).Count > 0 Then
                DeviceListBtLianTiaoAll(j).Item(sIndex).Text() = reN
            End If
        Next
    End Sub

    ''' <summary>
    ''' Renames the button at the position set by the right mouse-down that opened this menu.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        zDebug("重命名 " & sIndex.ToString())
        reNameDevice(DeviceList.Item(sIndex))
    End Sub

    Private Sub AnalogToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AnalogToolStripMenuItem1.Click
        zDebug("Analog")
        ' Only the transport checked in BtSet is used. With none checked nothing is sent, but
        ' SourceSelect below still changes. USB queues it as every other command, so that it does
        ' not go out while the sender's report is in flight.
        If BtSet(0).Checked Then
            ' The last field, 0, 1 or 2, is the same value that SourceSelect takes for this source
            ' below.
            usbToMcuData.Add(DeviceIdIndex(sIndex) & " 036B 00 01 0")
        ElseIf BtSet(1).Checked Then
            SendWiFiData1(DeviceIdIndex(sIndex), "036B 00 01 0")
        ElseIf BtSet(2).Checked Then
            Rs232SendData0(DeviceIdIndex(sIndex), "036B 00 01 0")
        End If
        ' SourceSelect shows only the selected device, so it changes only when the right-clicked
        ' device is that device.
        If CurrentConnectIndex = sIndex Then
            SourceSelect.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Analog item, with source value 1 and SourceSelect index 1.
    ''' </summary>
    Private Sub DigitalLToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DigitalLToolStripMenuItem1.Click
        zDebug("Digital L")
        If BtSet(0).Checked Then
            usbToMcuData.Add(DeviceIdIndex(sIndex) & " 036B 00 01 1")
        ElseIf BtSet(1).Checked Then
            SendWiFiData1(DeviceIdIndex(sIndex), "036B 00 01 01")
        ElseIf BtSet(2).Checked Then
            Rs232SendData0(DeviceIdIndex(sIndex), "036B 00 01 1")
        End If
        If CurrentConnectIndex = sIndex Then
            SourceSelect.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Analog item, with source value 2 and SourceSelect index 2.
    ''' </summary>
    Private Sub DigitalRToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DigitalRToolStripMenuItem1.Click
        zDebug("Digital R")
        If BtSet(0).Checked Then
            usbToMcuData.Add(DeviceIdIndex(sIndex) & " 036B 00 01 2")
        ElseIf BtSet(1).Checked Then
            SendWiFiData1(DeviceIdIndex(sIndex), "036B 00 01 2")
        ElseIf BtSet(2).Checked Then
            Rs232SendData0(DeviceIdIndex(sIndex), "036B 00 01 2")
        End If
        If CurrentConnectIndex = sIndex Then
            SourceSelect.SelectedIndex = 2
        End If
    End Sub

    ''' <summary>
    ''' Builds the button for one found device. Its text comes from the saved name of key id minus
    ''' one, so id 1 reads "DeviceListName(0)".
    ''' </summary>
    Private Sub AddDevice(id As UInt16, x As Integer, y As Integer)
        Dim devBt As New Button
        devBt.Location = New Point(x, y)
        devBt.Size = New Size(50, 25)
        zDebug("add id=" & id)
        Dim s As String
        s = getSaveData("DeviceListName(" & id - 1 & ")")
        devBt.Text = s

        devBt.BackColor = SystemColors.Highlight
        devBt.FlatStyle = FlatStyle.Flat
        devBt.ForeColor = Color.White
        ' Sharing the device context menu lets a right-click open rename and source selection for
        ' this button.
        devBt.ContextMenuStrip = ContextMenuStripForDevice

        AddHandler devBt.Click, AddressOf DeviceBt_Click
        AddHandler devBt.MouseDown, AddressOf DeviceBt_MouseDown

        DeviceList.Add(devBt)
        ' After Add, Count - 1 is the new button's position. Storing the ID and a fresh empty row
        ' there keeps the parallel arrays aligned; AddDeviceBtLianTiaoAll fills that row later.
        DeviceIdIndex(DeviceList.Count - 1) = id
        DeviceListBtLianTiaoAll(DeviceList.Count - 1) = New ArrayList
        PanelDevice.Controls.Add(devBt)
    End Sub

    ''' <summary>
    ''' Reads the current button state rather than e. On a right press it records the pressed
    ''' button's position in sIndex before the context menu uses it. If no button matches, sIndex
    ''' keeps its old value.
    ''' </summary>
    Private Sub DeviceBt_MouseDown(sender As Object, e As MouseEventArgs)
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
        ElseIf Control.MouseButtons = Windows.Forms.MouseButtons.Right Then
            For i As Integer = 0 To DeviceList.Count - 1
                If DeviceList(i).GetHashCode() = sender.GetHashCode() Then
                    sIndex = i
                    Exit For
                End If
            Next
            zDebug("MouseDown Right: " & sIndex.ToString())
        End If
    End Sub
    ''' <summary>
    ''' Connects to the device at position i unless its button is already green. USB queues the
    ''' connect command; WiFi resets the connect count and turns on polling; serial opens the port
    ''' if needed and then sends. In every case the button is then turned green.
    ''' </summary>
    Private Sub selectDeviceBt(i As UInt16)
        zDebug("ID=" & DeviceIdIndex(i).ToString())
        CurrentConnectIndex = i
        zDebug("i=" & i.ToString())
        Try
            If DeviceList(i).BackColor <> Color.LimeGreen Then
                If BtSet(0).Checked Then
                    DeviceID = DeviceIdIndex(i)
                    CurrentDeviceId.Value = DeviceID
                    usbToMcuData.Add(DeviceID & " 0000 01 01 1")
                    ' usbToMcuRate is reset only when reselecting the same ID as ConnectDeviceID.
                    If ConnectDeviceID = DeviceID Then
                        usbToMcuRate = 0
                    End If
                    If showTongBuSw = 0 Then
                        showTongBuSw = 1
                    End If
                ElseIf BtSet(1).Checked Then
                    DeviceID = DeviceIdIndex(i)
                    CurrentDeviceId.Value = DeviceID
                    WiFiConnectCount = 0
                    SendWiFiData("0000 01 01 1")
                    TimerForWiFiInterval = 0
                    WiFiPollingSendSw = 1
                    If showTongBuSw = 0 Then
                        showTongBuSw = 1
                    End If
                ElseIf BtSet(2).Checked Then
                    Rs232PollingSendSw = 0
                    If SerialPort1.IsOpen = False Then
                        Serial_Port_Init()
                        SerialPort1.Open()
                    End If
                    PortConnect = True
                    LabelMsg.ForeColor = Color.LimeGreen

                    DeviceID = DeviceIdIndex(i)
                    CurrentDeviceId.Value = DeviceID
                    Rs232SendData("0000 01 01 1")
                End If
                DeviceList(i).BackColor = Color.LimeGreen
                ' With a single device, the LianTiao buttons stay disabled and gray.
                If DeviceList.Count > 1 Then
                    ' Restores this position's LianTiao button and, if its flag is on, the state
                    ' of its row of sub-buttons from the stored flags.
                    DeviceListBtLianTiao(i).Enabled = True
                    If DeviceListBtLianTiaoFlag(i) = 1 Then
                        DeviceListBtLianTiao(i).BackColor = Color.LimeGreen
                        For j As Integer = 0 To DeviceList.Count - 1
                            DeviceListBtLianTiaoAll(i).Item(j).Enabled() = True
                            If DeviceListBtLianTiaoAllFlag(i, j) = 1 Then
                                DeviceListBtLianTiaoAll(i).Item(j).BackColor = Color.LimeGreen
                            Else
                                DeviceListBtLianTiaoAll(i).Item(j).BackColor = SystemColors.Highlight
                            End If
                        Next
                    Else
                        DeviceListBtLianTiao(i).BackColor = SystemColors.Highlight
                    End If
                End If
            End If
        Catch ex As Exception
            ' An exception, for example when the LianTiao lists are shorter than DeviceList, is
            ' shown to the user and logged, and the rest of the update is skipped.
            MessageBox.Show(ex.Message)
            zDebug("error:" & ex.ToString())
        End Try

    End Sub
    ''' <summary>
    ''' The first loop finds the clicked position. With unsaved edits, it sends the save answer and
    ''' defers selection by setting CountForTxSaveData, which TimerAll_Tick counts down before
    ''' calling selectDeviceBt; without unsaved edits it selects at once.
    ''' </summary>
    Private Sub DeviceBt_Click(sender As Object, e As EventArgs)
        Dim i As UInt16
        For i = 0 To DeviceList.Count - 1
            If DeviceList(i).GetHashCode() = sender.GetHashCode() Then
                If DeviceList(i).BackColor <> Color.LimeGreen Then
                    selectIndexDevice = i
                    If userChangeDspData > 0 Then
                        Dim strmsg
                        If LanguageChn.Checked Then
                            strmsg = "是否保存数据？"
                        Else
                            strmsg = "Do you want to save the data?"
                        End If

                        ' No is the default answer.
                        Dim style = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                        Dim title = "Save?"
                        Dim response = MsgBox(strmsg, style, title)
                        If response = vbYes Then    ' User chose Yes.
                            ' Both answers send a command to the device. Only the last field
                            ' differs, 2 for Yes and 1 for No.
                            SendData("0613 0 1 2")
                        Else    ' User chose No.
                            SendData("0613 0 1 1")
                        End If
                        userChangeDspData = 0
                        CountForTxSaveData = 10
                    Else
                        selectDeviceBt(i)
                    End If
                End If
                Exit For
            End If
        Next


        ' Runs even when selection was deferred. Every other device button turns blue, and its
        ' LianTiao button and row of sub-buttons are grayed and disabled.
        For i = 0 To DeviceList.Count - 1
            If DeviceList(i).GetHashCode() <> sender.GetHashCode() Then
                DeviceList(i).BackColor = SystemColors.Highlight
                DeviceListBtLianTiao(i).Enabled = False
                DeviceListBtLianTiao(i).BackColor = Color.Gray
                For j As Integer = 0 To DeviceList.Count - 1
                    DeviceListBtLianTiaoAll(i).Item(j).Enabled() = False
                    DeviceListBtLianTiaoAll(i).Item(j).BackColor = Color.Gray
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Starts gray and disabled until selectDeviceBt enables it. It is appended, so it must be
    ''' added in the same order as AddDevice for positions to match.
    ''' </summary>
    Private Sub AddDeviceBtLianTiao(id As String, x As Integer, y As Integer)
        Dim devBtLianTiao As New Button
        devBtLianTiao.Location = New Point(x, y)
        devBtLianTiao.Size = New Size(40, 25)
        devBtLianTiao.Text = id
        devBtLianTiao.BackColor = Color.Gray
        devBtLianTiao.FlatStyle = FlatStyle.Flat
        devBtLianTiao.ForeColor = Color.White
        devBtLianTiao.Enabled = False
        AddHandler devBtLianTiao.Click, AddressOf DeviceListBtLianTiao_Click
        DeviceListBtLianTiao.Add(devBtLianTiao)
        PanelDevice.Controls.Add(devBtLianTiao)
    End Sub

    ''' <summary>
    ''' Toggles the clicked LianTiao button between Highlight and LimeGreen, and its flag follows.
    ''' Turning it on enables its row and colors each sub-button from DeviceListBtLianTiaoAllFlag;
    ''' turning it off disables and grays the row but leaves those flags as they were.
    ''' </summary>
    Private Sub DeviceListBtLianTiao_Click(sender As Object, e As EventArgs)
        Dim i As UInt16
        For i = 0 To DeviceListBtLianTiao.Count - 1
            If DeviceListBtLianTiao(i).GetHashCode() = sender.GetHashCode() Then
                zDebug("i=" & i.ToString())
                If DeviceListBtLianTiao(i).BackColor = SystemColors.Highlight Then
                    DeviceListBtLianTiao(i).BackColor = Color.LimeGreen
                    DeviceListBtLianTiaoFlag(i) = 1
                    For j As Integer = 0 To DeviceList.Count - 1
                        DeviceListBtLianTiaoAll(i).Item(j).Enabled() = True
                        If DeviceListBtLianTiaoAllFlag(i, j) = 1 Then
                            DeviceListBtLianTiaoAll(i).Item(j).BackColor = Color.LimeGreen
                        Else
                            DeviceListBtLianTiaoAll(i).Item(j).BackColor = SystemColors.Highlight
                        End If
                    Next
                Else
                    DeviceListBtLianTiao(i).BackColor = SystemColors.Highlight
                    DeviceListBtLianTiaoFlag(i) = 0
                    For j As Integer = 0 To DeviceList.Count - 1
                        DeviceListBtLianTiaoAll(i).Item(j).Enabled() = False
                        DeviceListBtLianTiaoAll(i).Item(j).BackColor = Color.Gray
                    Next
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Appends one sub-button to row h. Its column is its position in that row, so the buttons must
    ''' be added in device order.
    ''' </summary>
    Private Sub AddDeviceBtLianTiaoAll(h As UInt16, id As String, x As Integer, y As Integer)
        Dim devBtLianTiaoAll As New Button
        devBtLianTiaoAll.Location = New Point(x, y)
        devBtLianTiaoAll.Size = New Size(40, 25)
        devBtLianTiaoAll.Text = id
        devBtLianTiaoAll.BackColor = Color.Gray
        devBtLianTiaoAll.FlatStyle = FlatStyle.Flat
        devBtLianTiaoAll.ForeColor = Color.White
        devBtLianTiaoAll.Enabled = False
        devBtLianTiaoAll.ContextMenuStrip = ContextMenuStripForDevice
        AddHandler devBtLianTiaoAll.Click, AddressOf DeviceListBtLianTiaoAll_Click
        ' The context menu and MouseDown handler let rename and source selection target a device
        ' from its sub-button too.
        AddHandler devBtLianTiaoAll.MouseDown, AddressOf DeviceListBtLianTiaoAll_MouseDown
        DeviceListBtLianTiaoAll(h).Add(devBtLianTiaoAll)
        PanelDevice.Controls.Add(devBtLianTiaoAll)
    End Sub

    ''' <summary>
    ''' Searches only the row of CurrentConnectIndex, the only row left enabled. The column found
    ''' becomes sIndex, so menu actions apply to device position j.
    ''' </summary>
    Private Sub DeviceListBtLianTiaoAll_MouseDown(sender As Object, e As MouseEventArgs)
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
        ElseIf Control.MouseButtons = Windows.Forms.MouseButtons.Right Then
            For j As Integer = 0 To DeviceList.Count - 1
                If DeviceListBtLianTiaoAll(CurrentConnectIndex).Item(j).GetHashCode() = sender.GetHashCode() Then
                    sIndex = j
                    Exit For
                End If
            Next
            zDebug("MouseDown Right: " & sIndex.ToString())
        End If
    End Sub
    ''' <summary>
    ''' Toggles flag (CurrentConnectIndex, j) together with the button color. The flags persist
    ''' while other devices are selected.
    ''' </summary>
    Private Sub DeviceListBtLianTiaoAll_Click(sender As Object, e As EventArgs)

        For j As Integer = 0 To DeviceList.Count - 1
            If DeviceListBtLianTiaoAll(CurrentConnectIndex).Item(j).GetHashCode() = sender.GetHashCode() Then
                If DeviceListBtLianTiaoAll(CurrentConnectIndex).Item(j).BackColor = SystemColors.Highlight Then
                    DeviceListBtLianTiaoAll(CurrentConnectIndex).Item(j).BackColor = Color.LimeGreen
                    DeviceListBtLianTiaoAllFlag(CurrentConnectIndex, j) = 1
                Else
                    DeviceListBtLianTiaoAll(CurrentConnectIndex).Item(j).BackColor = SystemColors.Highlight
                    DeviceListBtLianTiaoAllFlag(CurrentConnectIndex, j) = 0
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only logs the matched position and the checked state. If no button matches, i ends at
    ''' DeviceList.Count. The sender must expose Checked, which is read late-bound.
    ''' </summary>
    Private Sub DeviceCb_CheckedChanged(sender As Object, e As EventArgs)
        Dim i As UInt16
        Dim flag As String

        For i = 0 To DeviceList.Count - 1
            If sender.GetHashCode() = DeviceList(i).GetHashCode() Then
                zDebug("PanelDevice.Controls.Item(" & i & ")=?" & PanelDevice.Controls.Count.ToString())
                Exit For
            End If
        Next
        If sender.Checked = True Then
            ' Assigning an integer to a String gives "1" or "0".
            flag = 1
        Else
            flag = 0
        End If
        zDebug("DeviceList.Item(" & i & ")=" & flag)
    End Sub

    ''' <summary>
    ''' On serial, an already open port is closed first, resetting the connection status and labels,
    ''' and is then reopened with the receiver restarted. USB and WiFi need no setup here. All
    ''' device controls are then disposed and the lists emptied, and setting SearchDeviceIdCount to
    ''' 1 starts the sweep in TimerAll_Tick.
    ''' </summary>
    Private Sub SearchDeviceFuc()
        Try
            If BtSet(0).Checked Then


            ElseIf BtSet(1).Checked Then

            ElseIf BtSet(2).Checked Then
                If SerialPort1.IsOpen = True Then
                    Rs232ConnectStatus = 0
                    PortConnect = False
                    Connect.Text = "连接"
                    LabelMsg.ForeColor = Color.Red
                    LabelMsg.Text = FontDeviceStatusSearch
                    FixDeviceIdBt.Enabled = False
                    SerialPort1.Close()
                    zDebug("关闭串口")
                End If
                Serial_Port_Init()
                SerialPort1.Open()
                zDebug("打开串口")
                PortConnect = True
                StartRs232Receiver()
            End If
            CurrentConnectIndex = 0
            userChangeDspData = 0

            ' Clearing the panel only removes controls from it, so each button is disposed
            ' explicitly afterwards.
            PanelDevice.Controls.Clear()
            For Each c As Control In DeviceList
                c.Dispose()
            Next
            For Each c As Control In DeviceListBtLianTiao
                c.Dispose()
            Next
            DeviceList.Clear()
            DeviceListBtLianTiao.Clear()
            ' Covers rows 0 to 254. Rows never allocated by AddDevice are Nothing and are skipped.
            For i As Integer = 0 To 254
                If DeviceListBtLianTiaoAll(i) IsNot Nothing Then
                    For Each c As Control In DeviceListBtLianTiaoAll(i)
                        c.Dispose()
                    Next
                    DeviceListBtLianTiaoAll(i).Clear()
                End If
            Next
            SearchDeviceIdCount = 1
            SearchBt.Text = "Searching..."
            SearchBt.Enabled = False
            Connect.Enabled = False
            TimerAll.Interval = 100
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' With unsaved edits, only the save answer is sent and no search starts. Because
    ''' userChangeDspData is then 0, the next click searches.
    ''' </summary>
    Private Sub SearchBt_Click(sender As Object, e As EventArgs) Handles SearchBt.Click
        If userChangeDspData > 0 Then
            Dim strmsg
            If LanguageChn.Checked Then
                strmsg = "是否保存数据？"
            Else
                strmsg = "Do you want to save the data?"
            End If

            Dim style = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
            Dim title = "Save?"
            Dim response = MsgBox(strmsg, style, title)
            If response = vbYes Then    ' User chose Yes.
                SendData("0613 0 1 2")
            Else    ' User chose No.
                SendData("0613 0 1 1")
            End If
            userChangeDspData = 0
        Else
            SearchDeviceFuc()
        End If
    End Sub

    Private Sub TimerAll_Tick(sender As Object, e As EventArgs) Handles TimerAll.Tick
        Dim i As Integer
        If closeCount > 0 Then
            closeCount = closeCount - 1
            If closeCount = 0 Then
                usbClose()
                Rs232Close()
                ' Application.Exit raises Closing again, and Form1_Closing would cancel it.
                RemoveHandler Closing, AddressOf Form1_Closing
                Application.Exit()
            End If
        End If

        If searchCount <> 0 Then
            searchCount -= 1
        End If

        If DelayChangeFlag <> 0 Then
            DelayChangeFlag -= 1
        End If

        ' Connect stays disabled for as long as the serial close is pending.
        If countForSerialPort > 0 Then
            Connect.Enabled = False
            countForSerialPort = countForSerialPort - 1
            If countForSerialPort = 0 Then
                SerialPort1.Close()
                Connect.Enabled = True
            End If
        End If

        ' Finishes a device switch deferred by DeviceBt_Click once the save answer has had time to
        ' go out.
        If CountForTxSaveData > 0 Then
            CountForTxSaveData = CountForTxSaveData - 1
            If CountForTxSaveData = 0 Then
                selectDeviceBt(selectIndexDevice)
            End If
        End If
        ' With SearchMaxNum = 3, steps 1 to 3 query IDs 1, 2 and 3 with 060D, step 4 sends 060F
        ' with DeviceID 0, and step 5 ends the search. At 100 ms a step, that takes about half a
        ' second.
        If SearchDeviceIdCount > 0 Then
            If SearchDeviceIdCount < (SearchMaxNum.Value + 1) Then
                DeviceID = SearchDeviceIdCount
                ' An open serial connection takes precedence over the BtSet choice.
                If PortConnect Then
                    Rs232SendData("060D 0 1 0")
                Else
                    If BtSet(0).Checked Then
                        SendData("060D 0 1 0")
                    ElseIf BtSet(1).Checked Then
                        TimerForWiFiInterval = 100
                        SendWiFiData("060D 0 1 0")
                    End If
                End If

            ElseIf SearchDeviceIdCount = (SearchMaxNum.Value + 1) Then
                DeviceID = 0
                If PortConnect Then
                    Rs232SendData("060F 0 1 0")
                Else
                    If BtSet(0).Checked Then
                        SendData("060F 0 1 0")
                    ElseIf BtSet(1).Checked Then
                        TimerForWiFiInterval = 100
                        SendWiFiData("060F 0 1 0")
                    End If
                End If
            ElseIf SearchDeviceIdCount = (SearchMaxNum.Value + 2) Then
            End If
            zDebug("搜索中DeviceID=" & DeviceID)
            ' On the last step the search button is restored, and Connect is enabled only if
            ' ComboBoxDeviceId has items.
            If SearchDeviceIdCount = (SearchMaxNum.Value + 2) Then
                TimerAll.Interval = 100
                SearchDeviceIdCount = 0
                SearchBt.Text = FontSearchBt
                SearchBt.Enabled = True
                If ComboBoxDeviceId.Items.Count > 0 Then
                    Connect.Enabled = True
                End If
                ' Reselects the device whose ID equals ConnectDeviceID. If none was found, no
                ' button is selected.
                If DeviceList.Count > 0 Then
                    For i = 0 To DeviceList.Count - 1
                        If DeviceIdIndex(i) = ConnectDeviceID Then
                            selectDeviceBt(i)
                            usbToMcuRate = 0
                            Exit For
                        End If
                    Next
                End If
            Else
                ' Advanced after sending, so the next tick handles the next ID.
                SearchDeviceIdCount += 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks the device at DeviceID to take the ID now in CurrentDeviceId, addressing the command to
    ''' the old ID. It goes over serial when PortConnect is true and on the USB queue otherwise. If
    ''' the ID is unchanged, a message is shown and nothing is sent.
    ''' </summary>
    Private Sub FixDeviceIdBt_Click(sender As Object, e As EventArgs) Handles FixDeviceIdBt.Click
        If DeviceID = CurrentDeviceId.Value Then
            MsgBox("ID没有改变！")
        Else
            If PortConnect Then
                Rs232SendData0(DeviceID, "060E 0 1 " & CurrentDeviceId.Value)
            Else
                usbToMcuData.Add(DeviceID & " 060E 0 1 " & CurrentDeviceId.Value)
            End If

        End If
    End Sub

    Private Sub CheckBoxAutoPowerOnSw_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutoPowerOnSw.CheckedChanged
        Dim flag As String
        ' While FormOn is 0, changes to the check box send nothing.
        If FormOn = 0 Then
            Exit Sub
        End If
        If sender.Checked = True Then
            flag = 1
        Else
            flag = 0
        End If
        SendData("060C 00 01 " & flag)

    End Sub
    ''' <summary>
    ''' Sends on every value change, including changes made in code, with Value appended; a value of
    ''' 5 gives "1060 00 01 5".
    ''' </summary>
    Private Sub NumericUpDown330_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown330.ValueChanged
        SendData("1060 00 01 " & NumericUpDown330.Value)

    End Sub

    ''' <summary>
    ''' Same as NumericUpDown330, with command 1061.
    ''' </summary>
    Private Sub NumericUpDown332_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown332.ValueChanged
        SendData("1061 00 01 " & NumericUpDown332.Value)

    End Sub
End Class
