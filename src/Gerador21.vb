''' <summary>
''' Adds a space and the program's version to Label1's text on load, and closes itself when Button1
''' is pressed.
''' </summary>
Public Class Gerador21

    Private Sub Gerador21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text &= " " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
