''' <summary>
''' Checks the running program's start-up against its save file: the defaults a first start writes
''' and shows (English, the first connect mode, USB checked), and, by rewriting save.save and
''' calling checkFile again, that a renamed preset is kept and shown. The second test writes back
''' the file and reloads it in Finally, so the shared program ends as it began.
''' </summary>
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

    ' A start with a save file keeps it and shows what it holds (checkFile is the start's step).
    <Fact>
    Public Sub StartKeepsTheSaveFileItFinds()
        Dim file As String = Path.Combine(Running.Folder, "Resources", "save.save")
        Dim before As String = Running.SaveFile()
        Try
            ' Only the first preset's default name is swapped; all the file's other lines stay as
            ' they were.
            System.IO.File.WriteAllText(file, before.Replace("sysSetPre1.Text=Meeting/", "sysSetPre1.Text=Talks/"))
            Running.CallPrivate("checkFile", "Resources\save.save")
            Assert.Contains("sysSetPre1.Text=Talks/", Running.SaveFile())
            Assert.Equal("Talks", Running.Ui(Function() Running.Form.sysSetPre1.Text))
        Finally
            System.IO.File.WriteAllText(file, before)
            Running.CallPrivate("checkFile", "Resources\save.save")
        End Try
    End Sub
End Class
