Public Class Gerador21

    Private Sub Gerador21_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text &= " " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
