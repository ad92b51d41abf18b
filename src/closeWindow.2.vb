''' <summary>
''' Shows a countdown before closing, using the shared counter Form1.closeTime. The timer lowers the
''' counter on each tick and closes the dialog at zero. OK sets the counter to zero at once. Cancel
''' closes the dialog and leaves the remaining count, so a nonzero value afterwards means the user
''' cancelled.
''' </summary>
Public Class closeWindow

    Private Sub closeWindow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The font is set on controls up to six levels deep, and controls nested deeper keep their
        ' own font.
        For Each ctl As Control In Controls
            ctl.Font = myFontYH9
            For Each ctl2 As Control In ctl.Controls
                ctl2.Font = myFontYH9
                For Each ctl3 As Control In ctl2.Controls
                    ctl3.Font = myFontYH9
                    For Each ctl4 As Control In ctl3.Controls
                        ctl4.Font = myFontYH9
                        For Each ctl5 As Control In ctl4.Controls
                            ctl5.Font = myFontYH9
                            For Each ctl6 As Control In ctl5.Controls
                                ctl6.Font = myFontYH9
                            Next
                        Next
                    Next
                Next
            Next
        Next

        Label1.Text = Form1.closeTime.ToString
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' For example, starting from 3, the label shows 2, 1 and then 0, and the dialog closes on
        ' that third tick.
        Form1.closeTime -= 1
        Label1.Text = Form1.closeTime.ToString
        ' Only an exact zero closes the dialog, so a starting value of 0 or less keeps counting
        ' below zero.
        If Form1.closeTime = 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub ButtonOk_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOk.Click
        ' Zero is the same value a finished countdown leaves, so confirming looks the same as a
        ' timeout.
        Form1.closeTime = 0
        Me.Close()
    End Sub

    Private Sub ButtonCance_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCance.Click
        Me.Close()
    End Sub
End Class
