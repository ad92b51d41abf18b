''' <summary>
''' Keeps the main form Form1 locked behind a 4-character code, and lets the user set that code the
''' first time. Lock_Load reads the saved "userSn" value into sn through Form1.ReadSaveFile and
''' picks a mode. With no valid code, two entry boxes and ButtonOk set one up. With a valid code,
''' Form1 is disabled until UnLockBt gets a matching entry. Setting or changing the code updates sn
''' and then writes it back with Form1.WriteSaveFile, so later checks compare against memory without
''' rereading the file. AcceptButton is switched with each mode so that Enter triggers the visible
''' action.
''' </summary>
Public Class Lock
    ''' <summary>
    ''' Current code in memory, compared by both unlock and change-password checks.
    ''' </summary>
    Dim sn As String = ""
    Public Label1Text0 = "请输入4位密码："
    Public Label1Text1 = "已锁定，请输入密码解锁："
    Public ChangePassWordBtText = "修改密码"
    ''' <summary>
    ''' Accepted in place of sn when unlocking and when checking the old code. The new-code check
    ''' compares only against sn.
    ''' </summary>
    Friend AdminPasssWord As String = "LanveVel"
    Public Label2Text = "请输入原密码："
    Public Label3Text = "请输入新密码："
    Private Sub Lock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Panel1.Visible = False
        sn = Form1.ReadSaveFile("userSn")
        ChangePassWordBt.Text = ChangePassWordBtText
        Label2.Text = Label2Text
        Label3.Text = Label3Text
        ' The sentinel "NullNull" and any value whose length is not 4 both lead to set-up mode.
        ' For example, a saved "12345" (length 5) is treated as no code.
        If sn = "NullNull" Or sn.Length <> 4 Then
            Label1.ForeColor = Color.White
            Label1.Text = Label1Text0
            TextSn.Text = ""
            TextSn0.Text = ""

            TextSn0.Visible = True
            ButtonOk.Visible = True
            ButtonCance.Visible = True
            UnLockBt.Visible = False
            ChangePassWordBt.Visible = False
            AcceptButton = ButtonOk

        Else
            Label1.ForeColor = Color.White
            Label1.Text = Label1Text1

            UnLockBt.Visible = True
            ChangePassWordBt.Visible = True
            ButtonOk.Visible = False
            ButtonCance.Visible = False
            TextSn.Text = ""
            TextSn0.Visible = False
            ' Form1 stays disabled until UnLockBt_Click succeeds, since that handler is the only
            ' code here that re-enables it.
            Form1.Enabled = False
            AcceptButton = UnLockBt

        End If
        TextSn.Focus()

    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        ' Only the length is checked, so "ab12" is accepted. A wrong length just turns the prompt
        ' red without showing a message.
        If TextSn.Text.Length = 4 Then

            If TextSn.Text = TextSn0.Text Then
                ' sn is set before the write so that an unlock right after set-up compares against
                ' the new code.
                sn = TextSn.Text

                Label1.ForeColor = Color.White
                Label1.Text = Label1Text1

                UnLockBt.Visible = True
                ChangePassWordBt.Visible = True
                ButtonOk.Visible = False
                ButtonCance.Visible = False
                TextSn.Text = ""
                TextSn0.Visible = False
                Form1.Enabled = False
                Form1.WriteSaveFile("userSn", sn)
                AcceptButton = UnLockBt
            Else
                MsgBox("Two passwords are different!", vbExclamation + vbOKOnly, "Error")
            End If
        Else
            Label1.ForeColor = Color.Red
        End If

        TextSn.Focus()
    End Sub

    Private Sub ButtonCance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCance.Click
    End Sub

    Private Sub UnLockBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnLockBt.Click


        ' With sn = "1234", typing "1234" re-enables Form1 and closes this form. Any other entry
        ' only shows an error and keeps the lock.
        If TextSn.Text = sn Or TextSn.Text = AdminPasssWord Then
            Form1.Enabled = True
            Me.Close()
        Else
            Dim rtn = MsgBox("PassWords Error!", vbExclamation + vbOKOnly, "Error")
        End If
    End Sub

    Private Sub ChangePassWordBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePassWordBt.Click

        Panel1.Visible = True
        AcceptButton = ButtonChangeOK
        TextBoxOldSn.Text = ""
        TextBoxNewSn0.Text = ""
        TextBoxNewSn1.Text = ""
        TextBoxOldSn.Focus()

    End Sub

    Private Sub ButtonChangeOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeOK.Click
        If TextBoxOldSn.Text = sn Or TextBoxOldSn.Text = AdminPasssWord Then
            If TextBoxNewSn0.Text.Length = 4 Then
                ' Compared with sn, not with the typed old code, so reusing the stored code is
                ' rejected even after the alternative value is used.
                If TextBoxNewSn0.Text = sn Then
                    MsgBox("New passwords cannot be the same as the old passwords!", vbExclamation + vbOKOnly, "Error")
                Else
                    If TextBoxNewSn0.Text = TextBoxNewSn1.Text Then
                        sn = TextBoxNewSn0.Text
                        Form1.WriteSaveFile("userSn", sn)
                        ' Enter goes back to unlocking once the change panel hides.
                        AcceptButton = UnLockBt


                        Panel1.Visible = False
                        MsgBox("Change passwords are succeeded!", vbInformation + vbOKOnly, "Success")
                        TextSn.Focus()
                    Else
                        MsgBox("Two new passwords are different!", vbExclamation + vbOKOnly, "Error")
                    End If

                End If

            Else

                MsgBox("New PassWords must 4 bytes!", vbExclamation + vbOKOnly, "Error")
            End If
        Else
            MsgBox("Old PassWords Error!", vbExclamation + vbOKOnly, "Error")
        End If
    End Sub

    Private Sub ButtonChangeCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeCancle.Click

        ' Cancelling keeps sn and the saved file unchanged and only restores the unlock view.
        AcceptButton = UnLockBt

        Panel1.Visible = False
        TextSn.Focus()
    End Sub
End Class
