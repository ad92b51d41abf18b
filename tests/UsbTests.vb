Imports System.Drawing
Imports System.Reflection

' The device jobs over USB (SetConnectModeSelect=0, the start's choice), with the device stand-in
' (IDs 1 and 2) as the host. Each test starts and ends with both IDs found and ID 1 connected.
<Collection("Program")>
Public Class UsbTests

    ' The device buttons (IDs 1 and 2) once the search is over and ID 1 is connected and in sync.
    ' Unless auto, ID 1 is clicked as a user would where the start missed the last ID (Connected).
    ' Other tests' edits are taken as saved, so that a device click does not ask to save them first
    ' (that question would wait for an answer inside SelectDevice's call).
    Private Shared Function Devices(Optional auto As Boolean = False) As Button()
        Running.Ui(Sub() Running.Form.userChangeDspData = 0)
        Dim state = Function() Running.Ui(Function()
                                              Dim list = CType(Running.Field("DeviceList"), ArrayList)
                                              Return String.Join(" ", Running.Field("SearchDeviceIdCount"), list.Count,
                                                                 list.Cast(Of Button).Select(Function(b) b.BackColor.Name).FirstOrDefault(),
                                                                 Running.Form.LabelMsg.Text, Application.OpenForms.Count)
                                          End Function)
        Running.WaitUntil(Function() state().StartsWith("0 2 "), 30)
        If Not auto Then Connected()
        Assert.True(Running.WaitUntil(Function() state() = "0 2 LimeGreen Device Connected 1", 30), state())
        Return Running.Ui(Function() CType(Running.Field("DeviceList"), ArrayList).Cast(Of Button).ToArray())
    End Function

    ' A user's click on a device button: the sync dialog opens, then closes on sync done.
    Private Shared Sub SelectDevice(b As Button)
        Running.Ui(Sub() b.PerformClick())
        Running.WaitUntil(Function() Running.Ui(Function() Application.OpenForms("TongBu") IsNot Nothing), 5)
        Assert.True(Running.WaitUntil(Function() Running.Ui(Function() Application.OpenForms("TongBu") Is Nothing), 20))
    End Sub

    ' A right click on b as the program sees it.
    Private Shared Sub RightClick(b As Control)
        Pressed(MouseButtons.Right, Sub() Raise(b, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)))
    End Sub

    ' Right click on the device button, Rename, type the name, OK.
    Private Shared Sub Rename(b As Button, name As String)
        RightClick(b)
        Running.Post(Sub() Running.Form.ToolStripMenuItem1.PerformClick())
        Dim box = CType(Running.Dialog(), ReName)
        Running.Ui(Sub() box.TextName.Text = name)
        Running.Ui(Sub() box.ButtonOk.PerformClick())
        Assert.True(Running.WaitUntil(Function() Running.Ui(Function() b.Text) = name))
    End Sub

    ' Search Device: IDs 1 to SearchMaxNum are probed (060D), a button appears for each ID the
    ' stand-in answers, and the last ID (060F) is connected again.
    <Fact>
    Public Sub SearchShowsTheStandInsIdsAndConnects()
        Devices()
        Dim mark = Device.Mark()
        Running.Ui(Sub() Running.Form.SearchBt.PerformClick())
        Assert.True(Device.Received(mark, "RX usb id=2 addr=060D cmd=00"))
        Assert.True(Device.Received(mark, "RX usb id=0 addr=060F cmd=00"))
        Dim found = Devices(auto:=True)
        Assert.Equal({"1", "2"}, Running.Ui(Function() found.Select(Function(b) b.Text).ToArray()))
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0000 cmd=01 n=1 1"))
    End Sub

    ' Clicking ID 2 connects to it: the sync dialog counts down on the device's replies (00A6, 0152,
    ' 0209, 02B5) and closes on sync done, and the page shows ID 2's own input (036B). 32 lone
    ' registers that the program does not use come first, so that the dump, like a device's, lasts
    ' longer than the dialog takes to open.
    <Fact>
    Public Sub SelectingADeviceSyncsItsValues()
        Dim d = Devices()
        Dim lines = Enumerable.Range(0, 32).Select(Function(i) String.Format("set {0:X4} 0 2", 4 + 2 * i))
        For Each line In lines.Concat({"set 00A6 0 2", "set 0152 1 2", "set 0209 0 2", "set 02B5 0 2", "set 036B 2 2"})
            Assert.Equal("ok", Device.Control(line))
        Next
        Dim input As Integer = Running.Ui(Function() Running.Form.SourceSelect.SelectedIndex)
        Dim label As Label = Running.Ui(Function() ZalnoTro.My.MyProject.Forms.TongBu.Label2)
        Dim steps As New List(Of String)
        Dim record As EventHandler = Sub(s, e) steps.Add(label.Text)
        Dim mark = Device.Mark()
        Running.Ui(Sub() AddHandler label.TextChanged, record)
        Try
            SelectDevice(d(1))
            Assert.True(Device.Received(mark, "RX usb id=2 addr=0000 cmd=01 n=1 1"))
            Assert.Equal({"4", "3", "2", "1", "0"}, Running.Ui(Function() steps.Take(5).ToArray()))
            Assert.Equal("Digital R", Running.Ui(Function() Running.Form.SourceSelect.Text))
            Assert.Equal(2, Running.Ui(Function() CInt(Running.Field("DeviceID"))))
        Finally
            Running.Ui(Sub() RemoveHandler label.TextChanged, record)
            SelectDevice(d(0))
            Running.Ui(Sub() Running.Form.SourceSelect.SelectedIndex = input)
        End Try
        Devices()
    End Sub

    ' Link ID 1 to ID 2: a later change (auto mute) goes to both; then unlinked, only to ID 1.
    <Fact>
    Public Sub LinkedDevicesBothGetLaterCommands()
        Dim d = Devices()
        Dim link = Running.Ui(Function() CType(CType(Running.Field("DeviceListBtLianTiao"), ArrayList)(0), Button))
        Dim toId2 = Running.Ui(Function() CType(CType(Running.Field("DeviceListBtLianTiaoAll"), ArrayList())(0)(1), Button))
        Dim autoMute = Running.Form.CheckBoxAuoMute
        Running.Ui(Sub() link.PerformClick())
        Running.Ui(Sub() toId2.PerformClick())
        Dim mark = Device.Mark()
        Running.Ui(Sub() autoMute.Checked = Not autoMute.Checked)
        Dim v = If(Running.Ui(Function() autoMute.Checked), "1", "0")
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0608 cmd=00 n=1 " & v))
        Assert.True(Device.Received(mark, "RX usb id=2 addr=0608 cmd=00 n=1 " & v))

        Running.Ui(Sub() toId2.PerformClick())
        Running.Ui(Sub() link.PerformClick())
        mark = Device.Mark()
        Running.Ui(Sub() autoMute.Checked = Not autoMute.Checked)
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0608"))
        Assert.False(Device.Received(mark, "RX usb id=2 addr=0608", 1))
    End Sub

    ' Right click on ID 2, Rename: the button and its link buttons show the name, save.save keeps it.
    <Fact>
    Public Sub RenameShowsTheNameAndKeepsIt()
        Dim d = Devices()
        Rename(d(1), "Sub")
        Try
            Dim row = Running.Ui(Function() CType(Running.Field("DeviceListBtLianTiaoAll"), ArrayList())(0))
            Assert.Equal("Sub", Running.Ui(Function() CType(row(1), Button).Text))
            Assert.Contains("DeviceListName(1)=Sub/2", Running.SaveFile())
        Finally
            Rename(d(1), "2")
        End Try
        Assert.Contains("DeviceListName(1)=2/2", Running.SaveFile())
    End Sub

    ' Right click on ID 2, Input mode: 036B with the item's value reaches ID 2.
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub InputModeReachesThatDevice(value As Integer)
        Dim d = Devices()
        Dim items = {Running.Form.AnalogToolStripMenuItem1, Running.Form.DigitalLToolStripMenuItem1, Running.Form.DigitalRToolStripMenuItem1}
        Dim mark = Device.Mark()
        RightClick(d(1))
        Running.Ui(Sub() items(value).PerformClick())
        Assert.True(Device.Received(mark, "RX usb id=2 addr=036B cmd=00 n=1 " & value))
    End Sub

    ' Change ID: 060E goes to the old ID; a free ID is taken (success), one in use is refused
    ' (failure). A taken ID is changed back.
    <Theory>
    <InlineData(3, "ID修改成功，请重新联机")>
    <InlineData(2, "ID修改失败！")>
    Public Sub ChangeIdShowsTheDevicesAnswer(id As Integer, text As String)
        Dim d = Devices()
        Dim mark = Device.Mark()
        Running.Ui(Sub() Running.Form.CurrentDeviceId.Value = id)
        Running.Ui(Sub() Running.Form.FixDeviceIdBt.PerformClick())
        Assert.True(Device.Received(mark, "RX usb id=1 addr=060E cmd=00 n=1 " & id))
        Assert.Equal(text, Dialogs.Message())
        Running.Answer("OK")
        If id = 3 Then
            Assert.True(Running.WaitUntil(Function() Running.Ui(Function() d(0).Text) = "3"))
            Running.Ui(Sub() Running.Form.CurrentDeviceId.Value = 1)
            Running.Ui(Sub() Running.Form.FixDeviceIdBt.PerformClick())
            Assert.Equal("ID修改成功，请重新联机", Dialogs.Message())
            Running.Answer("OK")
            Assert.True(Running.WaitUntil(Function() Running.Ui(Function() d(0).Text) = "1"))
        Else
            Running.Ui(Sub() Running.Form.CurrentDeviceId.Value = 1)
        End If
        Assert.Equal(1, Running.Ui(Function() CInt(Running.Field("DeviceID"))))
    End Sub
End Class
