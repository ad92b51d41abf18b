Imports System.Drawing
Imports System.Globalization
Imports System.Text.RegularExpressions

<Collection("Program")>
Public Class SystemTests

    ''' <summary>
    ''' Formats a value as the device log shows it: through Single and the invariant culture, so the
    ''' separator is a point and trailing zeros drop, e.g. 1.50D gives "1.5".
    ''' </summary>
    Private Shared Function Num(v As Decimal) As String
        Return CSng(v).ToString(CultureInfo.InvariantCulture)
    End Function

    ' A crosspoint's gain goes to 0800+n and its switch to 0900+n; the device's values show.
    <Fact>
    Public Sub CrosspointGainAndSwitchReachTheMatrix()
        Connected()
        ' Crosspoint 17 is 0x11, so its gain address is 0811 and its switch 0911.
        Dim vol = Item(Of NumericUpDown)("RouteVol", 17), bt = Item(Of Button)("RouteBt", 17)
        Dim fontOn = CStr(Running.Field("FontOn"))
        Dim mark = Device.Mark()
        ' One step down; the value sent must be what the box holds afterwards.
        Running.Ui(Sub() vol.DownButton())
        Assert.True(Sent(mark, "0811 cmd=00 n=1 " & Num(Running.Ui(Function() vol.Value))))
        ' The click must switch the crosspoint off: 0 on 0911 and a caption other than FontOn.
        Raise(bt, "OnClick", EventArgs.Empty)
        Assert.True(Sent(mark, "0911 cmd=00 n=1 0"))
        Assert.NotEqual(fontOn, Text(bt))
        ' The device then reports switch on and gain 0, and that alone must bring back the
        ' caption, the green colour and the value.
        DeviceSets("0911", "1")
        DeviceSets("0811", "0")
        Assert.True(Running.WaitUntil(Function() Text(bt) = fontOn AndAlso Back(bt) = Color.LimeGreen AndAlso Running.Ui(Function() vol.Value) = 0))
    End Sub

    ' The first routing preset, once confirmed, switches every crosspoint off and then one input to
    ' each output on (the program's start-up matrix).
    <Fact>
    Public Sub RoutePresetSetsTheMatrixAfterYes()
        Connected()
        Dim fontOn = CStr(Running.Field("FontOn"))
        Dim bt1 = Item(Of Button)("RouteBt", 1), bt17 = Item(Of Button)("RouteBt", 17)
        ' Crosspoint 1 is set on first, so that the preset switching it off can be seen.
        DeviceSets("0901", "1")
        Assert.True(Running.WaitUntil(Function() Text(bt1) = fontOn))
        Dim mark = Device.Mark()
        ' Posted, because the confirmation is modal and would block an invoked call.
        Running.Post(Sub() Raise(Item(Of Button)("RoutePreBt", 0), "OnClick", EventArgs.Empty))
        Running.Answer("Yes")
        ' The preset sends the whole matrix, hence the 90-second wait for 09BB (0xBB, crosspoint
        ' 187).
        Assert.True(Sent(mark, "09BB cmd=00 n=1 1", 90))
        Assert.True(Sent(mark, "0604 cmd=00 n=1 0"))
        Assert.True(Sent(mark, "0901 cmd=00 n=1 0"))
        ' Afterwards crosspoint 1 is off, 17 is on as in the start-up matrix, and crosspoint 1's
        ' gain is -60.
        Assert.NotEqual(fontOn, Text(bt1))
        Assert.Equal(fontOn, Text(bt17))
        Assert.Equal(-60D, Running.Ui(Function() Item(Of NumericUpDown)("RouteVol", 1).Value))
    End Sub

    ' The device's A/B bridge keeps 0, 4, 9 and 13 on and locks the rest of the first block; the
    ' button switches it off (0604 0) and frees the block, all off at -60.
    <Fact>
    Public Sub BridgeFollowsTheDeviceAndTheButtonSwitchesItOff()
        Connected()
        Dim fontOn = CStr(Running.Field("FontOn"))
        Dim bridge = Running.Form.ButtonABbridge, bt = Item(Of Button)("RouteBt", 1), bt0 = Item(Of Button)("RouteBt", 0)
        Dim vol0 = Item(Of NumericUpDown)("RouteVol", 0)
        Try
            ' The checks wait for the green bridge button before reading the locked and held
            ' crosspoints.
            DeviceSets("0604", "1")
            Assert.True(Running.WaitUntil(Function() Back(bridge) = Color.LimeGreen))
            Assert.False(Running.Ui(Function() bt.Enabled))
            Assert.Equal(fontOn, Text(Item(Of Button)("RouteBt", 4)))
            Dim mark = Device.Mark()
            ' Switching the bridge off sends 0604 0 and clears the first block, e.g. crosspoint 15
            ' (0x0F) as 090F 0.
            Raise(bridge, "OnClick", EventArgs.Empty)
            Assert.True(Sent(mark, "0604 cmd=00 n=1 0"))
            Assert.True(Sent(mark, "090F cmd=00 n=1 0"))
            Assert.True(Running.Ui(Function() bt.Enabled))
            Assert.NotEqual(fontOn, Text(Item(Of Button)("RouteBt", 4)))
        Finally
            ' All crosspoints are off after the bridge, so one click turns crosspoint 0 back on,
            ' and its gain 0 goes out as 0800 0.
            Dim mark = Device.Mark()
            Raise(bt0, "OnClick", EventArgs.Empty)
            Running.Ui(Sub() vol0.Value = 0)
            Assert.True(Sent(mark, "0800 cmd=00 n=1 0"))
            Assert.Equal(fontOn, Text(bt0))
        End Try
    End Sub

    ' Each crosspoint n has its own gain (0800+n) and switch (0900+n) address; the current value
    ' is sent again, so nothing changes.
    <Theory>
    <InlineData(0, "0800", "0900")>
    <InlineData(100, "0864", "0964")>
    <InlineData(191, "08BF", "09BF")>
    Public Sub EachCrosspointHasItsAddress(index As Integer, gain As String, switch As String)
        Connected()
        Dim mark = Device.Mark()
        ' The handlers are called directly with the indexed control, resending its current gain
        ' and switch; only address and command are matched, as the value is not known. Index 191
        ' is 0xBF, giving 08BF and 09BF.
        Running.CallPrivate("RouteVol_ValueChanged", Item(Of NumericUpDown)("RouteVol", index), EventArgs.Empty)
        Running.CallPrivate("RouteBt_Send", Item(Of Button)("RouteBt", index))
        Assert.True(Sent(mark, gain & " cmd=00 n=1 "))
        Assert.True(Sent(mark, switch & " cmd=00 n=1 "))
    End Sub

    ' A system switch sends its address (LED boxes inverted: checked sends 0); the device's value
    ' sets the box back.
    <Theory>
    <InlineData("CheckBox46", "0621", "1")>
    <InlineData("CheckBox14", "0611", "0")>
    <InlineData("CheckBox15", "0612", "0")>
    <InlineData("CheckBoxAuoMute", "0608", "1")>
    <InlineData("CheckBoxAutoStandbySw", "060A", "1")>
    <InlineData("CheckBoxAutoPowerOnSw", "060C", "1")>
    Public Sub SystemSwitchReachesItsAddressAndFollowsTheDevice(name As String, addr As String, checkedValue As String)
        Connected()
        Dim box = CType(Running.Ui(Function() Running.Form.Controls.Find(name, True)(0)), CheckBox)
        Dim was = Running.Ui(Function() box.Checked)
        ' Value sent for a state: checkedValue when checked, the other digit otherwise. For
        ' CheckBox14 ("0"), an unchecked box clicked to checked sends 0, and the device's 1
        ' unchecks it again.
        Dim value = Function(c As Boolean) If(c, checkedValue, If(checkedValue = "1", "0", "1"))
        Dim mark = Device.Mark()
        Raise(box, "OnClick", EventArgs.Empty)
        Assert.NotEqual(was, Running.Ui(Function() box.Checked))
        Assert.True(Sent(mark, addr & " cmd=00 n=1 " & value(Not was)))
        ' The device reports the old state's value, which must restore the box.
        DeviceSets(addr, value(was))
        Assert.True(Running.WaitUntil(Function() Running.Ui(Function() box.Checked) = was))
    End Sub

    ' A system value or choice sends its address; the device's value sets it back.
    <Theory>
    <InlineData("AnalogAutoMuteValue", "0609")>
    <InlineData("AutoStandbyTime", "060B")>
    <InlineData("SourceSelect", "036B")>
    <InlineData("UsbWiFiSelect", "0605")>
    Public Sub SystemValueReachesItsAddressAndFollowsTheDevice(name As String, addr As String)
        Connected()
        Dim c = Running.Ui(Function() Running.Form.Controls.Find(name, True)(0))
        ' A combo is read by its index as a Decimal, so both kinds of control compare and format
        ' alike.
        Dim read = Function() Running.Ui(Function() If(TypeOf c Is ComboBox, CDec(CType(c, ComboBox).SelectedIndex), CType(c, NumericUpDown).Value))
        Dim was = read()
        Dim mark = Device.Mark()
        Running.Ui(Sub()
                       If TypeOf c Is ComboBox Then
                           ' The next index wraps after the last item, e.g. 2 of 3 items becomes
                           ' 0, so the choice changes.
                           CType(c, ComboBox).SelectedIndex = (CInt(was) + 1) Mod CType(c, ComboBox).Items.Count
                       Else
                           CType(c, NumericUpDown).UpButton()
                       End If
                   End Sub)
        Assert.NotEqual(was, read())
        Assert.True(Sent(mark, addr & " cmd=00 n=1 " & Num(read())))
        DeviceSets(addr, Num(was))
        Assert.True(Running.WaitUntil(Function() read() = was))
    End Sub

    ' The white-noise test sends level and switch together on 0606; the device's 0606 and 0607 show.
    <Fact>
    Public Sub WhiteNoiseSendsLevelAndSwitchAndFollowsTheDevice()
        Connected()
        Dim box = Running.Form.CheckBoxWhiteNoiseTest, level = Running.Form.WhiteNoiseTestValue
        Dim was = Running.Ui(Function() level.Value)
        Dim mark = Device.Mark()
        Raise(box, "OnClick", EventArgs.Empty)
        ' One click sends both values on 0606 with n=2: the current level, then switch 1.
        Assert.True(Sent(mark, "0606 cmd=00 n=2 " & Num(was) & " 1"))
        Running.Ui(Sub() level.UpButton())
        Assert.True(Sent(mark, "0606 cmd=00 n=2 " & Num(was + 1) & " 1"))
        ' The device's 0607 holds the switch and 0606 the level; 0 and the old level restore both
        ' controls.
        DeviceSets("0607", "0")
        DeviceSets("0606", Num(was))
        Assert.True(Running.WaitUntil(Function() Not Running.Ui(Function() box.Checked) AndAlso Running.Ui(Function() level.Value) = was))
    End Sub

    ' With Test=1 in save.save the factory panel opens from BtPanel; its treble and bass volumes
    ' go to 1060 and 1061 and show the device's values.
    <Fact>
    Public Sub FactoryPanelTrebleAndBassReachTheDevice()
        Connected()
        Dim file = Path.Combine(Running.Folder, "Resources", "save.save"), before = Running.SaveFile()
        ' The page shown before the test is the title with the Highlight colour; Finally returns
        ' to it.
        Dim titles = CType(Running.Field("Btitle"), Button()), page = Running.Ui(Function() Array.FindIndex(titles, Function(b) b.BackColor = SystemColors.Highlight))
        Dim treble = Running.Form.NumericUpDown330, bass = Running.Form.NumericUpDown332
        Dim was = Running.Ui(Function() treble.Value), wasBass = Running.Ui(Function() bass.Value)
        Try
            ' (?m) makes ^ and $ match per line, so only the Test= line becomes Test=1, and
            ' checkFile applies it as a start does.
            System.IO.File.WriteAllText(file, Regex.Replace(before, "(?m)^Test=.*$", "Test=1"))
            Running.CallPrivate("checkFile", "Resources\save.save")
            Running.Ui(Sub() Running.Form.BtPanel.PerformClick())
            Assert.True(Running.Ui(Function() Running.Form.GroupBoxPanel.Visible AndAlso treble.Visible))
            Dim mark = Device.Mark()
            Running.Ui(Sub() treble.UpButton())
            ' Treble steps by 0.1, e.g. 2.0 goes out as "2.1" on 1060.
            Assert.True(Sent(mark, "1060 cmd=00 n=1 " & Num(was + 0.1D)))
            DeviceSets("1061", "-3")
            Assert.True(Running.WaitUntil(Function() Running.Ui(Function() bass.Value) = -3D))
        Finally
            ' Restores treble directly, bass through a device value, then the file, its reload and
            ' the earlier page; the test expects 1061 with the old bass among what was sent after
            ' the mark, and the panel button hidden once Test is back.
            Dim mark = Device.Mark()
            Running.Ui(Sub() treble.Value = was)
            DeviceSets("1061", Num(wasBass))
            System.IO.File.WriteAllText(file, before)
            Running.CallPrivate("checkFile", "Resources\save.save")
            Running.CallPrivate("Btitle_Click", titles(page), EventArgs.Empty)
            Assert.True(Sent(mark, "1061 cmd=00 n=1 " & Num(wasBass)))
            Assert.False(Running.Ui(Function() Running.Form.BtPanel.Visible))
        End Try
    End Sub
End Class
