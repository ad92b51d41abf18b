Imports System.Reflection
Imports System.Text.RegularExpressions

' The Language and Help menus and the debug page that Test=On shows.
<Collection("Program")>
Public Class MenuTests

    ' Every "<control>.Text=English/Chinese" caption of save.save that names a control of the window.
    Private Shared Sub AssertCaptions(chinese As Boolean)
        ' Each match is one save.save line "name.Text=English/Chinese"; in Multiline mode $ stops
        ' before \n only, so the lazy last group with \r? leaves a Windows line end out of the
        ' Chinese text, e.g. "Ab.Text=Open/Shut\r" gives Ab, Open, Shut.
        For Each m As Match In Regex.Matches(Running.SaveFile(), "^(\w+)\.Text=([^/]*)/([^/]*?)\r?$", RegexOptions.Multiline)
            Dim name As String = m.Groups(1).Value
            Dim expected As String = If(chinese, m.Groups(3).Value, m.Groups(2).Value)
            Dim shown As String = Running.Ui(Function()
                                                 ' Controls are looked up as properties of the window
                                                 ' by the caption's name, public or not.
                                                 Dim p As PropertyInfo = GetType(Form1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
                                                 Dim item As Object = If(p Is Nothing, Nothing, p.GetValue(Running.Form))
                                                 If TypeOf item Is Control Then Return CType(item, Control).Text
                                                 If TypeOf item Is ToolStripItem Then Return CType(item, ToolStripItem).Text
                                                 ' A name that is neither a control nor a menu item
                                                 ' gives back the expected text, so that line passes.
                                                 Return expected
                                             End Function)
            Assert.True(expected = shown, name & ": " & shown & " <> " & expected)
        Next
    End Sub

    ' Chinese is kept in save.save and every caption follows; English brings them back.
    <Fact>
    Public Sub LanguageSwitchesEveryCaption()
        ' The Finally puts English back even when a check fails, so later tests of the collection
        ' see English captions.
        Try
            Dialogs.Click(Running.Form.LanguageChn)
            Assert.Contains("Language=中文", Running.SaveFile())
            Assert.True(Running.Ui(Function() Running.Form.LanguageChn.Checked))
            AssertCaptions(True)
        Finally
            Dialogs.Click(Running.Form.LanguageEng)
        End Try
        ' Checked after the Finally, so the switch back to English is itself tested.
        Assert.Contains("Language=English", Running.SaveFile())
        AssertCaptions(False)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheVersionAndCloses()
        Running.Post(Sub() Running.Form.AboutToolStripMenuItem.PerformClick())
        Dim box As About = CType(Running.Dialog(), About)
        Assert.EndsWith("  V" & GetType(Form1).Assembly.GetName().Version.ToString(), Running.Ui(Function() box.Label1.Text))
        Running.Ui(Sub() box.Button1.PerformClick())
        Assert.True(Dialogs.NoneOpen())
    End Sub

    ' Test=On in save.save shows the debug page, whose Send button sends the typed command.
    <Fact>
    Public Sub DebugPageSendsTheTypedCommand()
        Connected()
        Dim mark As Integer = Device.Mark()
        Try
            Running.Ui(Sub() Running.Form.WriteSaveFile("Test", "On"))
            Dialogs.CheckSaveFile()
            Running.Ui(Sub() Running.Form.BtTest.PerformClick())
            Assert.True(Running.Ui(Function() Running.Form.GroupBoxTest.Visible))
            Running.Ui(Sub()
                           ' The typed fields match the record the device gets: address 036A,
                           ' command 0, one value, value 0.
                           Running.Form.TestText.Text = "036A 0 1 0"
                           Running.Form.Button44.PerformClick()
                       End Sub)
            Assert.True(Device.Received(mark, "RX usb id=1 addr=036A cmd=00 n=1 0", 30))
        Finally
            ' Test=Off is restored and another page shown, so the check after the Finally finds
            ' the debug button hidden.
            Running.Ui(Sub() Running.Form.WriteSaveFile("Test", "Off"))
            Dialogs.CheckSaveFile()
            Running.Ui(Sub() Running.Form.BtSystemset.PerformClick())
        End Try
        Assert.False(Running.Ui(Function() Running.Form.BtTest.Visible))
    End Sub
End Class
