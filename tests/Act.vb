Imports System.Drawing
Imports System.Reflection

' The tests' helpers: the device link, the user's actions on controls (many channel and matrix
' controls stay hidden, so the event is raised the way the program joins it) and the stand-in's
' record of the selected device.
Friend Module Act
    ' Waits until the program has selected a device after its start-up search, no search runs (a
    ' link that comes back starts one), the sync has ended (the ID change is enabled again) and no
    ' dialog is open. The start selects the last device only when its 060F answer comes within one
    ' tick of the search; when a loaded machine makes it miss that, the user clicks the first device.
    Public Sub Connected()
        Dim ok = Function() Running.Ui(Function() Running.Form.LabelMsg.Text = CStr(Running.Field("DeviceStatusSuccess")) AndAlso CInt(Running.Field("SearchDeviceIdCount")) = 0 AndAlso
                     Running.Form.FixDeviceIdBt.Enabled AndAlso CInt(Running.Field("showTongBuSw")) = 0 AndAlso Application.OpenForms("TongBu") Is Nothing)
        Dim devices = Function() CType(Running.Field("DeviceList"), ArrayList).Cast(Of Button)().ToArray()
        Running.WaitUntil(Function() CInt(Running.Field("SearchDeviceIdCount")) = 0 AndAlso devices().Length > 0, 60)
        If Not Running.WaitUntil(ok, 5) AndAlso Not devices().Any(Function(b) Back(b) = Color.LimeGreen) Then
            Dialogs.Click(devices()(0))
        End If
        Assert.True(Running.WaitUntil(ok, 60))
        Assert.True(Dialogs.NoneOpen(60))
    End Sub

    ' The test-mode word that the program keeps in save.save.
    Public Function TestModeWord() As String
        Return Running.SaveFile().Split(ControlChars.Lf).First(Function(l) l.StartsWith("testModeSn=")).Substring(11).Trim()
    End Function

    ' Test Mode on the System page with the word in its box (as a user's second click is), then
    ' waits until the device's sync has closed the dialog that it opens.
    Public Sub ToggleTestMode()
        Dim mark = Device.Mark(), word = TestModeWord()
        Running.Ui(Sub()
                       Running.Form.BtSystemset.PerformClick()
                       Running.Form.TextBoxTestModeSn.Text = word
                   End Sub)
        Dialogs.Click(Running.Form.BtTestMode)
        Assert.True(Dialogs.Synced(mark))
        Running.Ui(Sub() Running.Form.TextBoxTestModeSn.Text = "")
    End Sub

    ' Runs a mouse action with a button held down as the program sees it: its handlers read
    ' Control.MouseButtons, which Mono's X11 driver keeps in XplatUIX11.MouseState.
    Public Sub Pressed(button As MouseButtons, action As Action)
        Dim state = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("MouseState", BindingFlags.Static Or BindingFlags.NonPublic)
        Running.Ui(Sub()
                       state.SetValue(Nothing, button)
                       Try
                           action()
                       Finally
                           state.SetValue(Nothing, MouseButtons.None)
                       End Try
                   End Sub)
    End Sub

    ' Waits for the frame "addr=AAAA cmd=CC n=N values" from the selected device after mark.
    Public Function Sent(mark As Integer, frame As String, Optional seconds As Integer = 30) As Boolean
        Return Device.Received(mark, "RX usb id=" & Running.Field("DeviceID").ToString() & " addr=" & frame, seconds)
    End Function

    ' The device changes a register itself and tells the program.
    Public Sub DeviceSets(addr As String, value As String)
        Assert.Equal("ok", Device.Control("set " & addr & " " & value & " " & Running.Field("DeviceID").ToString()))
    End Sub

    ' Raises a control's event through its protected On... method, as a user's action does.
    Public Sub Raise(c As Control, method As String, e As EventArgs)
        Running.Ui(Sub() GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e}))
    End Sub

    Public Function Item(Of T)(array As String, i As Integer) As T
        Return CType(Running.Field(array), T())(i)
    End Function

    Public Function Text(c As Control) As String
        Return Running.Ui(Function() c.Text)
    End Function

    Public Function Back(c As Control) As Color
        Return Running.Ui(Function() c.BackColor)
    End Function
End Module
