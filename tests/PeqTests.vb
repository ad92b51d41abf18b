Imports System.Drawing
Imports System.Globalization
Imports System.Reflection

' PEQ, crossover and limiter: the user's edits on the PEQ page reach the device stand-in
' (USB), and values that the device sends show on the window; then the rules these jobs rest on.
<Collection("Program")>
Public Class PeqTests

    ' Channel 0 (Analog): band n's registers start at &H60 + 6n (en, fc, q, gain, type, flat).
    <Fact>
    Public Sub LeftDragMovesTheBandsFcAndGain()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim fc = Value(f.NumericUpDown120), gain = Value(f.NumericUpDown118)
        Dim h = BoxHeight()
        Try
            Dim mark = Device.Mark()
            ' Pixel 456 is 1 kHz; the +3 dB grid line lies h / 36 * 3 above the centre of the box
            ' as shown.
            Dim y = CInt(h / 2 - h / 36 * 3)
            Drag(MouseButtons.Left, Marker(4), New Point(456, y))
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0078 cmd=00 n=6 1 1000 1.5 3 0 0", 30))
            Assert.Equal(1000D, Value(f.NumericUpDown120))
            Assert.Equal(3D, Value(f.NumericUpDown118))
            Assert.Equal(y, CDbl(Marker(4).Y), 1.0)
            Dim curve As PointF() = Running.Field("PeqPmain")
            Assert.True(curve(456).Y < curve(0).Y - 10)

            Device.Control("set 0079 2000")
            Assert.True(Running.WaitUntil(Function() Value(f.NumericUpDown120) = 2000D, 30))
        Finally
            SetValues(f.NumericUpDown120, fc, f.NumericUpDown118, gain)
            Stored(&H79, fc) : Stored(&H7B, gain)
            GoBack(back)
        End Try
    End Sub

    <Fact>
    Public Sub RightDragSetsTheBandsQ()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim q = Value(f.NumericUpDown113)
        Try
            Dim mark = Device.Mark()
            ' Five pixels to the right take 0.5 off Q (PEQ type).
            Drag(MouseButtons.Right, Marker(5), Point.Round(Marker(5)) + New Size(5, 0))
            Assert.True(Received(mark, "RX usb id=1 addr=007E cmd=00 n=6 1 ", " 1 0 0 0"))
            Assert.Equal(q - 0.5D, Value(f.NumericUpDown113))

            Device.Control("set 0080 4")
            Assert.True(Running.WaitUntil(Function() Value(f.NumericUpDown113) = 4D, 30))
        Finally
            SetValues(f.NumericUpDown113, q)
            Stored(&H80, q)
            GoBack(back)
        End Try
    End Sub

    <Fact>
    Public Sub TypedFcQAndGainReachTheDevice()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim fc = Value(f.NumericUpDown131), q = Value(f.NumericUpDown130), gain = Value(f.NumericUpDown128)
        Try
            Dim mark = Device.Mark()
            TypeInto(f.NumericUpDown131, "500")
            TypeInto(f.NumericUpDown130, "3")
            TypeInto(f.NumericUpDown128, "-6")
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0066 cmd=00 n=6 1 500 3 -6 0 0", 30))
            Dim curve As PointF() = Running.Field("PeqPmain")
            Assert.True(curve(CInt(f.setDataFc(500))).Y > curve(0).Y + 10)

            Device.Control("set 0069 -9")
            Assert.True(Running.WaitUntil(Function() Value(f.NumericUpDown128) = -9D, 30))
        Finally
            SetValues(f.NumericUpDown131, fc, f.NumericUpDown130, q, f.NumericUpDown128, gain)
            Stored(&H67, fc) : Stored(&H68, q) : Stored(&H69, gain)
            GoBack(back)
        End Try
    End Sub

    ' A gain typed into band 3's box and left with Tab goes out in band 3's frame (&H6C), though
    ' the next band's box takes the focus (and its send) right after; band 6's up arrow, clicked
    ' while band 3 is current, sends band 6 (&H7E).
    <Fact>
    Public Sub GainLeftWithTabOrArrowReachesTheDevice()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim gain = Value(f.NumericUpDown124), gain6 = Value(f.NumericUpDown133)
        Try
            Dim mark = Device.Mark()
            Running.Ui(Sub()
                           f.NumericUpDown124.Focus()
                           f.NumericUpDown124.Text = "4"
                       End Sub)
            Running.Ui(Sub() f.SelectNextControl(f.NumericUpDown124, True, True, True, True))
            Assert.True(Received(mark, "RX usb id=1 addr=006C cmd=00 n=6 ", " 4 0 0"))

            Running.Ui(Sub() f.NumericUpDown124.Focus())
            mark = Device.Mark()
            Running.Ui(Sub() f.NumericUpDown133.UpButton())
            Assert.True(Received(mark, "RX usb id=1 addr=007E cmd=00 n=6 ", String.Format(CultureInfo.InvariantCulture, " {0} 0 0", gain6 + 0.1D)))
        Finally
            SetValues(f.NumericUpDown124, gain, f.NumericUpDown133, gain6)
            Stored(&H6F, gain) : Stored(&H81, gain6)
            GoBack(back)
        End Try
    End Sub

    ' The curve lies on the grid of the picture box as shown (the window's font scaling may have
    ' made it taller than its designer size): flat on the 0 dB line (half the height), and band 3's
    ' +6 dB peak at its marker, 6 h/36 above.
    <Fact>
    Public Sub CurveLiesOnTheGrid()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim gain = Value(f.NumericUpDown124)
        Dim h = BoxHeight()
        Dim curve = Function() CType(Running.Field("PeqPmain"), PointF()).Select(Function(p) p.Y).ToArray()
        Try
            Assert.All(curve(), Sub(y) Assert.Equal(h / 2, CDbl(y), 1.0))
            Dim mark = Device.Mark()
            TypeInto(f.NumericUpDown124, "6")
            Assert.True(Received(mark, "RX usb id=1 addr=006C cmd=00 n=6 ", " 6 0 0"))
            Assert.Equal(h / 2 - 6 * h / 36, CDbl(curve().Min()), 1.0)
            Assert.Equal(h / 2 - 6 * h / 36, CDbl(Marker(2).Y), 1.0)
        Finally
            SetValues(f.NumericUpDown124, gain)
            Stored(&H6F, gain)
            GoBack(back)
        End Try
    End Sub

    <Fact>
    Public Sub PickedTypeAndFlatReachTheDevice()
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim q = Value(f.NumericUpDown125)
        Try
            Dim mark = Device.Mark()
            Pick(f.ComboBox3, 2)
            Running.Ui(Sub() f.CheckBox78.Checked = True)
            ' A high shelf takes its own Q default.
            Assert.True(Received(mark, "RX usb id=1 addr=006C cmd=00 n=6 1 ", " 0.71 0 2 1"))
            Assert.Equal(0.71D, Value(f.NumericUpDown125))

            Device.Control("set 0071 0")
            Assert.True(Running.WaitUntil(Function() Not Running.Ui(Function() f.CheckBox78.Checked), 30))
        Finally
            Pick(f.ComboBox3, 0)
            Running.Ui(Sub() f.CheckBox78.Checked = False)
            SetValues(f.NumericUpDown125, q)
            Stored(&H70, 0) : Stored(&H71, 0) : Stored(&H6E, q)
            GoBack(back)
        End Try
    End Sub

    ' The crossover group shows in test mode. Out HF is channel 3: HP at &H5C, LP at &H5E.
    <Fact>
    Public Sub CrossoverFcAndFilterReachTheDevice()
        Dim f = Running.Form
        Connected()
        ToggleTestMode()
        Assert.Equal(1, Running.Field("TestMode"))
        Dim back = Open(f.BtInputD, 3)
        Assert.True(Running.Ui(Function() f.GroupBoxHLP.Visible))
        Dim hp = Value(f.NumericUpDown135), lp = Value(f.NumericUpDown134)
        Dim lpType = Running.Ui(Function() f.ComboBox6.SelectedIndex)
        Try
            Dim mark = Device.Mark()
            TypeInto(f.NumericUpDown135, "3000")
            Assert.True(Device.Received(mark, "RX usb id=1 addr=005C cmd=00 n=2 3000 ", 30))
            Pick(f.ComboBox6, 3)
            Assert.True(Received(mark, "RX usb id=1 addr=005E cmd=00 n=2 ", " 3"))

            Device.Control("set 005E 20000")
            Assert.True(Running.WaitUntil(Function() Value(f.NumericUpDown134) = 20000D, 30))
        Finally
            ' One send goes out per settled edit, so each one is put back in turn.
            SetValues(f.NumericUpDown135, hp)
            Stored(&H5C, hp)
            Pick(f.ComboBox6, lpType)
            Stored(&H5F, lpType)
            SetValues(f.NumericUpDown134, lp)
            Stored(&H5E, lp)
            If CInt(Running.Field("TestMode")) = 1 Then ToggleTestMode()
            GoBack(back)
        End Try
    End Sub

    ' Out HF is channel 3: threshold, attack and release at &H4D-&H4F.
    <Fact>
    Public Sub LimiterValuesReachTheDevice()
        Dim f = Running.Form
        Dim back = Open(f.BtInputD, 3)
        Dim thr = Value(f.NumericUpDown50), att = Value(f.NumericUpDown51), rel = Value(f.NumericUpDown52)
        Dim gain = Value(f.NumericUpDown124)
        Try
            ' Band 3's gain, still waiting to be sent when a limiter value changes, goes out too.
            Dim mark = Device.Mark()
            Running.Ui(Sub()
                           f.NumericUpDown124.UpButton()
                           f.NumericUpDown51.UpButton()
                       End Sub)
            Assert.True(Received(mark, "RX usb id=1 addr=018C cmd=00 n=6 ", ""))
            Assert.True(Received(mark, "RX usb id=1 addr=004D cmd=00 n=3 ", ""))
            mark = Device.Mark()
            TypeInto(f.NumericUpDown50, "-10")
            TypeInto(f.NumericUpDown51, "5")
            TypeInto(f.NumericUpDown52, "50")
            Assert.True(Device.Received(mark, "RX usb id=1 addr=004D cmd=00 n=3 -10 5 50", 30))

            Device.Control("set 004F 100")
            Assert.True(Running.WaitUntil(Function() Value(f.NumericUpDown52) = 100D, 30))
        Finally
            SetValues(f.NumericUpDown124, gain, f.NumericUpDown50, thr, f.NumericUpDown51, att, f.NumericUpDown52, rel)
            Stored(&H18F, gain) : Stored(&H4D, thr) : Stored(&H4E, att) : Stored(&H4F, rel)
            GoBack(back)
        End Try
    End Sub

    ' A left drag past the picture stops at the band's Fc range (channel 3 above 2500 Hz,
    ' channel 4 below) and at the gain range (-15 to +6 dB). Band 1 of each channel. Y is given in
    ' heights of the box as shown: 0.5 is its centre line (0 dB).
    <Theory>
    <InlineData("BtInputA", 0, &H60, -50, -0.2, 10, 6)>
    <InlineData("BtInputA", 0, &H60, 2000, 6, 30000, -15)>
    <InlineData("BtInputD", 3, &H180, -50, 0.5, 2500, 0)>
    <InlineData("BtOutputA", 4, &H1E0, 2000, 0.5, 2500, 0)>
    Public Sub LeftDragStopsAtTheBandsRanges(button As String, ch As Integer, addr As Integer, x As Integer, y As Double, fc As Double, gain As Double)
        Dim f = Running.Form
        Dim back = Open(GetType(Form1).GetProperty(button, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ch)
        Dim oldFc = Value(f.NumericUpDown129), oldGain = Value(f.NumericUpDown132)
        Dim h = BoxHeight()
        Try
            Drag(MouseButtons.Left, Marker(0), New Point(x, CInt(y * h)))
            Assert.Equal(CDec(fc), Value(f.NumericUpDown129))
            Assert.Equal(CDec(gain), Value(f.NumericUpDown132))
        Finally
            SetValues(f.NumericUpDown129, oldFc, f.NumericUpDown132, oldGain)
            Stored(addr + 1, oldFc) : Stored(addr + 3, oldGain)
            GoBack(back)
        End Try
    End Sub

    ' A right drag takes a tenth of a pixel off Q for the PEQ type (0.8 to 16) and a hundredth
    ' for the shelves (0.01 to 2). Band 4 of channel 0.
    <Theory>
    <InlineData(0, -200, 16)>
    <InlineData(0, 200, 0.8)>
    <InlineData(1, 10, 0.61)>
    <InlineData(1, -500, 2)>
    <InlineData(2, 500, 0.01)>
    Public Sub RightDragStopsAtTheQRangeOfTheType(type As Integer, dx As Integer, q As Double)
        Dim f = Running.Form
        Dim back = Open(f.BtInputA, 0)
        Dim oldQ = Value(f.NumericUpDown122)
        Try
            Pick(f.ComboBox4, type)
            Drag(MouseButtons.Right, Marker(3), Point.Round(Marker(3)) + New Size(dx, 0))
            Assert.Equal(CDec(q), Value(f.NumericUpDown122))
        Finally
            Pick(f.ComboBox4, 0)
            SetValues(f.NumericUpDown122, oldQ)
            Stored(&H76, 0) : Stored(&H74, oldQ)
            GoBack(back)
        End Try
    End Sub

    ' The picture's X pixel and Fc: one decade per 228 px from 10 Hz, 30 kHz at 793.
    <Theory>
    <InlineData(0, 10)>
    <InlineData(69, 20)>
    <InlineData(228, 100)>
    <InlineData(317, 250)>
    <InlineData(456, 1000)>
    <InlineData(545, 2500)>
    <InlineData(684, 10000)>
    <InlineData(753, 20000)>
    <InlineData(793, 30000)>
    Public Sub PixelAndFcMapEachOther(px As Double, fc As Double)
        Assert.Equal(fc, Running.Form.getDataFc(px), 3)
        Assert.Equal(px, Running.Form.setDataFc(fc), 3)
    End Sub

    ' Where a band's six values go (sendOutEqData), and that a value the device sends from that
    ' address lands on the same channel and band (ReDataExe).
    <Theory>
    <InlineData(0, 0, &H60)>
    <InlineData(1, 2, &HCC)>
    <InlineData(7, 15, &H35A)>
    <InlineData(1, 16, &H70C0)>
    <InlineData(8, 0, &H2000)>
    <InlineData(11, 30, &H23B4)>
    Public Sub PeqAddressOfChannelAndBand(ch As Integer, band As Integer, addr As Integer)
        Dim back = Open(Running.Form.BtInputA, 0)
        Dim fc As Func(Of Single) = Function() CType(Running.Field("OutPeqDataFc"), Single(,))(ch, band)
        Dim old = fc()
        Try
            Dim mark = Device.Mark()
            Running.CallPrivate("sendOutEqData", CShort(ch), CShort(band))
            Assert.True(Device.Received(mark, String.Format("RX usb id=1 addr={0:X4} cmd=00 n=6 ", addr), 30))

            Device.Control(String.Format("set {0:X4} 777", addr + 1))
            Assert.True(Running.WaitUntil(Function() fc() = 777, 30))
        Finally
            Device.Control(String.Format(CultureInfo.InvariantCulture, "set {0:X4} {1:R}", addr + 1, old))
            Running.WaitUntil(Function() Math.Abs(fc() - old) < 0.01, 30)
            GoBack(back)
        End Try
    End Sub

    ' --- helpers ---

    ' Waits for the device link (connected, sync done), notes the page on show, and opens the
    ' PEQ page of a channel with its title button; returns the page to go back to.
    Private Shared Function Open(title As Button, ch As Integer) As Button
        Connected()
        Dim f = Running.Form
        Dim titles As Button() = Running.Field("Btitle")
        Dim back = Running.Ui(Function() titles.First(Function(b) b.BackColor = SystemColors.Highlight))
        Running.Ui(Sub() title.PerformClick())
        Assert.True(Running.WaitUntil(Function() Running.Field("PeqChN") = ch AndAlso Not Running.Field("selectPeqChInitFlag"), 30))
        Return back
    End Function

    Private Shared Sub GoBack(title As Button)
        Running.CallPrivate("Btitle_Click", title, EventArgs.Empty)
    End Sub

    ' Where band n's marker is drawn on the PEQ picture.
    Private Shared Function Marker(n As Integer) As PointF
        Return CType(Running.Field("PeqEqP"), PointF())(n)
    End Function

    ' The PEQ picture's scale height as shown (H in the program), which the font scaling may have
    ' made taller than its designer 312.
    Private Shared Function BoxHeight() As Single
        Return Running.Ui(Function() Running.Form.PictureBox18.ClientSize.Height - 1)
    End Function

    ' A mouse drag on the PEQ picture, in one go on the UI thread: the program drags until the mouse
    ' goes up, so a move of the real pointer handled in between would move the band too.
    Private Shared Sub Drag(button As MouseButtons, from As PointF, [to] As Point)
        Dim box = Running.Form.PictureBox18
        Pressed(button, Sub()
                            Raise(box, "OnMouseDown", New MouseEventArgs(button, 1, CInt(from.X), CInt(from.Y), 0))
                            Raise(box, "OnMouseMove", New MouseEventArgs(button, 0, [to].X, [to].Y, 0))
                            Raise(box, "OnMouseUp", New MouseEventArgs(button, 1, [to].X, [to].Y, 0))
                        End Sub)
    End Sub

    ' Typing into a number box: focus, text, Enter (the box parses and clamps its text).
    Private Shared Sub TypeInto(box As NumericUpDown, text As String)
        Running.Ui(Sub()
                       box.Focus()
                       box.Text = text
                       GetType(UpDownBase).GetMethod("ValidateEditText", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, Nothing)
                   End Sub)
    End Sub

    ' Picking from a list: the click focuses it (which may send), then the choice.
    Private Shared Sub Pick(list As ComboBox, index As Integer)
        Running.Ui(Sub() list.Focus())
        Running.WaitUntil(Function() Not Running.Ui(Function() Running.Form.TimerSend.Enabled), 10)
        Running.Ui(Sub() list.SelectedIndex = index)
    End Sub

    Private Shared Function Value(box As NumericUpDown) As Decimal
        Return Running.Ui(Function() box.Value)
    End Function

    ' Puts values back in order (box, value, box, value, ...) as the user would type them.
    Private Shared Sub SetValues(ParamArray pairs As Object())
        For i = 0 To pairs.Length - 1 Step 2
            Dim box As NumericUpDown = pairs(i), v As Decimal = pairs(i + 1)
            Running.Ui(Sub()
                           box.Focus()
                           box.Value = v
                       End Sub)
        Next
    End Sub

    ' Waits until the device holds a value at an address again (none counts as 0).
    Private Shared Sub Stored(addr As Integer, v As Decimal)
        Running.WaitUntil(Function()
                              Dim s = Device.Control(String.Format("get {0:X4}", addr))
                              Return Math.Abs(If(s = "none", 0, Single.Parse(s, CultureInfo.InvariantCulture)) - v) < 0.01
                          End Function, 30)
    End Sub

    Private Shared Function Received(mark As Integer, start As String, [end] As String) As Boolean
        Return Device.Received(mark, Function(r) r.StartsWith(start) AndAlso r.EndsWith([end]), 30)
    End Function
End Class
