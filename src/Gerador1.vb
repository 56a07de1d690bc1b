' This form is a plain-text script editor built around RichTextBox1. Its File menu commands open a
' .txt file into the box, save the box to a .txt file, or clear it. Most other menu items only
' show and raise another form through its default instance (Gerador2 to Gerador32). Five shortcut
' entries take their labels from My.Settings when the form loads and append a stored snippet to
' the text. Every way of closing the form passes through the confirmation in Gerador1_FormClosing,
' and both save commands write through the fixed file number 1.
Imports System.IO

Public Class Gerador1
    ''' <summary>
    ''' FormClosing fires for the close box, Alt+F4 and Me.Close alike. Button2 (No) is the default,
    ''' so pressing Enter keeps the form open.
    ''' </summary>
    Private Sub Gerador1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("Você tem certeza que quer sair?", "Fechar Gerador de Scripts", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            ' Only an explicit No cancels; Yes lets the close continue, and any text not saved is
            ' lost.
            e.Cancel = True
        End If
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click
        ' The filter is set again on each call, so the dialog lists only .txt files even if
        ' another handler changed it.
        OpenFileDialog1.Filter = "Text files (*.txt)|*.txt"
        ' Cancel keeps the current text, even when an earlier file name is still set.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim local As String

        ' This guards against an OK that returns no name; with no name, nothing is read and the
        ' box is unchanged.
        If (OpenFileDialog1.FileName <> "") Then
            local = OpenFileDialog1.FileName

            Dim abrir As System.IO.FileStream
            Try
                ' FileMode.Open throws if the file does not exist; read access alone is asked, so a
                ' read-only file opens. A failure ends in the Catch, which shows the message and
                ' leaves the current text as it was.
                abrir = New System.IO.FileStream(local, FileMode.Open, FileAccess.Read)
                ' PlainText mode replaces the whole content of the box with the file's characters
                ' and applies no formatting, so nothing is merged with the earlier text.
                RichTextBox1.LoadFile(abrir, RichTextBoxStreamType.PlainText)
                abrir.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' No file name is kept between saves, so each save asks for a path again, and an existing file
    ''' is overwritten without reading it first.
    ''' </summary>
    Private Sub SalvarComoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvarComoToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        If (SaveFileDialog1.FileName <> "") Then
            ' OpenMode.Output creates the file or truncates an existing one. File number 1 is
            ' fixed, so it is closed even when the write fails; the failure is shown.
            Try
                Try
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
                    ' PrintLine writes the text followed by a line terminator, so the saved file
                    ' ends with one more line break than the box shows.
                    PrintLine(1, RichTextBox1.Text)
                Finally
                    ' Finally runs whether PrintLine succeeds or throws, so file number 1 is
                    ' released before the outer Catch reports anything.
                    FileClose(1)
                End Try
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' A close that fails on text it could not write leaves the number open; this frees it.
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        ' Closing asks first, in Gerador1_FormClosing.
        Me.Close()
    End Sub

    Private Sub NovoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NovoToolStripMenuItem.Click
        ' The text is cleared at once. No unsaved-change flag exists, so nothing is asked first.
        RichTextBox1.Text = ""
    End Sub
    ''' <summary>
    ''' These steps repeat SalvarComoToolStripMenuItem_Click exactly, with the same filter, file
    ''' number 1, Output mode and error handling, so a change to one save path must be made in the
    ''' other as well.
    ''' </summary>
    Private Sub FinalizarScriptToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalizarScriptToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        If (SaveFileDialog1.FileName <> "") Then
            Try
                Try
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
                    PrintLine(1, RichTextBox1.Text)
                Finally
                    FileClose(1)
                End Try
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' This second FileClose mirrors the one in the Save As handler and frees number 1
                ' if the close in Finally failed.
                FileClose(1)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Each opener uses the form's default instance. Show does nothing visible when the form is
    ''' already open, so BringToFront is what raises it above this editor. A default instance that
    ''' was closed and disposed is created anew the next time it is used.
    ''' </summary>
    Private Sub SwitchesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchesToolStripMenuItem.Click
        Gerador3.Show()
        Gerador3.BringToFront()
    End Sub
    Private Sub MudarGráficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarGráficoToolStripMenuItem.Click
        Gerador4.Show()
        Gerador4.BringToFront()
    End Sub
    Private Sub MoverHeróiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoverHeróiToolStripMenuItem.Click
        Gerador5.Show()
        Gerador5.BringToFront()
    End Sub
    Private Sub MudarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarToolStripMenuItem.Click
        Gerador6.Show()
        Gerador6.BringToFront()
    End Sub
    Private Sub MudarStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarStatusToolStripMenuItem.Click
        Gerador7.Show()
        Gerador7.BringToFront()
    End Sub
    Private Sub MudarHabilidadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarHabilidadeToolStripMenuItem.Click
        Gerador8.Show()
        Gerador8.BringToFront()
    End Sub
    Private Sub MudarGráficoDoEventoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarGráficoDoEventoToolStripMenuItem.Click
        Gerador9.Show()
        Gerador9.BringToFront()
    End Sub

    Private Sub ChamarEventoComumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChamarEventoComumToolStripMenuItem.Click
        Gerador10.Show()
        Gerador10.BringToFront()
    End Sub

    Private Sub TocarSomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TocarSomToolStripMenuItem.Click
        Gerador11.Show()
        Gerador11.BringToFront()
    End Sub

    Private Sub ExecutarAnimaçãoDeBatalhaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecutarAnimaçãoDeBatalhaToolStripMenuItem.Click
        ' This item and ExecutarAnimaçãoDeBatalhaToolStripMenuItem1 differ only by the suffix but
        ' open different forms, Gerador13 here and Gerador14 below.
        Gerador13.Show()
        Gerador13.BringToFront()
    End Sub

    Private Sub ExecutarAnimaçãoDeBatalhaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecutarAnimaçãoDeBatalhaToolStripMenuItem1.Click
        Gerador14.Show()
        Gerador14.BringToFront()
    End Sub

    Private Sub MudarDinheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarDinheiroToolStripMenuItem.Click
        Gerador15.Show()
        Gerador15.BringToFront()
    End Sub

    Private Sub MudarItensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarItensToolStripMenuItem.Click
        Gerador16.Show()
        Gerador16.BringToFront()
    End Sub
    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        ' The form numbers do not follow menu order; Sobre opens Gerador21, and the nearby items
        ' jump between 17 and 27.
        Gerador21.Show()
        Gerador21.BringToFront()
    End Sub
    Private Sub ApertarTeclaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApertarTeclaToolStripMenuItem.Click
        Gerador17.Show()
        Gerador17.BringToFront()
    End Sub
    Private Sub CriarNovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriarNovoToolStripMenuItem.Click
        Gerador18.Show()
        Gerador18.BringToFront()
    End Sub
    Private Sub MudarImagemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarImagemToolStripMenuItem.Click
        Gerador19.Show()
        Gerador19.BringToFront()
    End Sub
    Private Sub GráficoDePanoramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GráficoDePanoramaToolStripMenuItem.Click
        Gerador22.Show()
        Gerador22.BringToFront()
    End Sub
    Private Sub GráficoDaNévoaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GráficoDaNévoaToolStripMenuItem.Click
        Gerador23.Show()
        Gerador23.BringToFront()
    End Sub
    Private Sub DesativarMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesativarMenuToolStripMenuItem.Click
        Gerador24.Show()
        Gerador24.BringToFront()
    End Sub
    Private Sub DesativarSaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesativarSaveToolStripMenuItem.Click
        Gerador25.Show()
        Gerador25.BringToFront()
    End Sub
    Private Sub DesativarEncontrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesativarEncontrosToolStripMenuItem.Click
        Gerador26.Show()
        Gerador26.BringToFront()
    End Sub
    Private Sub PosiçãoDaMensagemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PosiçãoDaMensagemToolStripMenuItem.Click
        Gerador27.Show()
        Gerador27.BringToFront()
    End Sub
    ''' <summary>
    ''' The labels are read only here, so changed Atalho settings appear on the menu only when this
    ''' form loads again. Indexes 0 to 4 must exist in ContextMenuStrip1, or the lookup throws and
    ''' the load fails.
    ''' </summary>
    Private Sub Gerador1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label comes from AtalhoN, while the click handlers below append CódigoN. A label and
        ' its snippet are therefore paired only by their matching number.
        ContextMenuStrip1.Items(0).Text = My.Settings.Atalho1
        ContextMenuStrip1.Items(1).Text = My.Settings.Atalho2
        ContextMenuStrip1.Items(2).Text = My.Settings.Atalho3
        ContextMenuStrip1.Items(3).Text = My.Settings.Atalho4
        ContextMenuStrip1.Items(4).Text = My.Settings.Atalho5
    End Sub
    Private Sub AtalhoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtalhoToolStripMenuItem.Click
        ' A new line is added before the snippet: for text "A" and a Código1 of "B" the box
        ' becomes "A", a line break, then "B". On an empty box the result starts with a blank
        ' line. Assigning Text rebuilds the whole content, so any formatting already in the box is
        ' dropped.
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & My.Settings.Código1
    End Sub
    Private Sub ConfigurarAtalhoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarAtalhoToolStripMenuItem.Click
        ' Gerador28 is opened like the other tool forms; this handler does not refresh the
        ' shortcut labels afterwards.
        Gerador28.Show()
        Gerador28.BringToFront()
    End Sub
    Private Sub AtalhoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtalhoToolStripMenuItem1.Click
        ' This is the same append as above, using the second stored snippet.
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & My.Settings.Código2
    End Sub

    Private Sub AtalhoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtalhoToolStripMenuItem2.Click
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & My.Settings.Código3
    End Sub

    Private Sub AtalhoToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtalhoToolStripMenuItem3.Click
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & My.Settings.Código4
    End Sub

    Private Sub AtalhoToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtalhoToolStripMenuItem4.Click
        RichTextBox1.Text = RichTextBox1.Text & vbNewLine & My.Settings.Código5
    End Sub

    Private Sub EfeitoTremor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EfeitoTremor.Click
        ' This handler and RecuperarTudo_Click are bound to controls without the ToolStripMenuItem
        ' suffix, but they open their forms in the same way.
        Gerador20.Show()
        Gerador20.BringToFront()
    End Sub

    Private Sub RecuperarTudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecuperarTudo.Click
        Gerador12.Show()
        Gerador12.BringToFront()
    End Sub

    Private Sub MudarBattlebackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarBattlebackToolStripMenuItem.Click
        Gerador29.Show()
        Gerador29.BringToFront()
    End Sub

    Private Sub EfeitoFlashToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EfeitoFlashToolStripMenuItem.Click
        Gerador30.Show()
        Gerador30.BringToFront()
    End Sub

    Private Sub MudarTonalidadeDaTelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarTonalidadeDaTelaToolStripMenuItem.Click
        Gerador31.Show()
        Gerador31.BringToFront()
    End Sub

    Private Sub MudarClimaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudarClimaToolStripMenuItem.Click
        Gerador32.Show()
        Gerador32.BringToFront()
    End Sub

    Private Sub VariáveisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VariáveisToolStripMenuItem.Click
        ' Variáveis opens Gerador2, the lowest numbered tool form, although its handler is the
        ' last one in the class.
        Gerador2.Show()
        Gerador2.BringToFront()
    End Sub
End Class
