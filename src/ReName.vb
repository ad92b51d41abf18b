''' <summary>
''' Dialog that passes a typed name back to Form1. OK copies TextName's text into Form1.reN and
''' closes; Cancel closes without writing, so reN keeps whatever it held before. On load, it applies
''' myFontYH9 to every control up to six nesting levels deep, and controls nested further keep their
''' own font.
''' </summary>
Public Class ReName


    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.reN = TextName.Text
        Me.Close()
    End Sub

    Private Sub ButtonCance_Click(sender As Object, e As EventArgs) Handles ButtonCance.Click
        Me.Close()
    End Sub


    Private Sub ReName_Load(sender As Object, e As EventArgs) Handles Me.Load
        For Each ctrl1 As Control In Me.Controls
            ctrl1.Font = myFontYH9
            For Each ctrl2 As Control In ctrl1.Controls
                ctrl2.Font = myFontYH9
                For Each ctrl3 As Control In ctrl2.Controls
                    ctrl3.Font = myFontYH9
                    For Each ctrl4 As Control In ctrl3.Controls
                        ctrl4.Font = myFontYH9

                        For Each ctrl5 As Control In ctrl4.Controls
                            ctrl5.Font = myFontYH9
                            For Each ctrl6 As Control In ctrl5.Controls
                                ctrl6.Font = myFontYH9
                            Next
                        Next
                    Next
                Next
            Next
        Next
    End Sub
End Class
