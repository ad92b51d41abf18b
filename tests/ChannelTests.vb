Imports System.Drawing
Imports System.Reflection

<Collection("Program")>
Public Class ChannelTests

    ' Typing a gain and Enter sends it to the channel's address; the device's gain shows and moves
    ' the knob.
    <Fact>
    Public Sub TypedGainReachesItsChannelAndTheDeviceGainShows()
        Connected()
        Dim box = Item(Of TextBox)("GainText", 3), knob = Item(Of Button)("GainBt", 3)
        Dim before = Text(box), y = Running.Ui(Function() knob.Top)
        Dim mark = Device.Mark()
        Try
            Running.Ui(Sub() box.Text = "-12")
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.True(Sent(mark, "1023 cmd=00 n=1 -12"))
            Assert.Equal("-12.0", Text(box))
            DeviceSets("1023", "-30")
            Assert.True(Running.WaitUntil(Function() Text(box) = "-30.0"))
            Assert.True(Running.Ui(Function() knob.Top) > y)
            ' A lone sign is no gain: Enter and the wheel refuse it and put the last gain back.
            For Each press As Action In {Sub() Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter)),
                                         Sub() Raise(box, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 120))}
                Running.Ui(Sub() box.Text = "-")
                Dim refused = Dialogs.Begin(press)
                Assert.Equal("Error Data：-", Dialogs.Message())
                Running.Answer("OK")
                Assert.True(Running.WaitUntil(refused))
                Assert.Equal("-30.0", Text(box))
            Next
        Finally
            mark = Device.Mark()
            Running.Ui(Sub() box.Text = before)
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.True(Sent(mark, "1023 cmd=00 n=1 " & CSng(before).ToString(Globalization.CultureInfo.InvariantCulture)))
        End Try
    End Sub

    ' Dragging the All knob down lowers the All gain and sends it to 0369 when released.
    <Fact>
    Public Sub KnobDragSendsTheAllGain()
        Connected()
        Dim box = Item(Of TextBox)("GainText", 12), knob = Item(Of Button)("GainBt", 12)
        Dim before = Text(box)
        Dim mark = Device.Mark()
        Try
            Raise(knob, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Raise(knob, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 40, 0))
            Raise(knob, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 40, 0))
            Dim shown = Text(box)
            Assert.True(CSng(shown) < CSng(before))
            Assert.True(Sent(mark, "0369 cmd=00 n=1 " & CSng(shown).ToString(Globalization.CultureInfo.InvariantCulture)))
        Finally
            Running.Ui(Sub() box.Text = before)
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        End Try
    End Sub

    ' A click on the scale below the knob moves it one 5 dB step down, and the release sends it.
    <Fact>
    Public Sub ScaleClickStepsTheGainDown()
        Connected()
        Dim box = Item(Of TextBox)("GainText", 0), scale = Item(Of PictureBox)("GainPictureBox", 0)
        Dim before = Text(box)
        Dim mark = Device.Mark()
        Try
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, 30, Running.Ui(Function() scale.Height) - 20, 0)
            Raise(scale, "OnMouseDown", e)
            Raise(scale, "OnMouseUp", e)
            Dim shown = Text(box)
            Assert.InRange(CSng(before) - CSng(shown), 4.5, 5.5)
            Assert.True(Sent(mark, "1020 cmd=00 n=1 " & CSng(shown).ToString(Globalization.CultureInfo.InvariantCulture)))
        Finally
            Running.Ui(Sub() box.Text = before)
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        End Try
    End Sub

    ' The wheel on a gain box steps 0.1 dB; down then up brings the gain back.
    <Fact>
    Public Sub WheelStepsTheGainByATenth()
        Connected()
        Dim box = Item(Of TextBox)("GainText", 12)
        Dim before = CSng(Text(box))
        Dim mark = Device.Mark()
        Raise(box, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, -120))
        Assert.Equal(before - 0.1F, CSng(Text(box)), 3)
        Assert.True(Sent(mark, "0369 cmd=00 n=1 " & (before - 0.1F).ToString(Globalization.CultureInfo.InvariantCulture)))
        mark = Device.Mark()
        Raise(box, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 120))
        Assert.True(Sent(mark, "0369 cmd=00 n=1 " & before.ToString(Globalization.CultureInfo.InvariantCulture)))
    End Sub

    ' Mute and phase buttons send 1 and 0 to 1030+n and 1040+n; the device's value sets the colour.
    <Fact>
    Public Sub MuteAndPhaseToggleTheirAddressesAndFollowTheDevice()
        Connected()
        Dim mute = Item(Of Button)("GainMuteBt", 4), phase = Item(Of Button)("GainOutPhase", 4)
        Dim mark = Device.Mark()
        Raise(mute, "OnClick", EventArgs.Empty)
        Assert.True(Sent(mark, "1034 cmd=00 n=1 1"))
        Assert.Equal(Color.LimeGreen, Back(mute))
        DeviceSets("1034", "0")
        Assert.True(Running.WaitUntil(Function() Back(mute) = SystemColors.Highlight))
        mark = Device.Mark()
        Raise(phase, "OnClick", EventArgs.Empty)
        Assert.True(Sent(mark, "1044 cmd=00 n=1 1"))
        DeviceSets("1044", "0")
        Assert.True(Running.WaitUntil(Function() Back(phase) = SystemColors.Highlight))
    End Sub

    ' A delay typed in metres goes to 1050+n in ms; the device's delay shows in metres.
    <Fact>
    Public Sub DelayInMetresIsSentInMsAndTheDeviceDelayShowsInMetres()
        Connected()
        Dim delay = Item(Of NumericUpDown)("DelayValue", 2)
        Dim idle = Function() CInt(Running.Field("DelayChangeFlag")) = 0
        Dim mark = Device.Mark()
        Try
            Running.Ui(Sub() Running.Form.sysDelayUnit.SelectedIndex = 1)
            Assert.True(Running.WaitUntil(idle))
            Running.Ui(Sub() delay.Value = 3.41D)
            Assert.True(Sent(mark, "1052 cmd=00 n=1 10"))
            DeviceSets("1052", "20")
            Assert.True(Running.WaitUntil(Function() Running.Ui(Function() delay.Value) = 6.82D))
        Finally
            Assert.True(Running.WaitUntil(idle))
            mark = Device.Mark()
            Running.Ui(Sub()
                           delay.Value = 0
                           Running.Form.sysDelayUnit.SelectedIndex = 0
                       End Sub)
            Assert.True(Sent(mark, "1052 cmd=00 n=1 0"))
        End Try
    End Sub

    ' Meter values that the device sends light the bar up to their level.
    <Fact>
    Public Sub MeterValuesFromTheDeviceLightTheBars()
        Connected()
        Dim bar = CType(Running.Field("InputBLevelLabel"), Label())
        Try
            DeviceSets("0371", "-10")
            Assert.True(Running.WaitUntil(Function() Back(bar(7)) = Color.LightGreen AndAlso Back(bar(6)) = SystemColors.WindowFrame))
            Assert.Equal(Color.LightGreen, Back(bar(34)))
        Finally
            DeviceSets("0371", "-100")
            Assert.True(Running.WaitUntil(Function() Back(bar(34)) = SystemColors.WindowFrame))
        End Try
    End Sub

    ' The three units: 0.341 m per ms, 3.2808399 ft per m, rounded to three decimals.
    <Theory>
    <InlineData(10.0F, 3.41F, 11.188F)>
    <InlineData(50.0F, 17.05F, 55.938F)>
    <InlineData(0.01F, 0.003F, 0.011F)>
    Public Sub DelayUnitsConvertBothWays(ms As Single, m As Single, ft As Single)
        Dim f = Running.Form
        Assert.Equal(m, f.getMsToMeter(ms))
        Assert.Equal(ft, f.getMsToFootage(ms))
        Assert.Equal(ms, f.getMeterToMs(m), 2)
        Assert.Equal(ms, f.getFootageToMs(ft), 2)
    End Sub

    ' Switching the unit shows the stored ms in the new unit within its limit, and a value shown
    ' there is taken back in ms (two decimals shown, so feet drift by a few µs).
    <Theory>
    <InlineData(1, "17.05", "6.82", 20.0F)>
    <InlineData(2, "55.94", "22.38", 20.004F)>
    Public Sub DelayUnitSwitchShowsTheStoredMs(unit As Integer, max As String, shown As String, back As Single)
        Dim ms = CType(Running.Field("DelayTimeMs"), Decimal()), delay = Item(Of NumericUpDown)("DelayValue", 5)
        Try
            Running.Ui(Sub()
                           ms(5) = 20
                           Running.Form.sysDelayUnit.SelectedIndex = unit
                       End Sub)
            Assert.Equal(Decimal.Parse(max, Globalization.CultureInfo.InvariantCulture), Running.Ui(Function() delay.Maximum))
            Assert.Equal(Decimal.Parse(shown, Globalization.CultureInfo.InvariantCulture), Running.Ui(Function() delay.Value))
            Assert.Equal(back, CSng(Running.CallPrivate("getDelayMs", CShort(5))))
            Running.Ui(Sub() Running.Form.sysDelayUnit.SelectedIndex = 0)
            Assert.Equal(50D, Running.Ui(Function() delay.Maximum))
            Assert.Equal(20D, Running.Ui(Function() delay.Value))
        Finally
            Running.Ui(Sub()
                           ms(5) = 0
                           Running.Form.sysDelayUnit.SelectedIndex = 0
                       End Sub)
            Running.CallPrivate("sysDelayUnit_SelectedIndexChanged", Running.Form.sysDelayUnit, EventArgs.Empty)
        End Try
    End Sub

    ' A gain is held between -60 and the top of its scale (+6, +3 on channels 3 and 4, 0 for All),
    ' and the knob's place gives the value back within a pixel.
    <Theory>
    <InlineData(0, "9", "6.0")>
    <InlineData(3, "9", "3.0")>
    <InlineData(12, "2", "0.0")>
    <InlineData(7, "-75", "-60.0")>
    <InlineData(12, "-12.34", "-12.3")>
    Public Sub GainIsClampedToItsScaleAndTheKnobAgrees(channel As Integer, typed As String, shown As String)
        Dim box = Item(Of TextBox)("GainText", channel)
        Dim before = Text(box)
        Try
            Running.Ui(Sub()
                           Running.SetField("GainNum", CShort(channel))
                           box.Text = typed
                           Running.CallPrivate("setPbGain")
                       End Sub)
            Assert.Equal(shown, Text(box))
            Running.CallPrivate("setTextGain")
            Assert.Equal(CSng(shown), CSng(Text(box)), 0.15F)
        Finally
            Running.Ui(Sub()
                           box.Text = before
                           Running.CallPrivate("setPbGain")
                       End Sub)
        End Try
    End Sub

    ' Each channel's gain, mute, phase and delay go to their own address (All to 0369 and 036A).
    ' The current value is sent again, so nothing changes.
    <Theory>
    <InlineData("gain", 0, "1020")>
    <InlineData("gain", 11, "102B")>
    <InlineData("gain", 12, "0369")>
    <InlineData("mute", 5, "1035")>
    <InlineData("mute", 12, "036A")>
    <InlineData("phase", 11, "104B")>
    <InlineData("delay", 0, "1050")>
    <InlineData("delay", 11, "105B")>
    Public Sub EachChannelHasItsAddress(kind As String, channel As Integer, addr As String)
        Connected()
        Dim mark = Device.Mark()
        Select Case kind
            Case "gain"
                Running.SetField("GainNum", CShort(channel))
                Running.CallPrivate("SendDataForGainText")
            Case "mute"
                Dim lit = Back(Item(Of Button)("GainMuteBt", channel)) = Color.LimeGreen
                Running.CallPrivate("SendDataForGainMuteBt", CShort(channel), CShort(If(lit, 1, 0)))
            Case "phase"
                Dim lit = Back(Item(Of Button)("GainOutPhase", channel)) = Color.LimeGreen
                Running.CallPrivate("SendDataForGainOutPhase", CShort(channel), CShort(If(lit, 1, 0)))
            Case "delay"
                Assert.True(Running.WaitUntil(Function() CInt(Running.Field("DelayChangeFlag")) = 0))
                Running.CallPrivate("DelayValue_ValueChanged", Item(Of NumericUpDown)("DelayValue", channel), EventArgs.Empty)
        End Select
        Assert.True(Sent(mark, addr & " cmd=00 n=1 "))
    End Sub

    ' The bar lights every segment at or below the level: green from -51 in 1.5 dB steps, yellow
    ' from -3, red from 0.5; below -51 it stays dark.
    <Theory>
    <InlineData(-52.0F, 0, "WindowFrame")>
    <InlineData(-51.0F, 1, "LightGreen")>
    <InlineData(-10.0F, 28, "LightGreen")>
    <InlineData(-3.0F, 33, "Yellow")>
    <InlineData(0.5F, 35, "Red")>
    Public Sub MeterLightsTheSegmentsUpToTheLevel(level As Single, lit As Integer, top As String)
        Dim bar = Enumerable.Range(0, 35).Select(Function(i) New Label()).ToArray()
        Running.CallPrivate("setVLevel", bar, level)
        Assert.Equal(lit, bar.Count(Function(l) l.BackColor <> SystemColors.WindowFrame))
        Assert.Equal(top, bar(35 - Math.Max(lit, 1)).BackColor.Name)
    End Sub
End Class
