''' <summary>
''' The base of every generator form but Gerador6: its own fields go above the Código box, and
''' Gerar builds the snippet from them.
''' </summary>
Public MustInherit Class Gerador

    Protected MustOverride Function Gerar() As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = Gerar()
        ' Insertion stays off until a snippet has been generated.
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AdicionarAoScript(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Puts the snippet into the editor at the caret, for this form and for Gerador6.
    ''' </summary>
    Friend Shared Sub AdicionarAoScript(ByVal código As String)
        Dim trecho As String
        ' The spaces keep the snippet from joining the words on either side of the caret.
        trecho = " " & código & " "
        Dim posição As Integer
        posição = Gerador1.RichTextBox1.SelectionStart
        Gerador1.RichTextBox1.Select(0, posição)
        Dim antes, depois As String
        antes = Gerador1.RichTextBox1.SelectedText
        ' The caret goes back first: at the end of a line, Mono's RichTextBox otherwise leaves the
        ' next selection empty and the text after the caret is lost.
        Gerador1.RichTextBox1.Select(posição, 0)
        ' Selects from the caret to the end: the length is the total minus the text before the
        ' caret, e.g. 20 chars with the caret at 8 selects 12.
        Gerador1.RichTextBox1.Select(posição, Gerador1.RichTextBox1.TextLength - antes.Length)
        depois = Gerador1.RichTextBox1.SelectedText
        Gerador1.RichTextBox1.Text = antes & trecho & depois
        ' Puts the caret back where it was, which is before the inserted snippet.
        Gerador1.RichTextBox1.Select(posição, 0)
    End Sub
End Class
