Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' The serial (RS485) and WiFi links, chosen in the Setting menu, to the device stand-in; each test
' ends back on USB with the save file as it was.
<Collection("Program")>
Public Class LinkTests
    Private Shared ReadOnly Serial As String = If(Environment.GetEnvironmentVariable("ZALNOTRO_SERIAL"), "/dev/ttyUSB0")
    Private Shared ReadOnly TcpPort As String = If(Environment.GetEnvironmentVariable("ZALNOTRO_TCP_PORT"), "8060")

    <Fact>
    Public Sub SerialSearchFindsTheDevicesThenConnectsAndSyncs()
        Dim save As String = Running.SaveFile()
        Dim mark As Integer = Device.Mark()
        Try
            ' The search sits on the System Set page. The program opens the last port it lists and
            ' searches there at once.
            Running.Post(Sub() Running.Form.BtSystemset.PerformClick())
            Running.Post(Sub() Running.Form.MenuSetRS232.PerformClick())
            Running.WaitUntil(Function() Running.Dialog(0) IsNot Nothing OrElse Running.Ui(Function() Running.Form.SearchBt.Enabled AndAlso Running.Form.portnamebox.Visible))
            If Running.Dialog(0) IsNot Nothing Then Running.Answer("OK")
            Assert.Contains("SetConnectModeSelect=2", Running.SaveFile())
            If Running.Ui(Function() Running.Form.portnamebox.Text) <> Serial Then
                Running.Ui(Sub() Running.Form.portnamebox.Text = Serial)
                Running.Post(Sub() Running.Form.SearchBt.PerformClick())
            End If
            Assert.True(Got(mark, "RX serial", "addr=0000 cmd=01 n=1 1", 30))
            Assert.True(Got(mark, "TX serial", "addr=0000 cmd=01 n=1 2", 30))
            Assert.True(Synced())
            Assert.Equal({"1", "2"}, DeviceButtons())
        Finally
            BackToUsb(save)
        End Try
    End Sub

    <Fact>
    Public Sub WiFiConnectsToTheSavedAddressThenSearchesAndSyncs()
        Dim save As String = Running.SaveFile()
        Dim mark As Integer = Device.Mark()
        Try
            ConnectWiFi(save)
            Assert.True(Got(mark, "RX tcp", "addr=0600 cmd=00 n=1 0", 30))
            Assert.True(Got(mark, "TX tcp", "addr=0000 cmd=01 n=1 2", 30))
            Assert.True(Synced())
            Assert.Contains("SetConnectModeSelect=1", Running.SaveFile())
            Assert.Equal({"1", "2"}, DeviceButtons())
        Finally
            BackToUsb(save)
        End Try
    End Sub

    <Fact>
    Public Sub WiFiThatIsRefusedSaysSoAndUnchecksWiFi()
        Dim save As String = Running.SaveFile()
        Try
            Dim listener As New TcpListener(IPAddress.Loopback, 0)
            listener.Start()
            Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
            listener.Stop()
            File.WriteAllText(SaveFilePath, save & "WiFiAddress=127.0.0.1:" & port & Environment.NewLine)
            Running.Post(Sub() Running.Form.MenuSetWiFi.PerformClick())
            Assert.Equal("WiFi连接失败!请连接WiFi:X8Pro并重试", Dialogs.Message(30))
            Running.Answer("OK")
            Assert.True(Running.WaitUntil(Function() Not Running.Ui(Function() Running.Form.MenuSetWiFi.Checked)))
        Finally
            BackToUsb(save)
        End Try
    End Sub

    <Fact>
    Public Sub WiFiChangeSendsTheNameAndPasswordToTheDevice()
        Dim save As String = Running.SaveFile()
        Dim name As String = Running.Ui(Function() Running.Form.WiFiNameText.Text)
        Dim password As String = Running.Ui(Function() Running.Form.WiFiSNText.Text)
        Try
            ConnectWiFi(save)
            Assert.True(Synced())
            Dim mark As Integer = Device.Mark()
            Running.Ui(Sub()
                           Running.Form.WiFiNameText.Text = "ZalnoTro24"
                           Running.Form.WiFiSNText.Text = "secret-pass1"
                       End Sub)
            Running.Post(Sub() Running.Form.sysWiFiChangeBt.PerformClick())
            Running.Answer("Yes")
            Assert.True(Got(mark, "RX tcp", "addr=0400 cmd=00 n=8 90 97 108 110 111 84 114 111", 30))
            Assert.True(Got(mark, "RX tcp", "addr=0408 cmd=00 n=2 50 52", 30))
            Assert.True(Got(mark, "RX tcp", "addr=0410 cmd=00 n=8 115 101 99 114 101 116 45 112", 30))
            Assert.True(Got(mark, "RX tcp", "addr=0418 cmd=00 n=4 97 115 115 49", 30))
        Finally
            BackToUsb(save)
            Running.Ui(Sub()
                           Running.Form.WiFiNameText.Text = name
                           Running.Form.WiFiSNText.Text = password
                       End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub WiFiChangeRefusesAPasswordShorterThanEight()
        Dim password As String = Running.Ui(Function() Running.Form.WiFiSNText.Text)
        Try
            Running.Ui(Sub() Running.Form.WiFiSNText.Text = "1234567")
            Running.Post(Sub() Running.Form.sysWiFiChangeBt.PerformClick())
            Assert.Equal("Error:WiFi SN Length:8-16", Dialogs.Message())
        Finally
            Dim box As Form = Running.Dialog(0)
            If box IsNot Nothing Then Running.Ui(Sub() box.Close())
            Running.Ui(Sub() Running.Form.WiFiSNText.Text = password)
        End Try
    End Sub

    Private Shared ReadOnly Property SaveFilePath As String
        Get
            Return Path.Combine(Running.Folder, "Resources", "save.save")
        End Get
    End Property

    ' Points WiFi at the stand-in (the save file's WiFiAddress line, as a user adds it) and chooses it.
    Private Shared Sub ConnectWiFi(save As String)
        File.WriteAllText(SaveFilePath, save & "WiFiAddress=127.0.0.1:" & TcpPort & Environment.NewLine)
        Running.Post(Sub() Running.Form.MenuSetWiFi.PerformClick())
    End Sub

    ' The selected device's sync is done (its last step sets TimerForWiFiInterval to 1 and enables
    ' the ID change) and the sync dialog is closed and not about to open.
    Private Shared Function Synced() As Boolean
        Return Running.WaitUntil(Function() Running.Ui(Function() Running.Form.FixDeviceIdBt.Enabled AndAlso
                                     Running.Field("TimerForWiFiInterval") = 1 AndAlso Running.Field("showTongBuSw") = 0 AndAlso
                                     CType(Running.Field("DeviceList"), ArrayList).Cast(Of Button).Any(Function(b) b.BackColor = Drawing.Color.LimeGreen) AndAlso
                                     Application.OpenForms("TongBu") Is Nothing AndAlso Running.Form.LabelMsg.Text = "Device Connected"), 30)
    End Function

    ' The texts of the device buttons that the search added.
    Private Shared Function DeviceButtons() As String()
        Return Running.Ui(Function() CType(Running.Field("DeviceList"), ArrayList).Cast(Of Button).Select(Function(b) b.Text).ToArray())
    End Function

    ' A record after mark on that link and direction, from any unit ID, that holds text.
    Private Shared Function Got(mark As Integer, linkDir As String, text As String, seconds As Integer) As Boolean
        Return Device.Received(mark, Function(r) r.StartsWith(linkDir & " id=") AndAlso r.Contains(" " & text), seconds)
    End Function

    Private Shared Sub BackToUsb(save As String)
        If Not Running.Ui(Function() Running.Form.MenuSetUSB.Checked) Then Running.Post(Sub() Running.Form.MenuSetUSB.PerformClick())
        Running.WaitUntil(Function() Running.Ui(Function() Running.Form.MenuSetUSB.Checked))
        ' Until USB has connected and synced again and the window takes clicks. The link left behind
        ' has ended by then: its receiving thread closes it once more (WiFiReceived's Catch, through
        ' the UI thread) at the switch, while the USB search waits out its count.
        Synced()
        Dialogs.NoneOpen()
        File.WriteAllText(SaveFilePath, save)
    End Sub
End Class
