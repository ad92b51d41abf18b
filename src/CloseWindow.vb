''' <summary>
''' Counts down the shared Form1.closeTime once per Timer1 tick, shows the remaining value in
''' Label1, and closes the dialog when the count reaches zero. ButtonOk sets closeTime to zero and
''' closes at once. ButtonCance closes only after the user answers Yes to a no-save question, and
''' leaves closeTime at the value the countdown had reached. Load restyles the controls before it
''' starts the timer.
''' </summary>
Public Class CloseWindow
    Private Sub CloseWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Applies the shared font to controls nested up to six levels below the form; any control
        ' nested deeper keeps its own font.
        For Each ItemCtrl As Control In Me.Controls
            ItemCtrl.Font = Common.myFontYH9
            For Each ItemCtrl1 As Control In ItemCtrl.Controls
                ItemCtrl1.Font = Common.myFontYH9
                For Each ItemCtrl2 As Control In ItemCtrl1.Controls
                    ItemCtrl2.Font = Common.myFontYH9
                    For Each ItemCtrl3 As Control In ItemCtrl2.Controls
                        ItemCtrl3.Font = Common.myFontYH9
                        For Each ItemCtrl4 As Control In ItemCtrl3.Controls
                            ItemCtrl4.Font = Common.myFontYH9
                            For Each ItemCtrl5 As Control In ItemCtrl4.Controls
                                ItemCtrl5.Font = Common.myFontYH9
                            Next
                        Next
                    Next
                Next
            Next
        Next
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' closeTime belongs to Form1, so the value reached here is still readable on Form1 after
        ' this dialog closes.
        Form1.closeTime -= 1
        Label1.Text = Form1.closeTime.ToString
        If Form1.closeTime = 0 Then Me.Close()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' Zeroing the count first lets Form1 tell this path apart from a Yes on the cancel prompt.
        Form1.closeTime = 0
        Me.Close()
    End Sub

    Private Sub ButtonCance_Click(sender As Object, e As EventArgs) Handles ButtonCance.Click
        Dim mymsg, mystyle, mytitle, myresponse
        If Form1.LanguageChn.Checked Then
            mymsg = "如确认不保存数据请点‘是’按钮"
        Else
            mymsg = "If you confirm that the data is not saved, please click the ‘Yes’ button."
        End If
        ' No is the default button, so pressing Enter keeps the dialog open.
        mystyle = vbDefaultButton2 + vbYesNo + vbQuestion
        mytitle = "No Save?"
        myresponse = MsgBox(mymsg, mystyle, mytitle)
        If myresponse = vbYes Then ' User chose Yes.
            Me.Close()
        Else ' User chose No.
        End If
    End Sub
End Class
