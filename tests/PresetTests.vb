Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports System.Resources

' Presets and device-wide commands: recall, save to a device slot, rename, reset, advanced
' reset and power, through the program's own handlers, with the device stand-in as the host.
<Collection("Program")>
Public Class PresetTests
    Implements IDisposable

    Private Shared ReadOnly Art As FieldInfo = GetType(Global.ZalnoTro.My.Resources.Resources).GetField("resourceMan", BindingFlags.Static Or BindingFlags.NonPublic)
    Private ReadOnly artBefore As Object

    ' The art is one blank placeholder for every key: while a test runs, each image the program
    ' takes from My.Resources carries its key as Tag, so that the test can tell which one shows.
    Public Sub New()
        artBefore = Running.Ui(Function() Art.GetValue(Nothing))
        Running.Ui(Sub() Art.SetValue(Nothing, New NamedArt(Global.ZalnoTro.My.Resources.Resources.ResourceManager)))
        Connected()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Running.Ui(Sub() Art.SetValue(Nothing, artBefore))
    End Sub

    Private Class NamedArt
        Inherits ResourceManager
        Private ReadOnly art As ResourceManager
        Public Sub New(art As ResourceManager)
            Me.art = art
        End Sub
        Public Overrides Function GetObject(name As String, culture As CultureInfo) As Object
            Dim o As Object = art.GetObject(name, culture)
            If TypeOf o Is Image Then CType(o, Image).Tag = name
            Return o
        End Function
    End Class

    ' Renames the seventh preset from its menu, as a user does.
    Private Shared Sub RenameSeventh(name As String)
        Running.Post(Sub() Running.Form.sysSetPre7.ContextMenuStrip.Items(0).PerformClick())
        Dim box As ReName = CType(Running.Dialog(), ReName)
        Running.Ui(Sub() box.TextName.Text = name)
        Running.Answer("OK")
        Assert.True(Running.WaitUntil(Function() Running.Ui(Function() Running.Form.sysSetPre7.Text = name)))
    End Sub

    Private Shared Function ArtOf(c As Control) As String
        Return Running.Ui(Function() CStr(c.BackgroundImage.Tag))
    End Function

    ' The sync after a command: the device's sync done, then no sync dialog pending or open. The
    ' stand-in answers at once, so the dialog shows only when the program's 100 ms timer ticks
    ' before that answer, and then closes on it.
    Private Shared Function Synced(mark As Integer) As Boolean
        Return Device.Received(mark, "TX usb id=1 addr=0000 cmd=01 n=1 2", 30) AndAlso
            Running.WaitUntil(Function() CShort(Running.Field("showTongBuSw")) = 0 AndAlso
                                  Running.Ui(Function() Application.OpenForms("TongBu") Is Nothing), 30)
    End Function

    <Fact>
    Public Sub RecallPresetAsksSendsItSyncsAndTurnsItsButtonGreen()
        Dim before As Short = CShort(Running.Field("currentMode"))
        Dim mark As Integer = Device.Mark()
        Running.Ui(Sub() Running.Form.saveToMcu6.PerformClick())
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0001 cmd=01 n=1 5", 30))
        Try
            Running.Post(Sub() Running.Form.sysSetPre6.PerformClick())
            Assert.Equal("Set User Pre2？", Dialogs.Message())
            Running.Answer("Yes")
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0368 cmd=00 n=1 5", 30))
            Assert.True(Synced(mark))
            Assert.Equal("PreReset0Green", ArtOf(Running.Form.sysSetPre6))
            Assert.Equal("PreReset0", ArtOf(Running.Form.sysSetPre5))
        Finally
            Device.Control("set 0368 " & before)
            Running.WaitUntil(Function() CShort(Running.Field("currentMode")) = before, 30)
        End Try
    End Sub

    ' Setting, USB off and on again: the menu is greyed while the link is closed.
    <Fact>
    Public Sub SaveToDeviceSendsTheSlotAndIsOfferedOnlyWhileConnected()
        Assert.True(Running.Ui(Function() Running.Form.saveToDeviceToolStripTextBox.Enabled))
        Dim mark As Integer = Device.Mark()
        Running.Ui(Sub() Running.Form.saveToMcu8.PerformClick())
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0001 cmd=01 n=1 7", 30))
        Try
            Running.Ui(Sub() Running.Form.MenuSetUSB.PerformClick())
            Assert.False(Running.Ui(Function() Running.Form.saveToDeviceToolStripTextBox.Enabled))
        Finally
            Running.Ui(Sub() Running.Form.MenuSetUSB.PerformClick())
            Connected()
        End Try
        Assert.True(Running.Ui(Function() Running.Form.saveToDeviceToolStripTextBox.Enabled))
    End Sub

    <Fact>
    Public Sub RenamePresetChangesItsCaptionsAndKeepsTheNameInTheLanguagesHalf()
        Dim before As String = Running.SaveFile()
        Try
            ' A name with "=" is read back whole at the next start, and renamed again without
            ' losing the file's other lines.
            RenameSeventh("Live=1")
            Dialogs.CheckSaveFile()
            Assert.Equal("Live=1", Running.Ui(Function() Running.Form.sysSetPre7.Text))
            RenameSeventh("Stage")
            Assert.Equal("Stage", Running.Ui(Function() Running.Form.saveToMcu7.Text))
            Assert.Contains("sysSetPre7.Text=Stage/用户预设3", Running.SaveFile().Split(New Char() {ControlChars.Cr, ControlChars.Lf}))
            Assert.Equal(before.Split(ControlChars.Lf).Length, Running.SaveFile().Split(ControlChars.Lf).Length)
        Finally
            File.WriteAllText(Path.Combine(Running.Folder, "Resources", "save.save"), before)
            Running.CallPrivate("checkFile", "Resources\save.save")
        End Try
    End Sub

    <Fact>
    Public Sub ResetAsksSendsItAndSyncs()
        Dim mark As Integer = Device.Mark()
        Running.Post(Sub() Running.Form.sysResetBt.PerformClick())
        Assert.Equal("Reset All?", Dialogs.Message())
        Running.Answer("Yes")
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0002 cmd=01 n=1 1", 30))
        Assert.True(Synced(mark))
    End Sub

    ' The advanced reset button shows only in test mode (another job; turning it on or off waits
    ' for a sync that the stand-in does not send), so its Click is raised as a click would.
    <Fact>
    Public Sub AdvancedResetAsksSendsItAndSyncs()
        Dim mark As Integer = Device.Mark()
        Running.Post(Sub() GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Running.Form.sysHighResetBt, New Object() {EventArgs.Empty}))
        Assert.Equal("Reset All?", Dialogs.Message())
        Running.Answer("Yes")
        Assert.True(Device.Received(mark, "RX usb id=1 addr=0002 cmd=01 n=1 2", 30))
        Assert.True(Synced(mark))
    End Sub

    ' The queue goes out before the next polls, so two polls after the answer show what it sent.
    <Fact>
    Public Sub AnsweringNoSendsNothing()
        Dim mark As Integer = Device.Mark()
        Running.Post(Sub() Running.Form.sysResetBt.PerformClick())
        Running.Answer("No")
        Dim answered As Integer = Device.Mark()
        Assert.True(Running.WaitUntil(Function() Device.Records().Skip(answered).Count(Function(r) r.StartsWith("RX usb id=1 addr=0000 cmd=01 n=1 0")) >= 2, 30))
        Assert.DoesNotContain(Device.Records().Skip(mark), Function(r) r.Contains("addr=0002"))
    End Sub

    ' Power on goes out at once; the icon follows what the device tells (0602, then 0603); power
    ' off asks first.
    <Fact>
    Public Sub PowerSendsItAndTheIconFollowsTheDevice()
        Dim mark As Integer = Device.Mark()
        Try
            Running.Ui(Sub() Running.Form.PowerBt.PerformClick())
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0602 cmd=00 n=1 1", 30))
            Device.Control("set 0602 1")
            Assert.True(Running.WaitUntil(Function() ArtOf(Running.Form.PowerBt) = "PowerGreen", 30))
            Running.Post(Sub() Running.Form.PowerBt.PerformClick())
            Assert.Equal("Do you need to power off?", Dialogs.Message())
            Running.Answer("Yes")
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0602 cmd=00 n=1 0", 30))
            Device.Control("set 0603 0")
            Assert.True(Running.WaitUntil(Function() ArtOf(Running.Form.PowerBt) = "PowerRed", 30))
        Finally
            If CShort(Running.Field("PowerFlag")) <> 0 Then Device.Control("set 0602 0")
            Running.WaitUntil(Function() CShort(Running.Field("PowerFlag")) = 0, 30)
        End Try
    End Sub
End Class
