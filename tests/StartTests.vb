<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub FirstStartWritesTheSaveFileAndShowsItsLanguage()
        Dim save As String = Running.SaveFile()
        Assert.Contains("Language=English", save)
        Assert.Contains("SetConnectModeSelect=0", save)
        Assert.Equal("File(&F)", Running.Ui(Function() Running.Form.FileToolStripMenuItem.Text))
        Assert.Equal("Open", Running.Ui(Function() Running.Form.OpenToolStripMenuItem.Text))
        Assert.True(Running.Ui(Function() Running.Form.MenuSetUSB.Checked))
    End Sub
End Class
