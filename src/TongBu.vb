''' <summary>
''' Shows Form1.FontTongBu in Label1 when the form loads.
''' </summary>
Public Class TongBu

    Private Sub TongBu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = Form1.FontTongBu
    End Sub
End Class
