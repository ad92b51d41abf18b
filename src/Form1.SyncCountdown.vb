' Sets TongBu's Label2 to one countdown digit, 5 through 1, chosen by which of five addresses is
' passed, and only while a form named TongBu is open; any exception is passed to zDebug instead of
' being raised.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As Label

    Private Sub setSyncTime(ByVal addr As UInt16)
        Try
            If Not My.Application.OpenForms("TongBu") Is Nothing Then
                ' Any other address leaves the label's current text unchanged.
                Select Case addr
                    Case &H610
                        TongBu.Label2.Text = "5"
                    Case &HA6
                        TongBu.Label2.Text = "4"
                    Case &H152
                        TongBu.Label2.Text = "3"
                    Case &H209
                        TongBu.Label2.Text = "2"
                    Case &H2B5
                        TongBu.Label2.Text = "1"
                End Select
            End If
        Catch ex As Exception
            zDebug("setSyncTime异常:" & ex.ToString)
        End Try

    End Sub

End Class
