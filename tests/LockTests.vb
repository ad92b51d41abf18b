Imports System.Drawing
' The window lock (Lock) and test mode, through their own password checks. Lock's code reaches the
' main window through its default instance (Form1), so its buttons are clicked with Dialogs.Click.
<Collection("Program")>
Public Class LockTests

    ' Clicks Lock and waits until the dialog has run its Load, which sets it up, and shows (under
    ' Mono it counts as shown before Load has run).
    Private Shared Function OpenLock() As Lock
        Dim box As Lock = Nothing
        Dim loaded As Boolean = False
        Dim onLoad As EventHandler = Sub() loaded = True
        Running.Post(Sub()
                         box = Global.ZalnoTro.My.MyProject.Forms.Lock
                         AddHandler box.Load, onLoad
                     End Sub)
        Assert.True(Running.WaitUntil(Function() box IsNot Nothing))
        Running.Ui(Sub() Running.Form.BtSystemset.PerformClick())
        Dialogs.Click(Running.Form.sysLockBt)
        Assert.True(Running.WaitUntil(Function() loaded AndAlso Running.Ui(Function() box.Visible)))
        Running.Ui(Sub() RemoveHandler box.Load, onLoad)
        Return box
    End Function

    ' The new password typed twice, then OK.
    Private Shared Sub NewPassword(box As Lock, first As String, second As String)
        Running.Ui(Sub()
                       box.TextSn.Text = first
                       box.TextSn0.Text = second
                   End Sub)
        Dialogs.Click(box.ButtonOk)
    End Sub

    Private Shared Sub Restore()
        Dialogs.NoneOpen()
        Running.Ui(Sub() Running.Form.WriteSaveFile("userSn", "NullNull"))
        Running.Ui(Sub() Running.Form.Enabled = True)
    End Sub

    ' A password set twice locks the window; it unlocks with the password, the password changes, and
    ' the program's own master word unlocks it too.
    <Fact>
    Public Sub LockUnlockAndChangePassword()
        Try
            Dim box As Lock = OpenLock()
            NewPassword(box, "1234", "1234")
            Assert.True(Running.Ui(Function() box.UnLockBt.Visible AndAlso Not Running.Form.Enabled))
            Assert.Contains("userSn=1234", Running.SaveFile())
            Running.Ui(Sub()
                           box.ChangePassWordBt.PerformClick()
                           box.TextBoxOldSn.Text = "1234"
                           box.TextBoxNewSn0.Text = "5678"
                           box.TextBoxNewSn1.Text = "5678"
                       End Sub)
            Dialogs.Click(box.ButtonChangeOK)
            Assert.Equal("Change passwords are succeeded!", Dialogs.Message())
            Running.Answer("OK")
            Assert.Contains("userSn=5678", Running.SaveFile())
            Running.Ui(Sub() box.TextSn.Text = "5678")
            Dialogs.Click(box.UnLockBt)
            Assert.True(Dialogs.NoneOpen())

            box = OpenLock()
            Assert.True(Running.Ui(Function() box.UnLockBt.Visible AndAlso Not box.ButtonOk.Visible))
            Running.Ui(Sub() box.TextSn.Text = box.AdminPasssWord)
            Dialogs.Click(box.UnLockBt)
            Assert.True(Dialogs.NoneOpen())
        Finally
            Restore()
        End Try
    End Sub

    ' A new password that is short, or not the same twice, is refused: the dialog stays on the new
    ' password and nothing is stored.
    <Theory>
    <InlineData("12", "12", Nothing)>
    <InlineData("1234", "4321", "Two passwords are different!")>
    Public Sub NewPasswordIsRefused(first As String, second As String, message As String)
        Try
            Dim box As Lock = OpenLock()
            NewPassword(box, first, second)
            If message Is Nothing Then
                Assert.Equal(Color.Red, Running.Ui(Function() box.Label1.ForeColor))
            Else
                Assert.Equal(message, Dialogs.Message())
                Running.Answer("OK")
            End If
            Assert.True(Running.Ui(Function() box.ButtonOk.Visible AndAlso Not box.UnLockBt.Visible))
            Assert.Contains("userSn=NullNull", Running.SaveFile())
            Dialogs.Click(box.ButtonCance)
            Assert.True(Dialogs.NoneOpen())
        Finally
            Restore()
        End Try
    End Sub

    ' A wrong word neither unlocks the window nor turns test mode on.
    <Fact>
    Public Sub WrongPasswordsAreRefused()
        Try
            Dim box As Lock = OpenLock()
            NewPassword(box, "1234", "1234")
            Running.Ui(Sub() box.TextSn.Text = "9999")
            Dialogs.Click(box.UnLockBt)
            Assert.Equal("PassWords Error!", Dialogs.Message())
            Running.Answer("OK")
            Assert.True(Running.Ui(Function() box.Visible AndAlso box.UnLockBt.Visible AndAlso Not Running.Form.Enabled))
            Running.Ui(Sub() box.TextSn.Text = "1234")
            Dialogs.Click(box.UnLockBt)
            Assert.True(Dialogs.NoneOpen())

            Dialogs.Click(Running.Form.BtTestMode)
            Running.Ui(Sub() Running.Form.TextBoxTestModeSn.Text = "wrong")
            Dialogs.Click(Running.Form.BtTestModeSnOK)
            Assert.Equal("PassWords Error!", Dialogs.Message())
            Running.Answer("OK")
            Assert.Equal(0, Running.Field("TestMode"))
            Assert.Equal(Color.Gray, Running.Ui(Function() Running.Form.BtTestMode.BackColor))
        Finally
            Dialogs.NoneOpen()
            Dialogs.Click(Running.Form.BtTestModeSnCancle)
            Restore()
        End Try
    End Sub

    ' The test-mode word from save.save turns test mode on: 0610 goes to the device, whose sync
    ' closes the dialog, and the advanced controls show; a second click turns it off again.
    <Fact>
    Public Sub TestModeWordTurnsTestModeOn()
        Connected()
        Running.Ui(Sub() Running.Form.BtSystemset.PerformClick())
        Dim mark As Integer = Device.Mark()
        Try
            Dialogs.Click(Running.Form.BtTestMode)
            Assert.True(Running.Ui(Function() Running.Form.PanelTestModeSn.Visible))
            Running.Ui(Sub() Running.Form.TextBoxTestModeSn.Text = TestModeWord())
            Dialogs.Click(Running.Form.BtTestModeSnOK)
            Assert.True(Device.Received(mark, "RX usb id=1 addr=0610 cmd=00 n=1 1", 30))
            Assert.True(Dialogs.Synced(mark))
            Assert.Equal(Color.LimeGreen, Running.Ui(Function() Running.Form.BtTestMode.BackColor))
            Assert.True(Running.Ui(Function() Running.Form.sysHighResetBt.Visible))
        Finally
            If CInt(Running.Field("TestMode")) = 1 Then
                mark = Device.Mark()
                Dialogs.Click(Running.Form.BtTestMode)
                Assert.True(Device.Received(mark, "RX usb id=1 addr=0610 cmd=00 n=1 0", 30))
                Assert.True(Dialogs.Synced(mark))
            End If
            Running.Ui(Sub() Running.Form.TextBoxTestModeSn.Text = "")
        End Try
    End Sub
End Class
