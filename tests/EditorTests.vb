Imports Gerador_de_scripts.My

''' <summary>
''' Most tests here use the editor through My.Forms, so text left by one test is seen by the next;
''' each test sets the text it checks before checking it.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub Novo_empties_the_editor()
        Editor.Show()
        ' Any text will do; it only has to be non-empty for the clearing to show.
        Editor.RichTextBox1.Text = "$game_switches[1] = true"
        Editor.NovoToolStripMenuItem.PerformClick()
        Assert.Equal("", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub Each_shortcut_shows_its_label_and_appends_its_own_code()
        Try
            ' Each shortcut gets a distinct code, so an item that ran another shortcut's code
            ' would fail its check.
            For n = 1 To 5
                MySettings.Default("Código" & n) = "$game_switches[" & n & "] = true"
            Next
            ' A new editor, since its Load reads the labels.
            Dim editor As New Gerador_de_scripts.Gerador1()
            editor.Show()
            For n = 1 To 5
                ' The first five menu items are expected to be shortcuts 1 to 5 in that order.
                Dim item = editor.ContextMenuStrip1.Items(n - 1)
                Assert.Equal(MySettings.Default("Atalho" & n), item.Text)
                editor.RichTextBox1.Text = "x"
                item.PerformClick()
                ' The code is appended on a new line after the existing text, not put at the
                ' caret.
                Assert.Equal("x" & vbNewLine & "$game_switches[" & n & "] = true", editor.RichTextBox1.Text)
            Next
        Finally
            ' Reload drops the codes set above without saving them, so later tests see the stored
            ' settings again.
            MySettings.Default.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub Gerador6_writes_each_stat_operation_and_operand_and_adds_it_at_the_caret()
        ' Gerador6 is not a Gerador, so it is driven through its own buttons rather than Apoio's
        ' Gerar.
        Dim form = MyProject.Forms.Gerador6
        form.Show()
        form.NumericUpDown1.Value = 3
        ' The fourteen names in ComboBox1's order; the loop ends on eva, which every later check
        ' builds on.
        Dim stats = {"level", "exp", "hp", "sp", "maxhp", "maxsp", "str", "dex", "agi", "int", "atk", "pdef", "mdef", "eva"}
        For i = 0 To 13
            form.ComboBox1.SelectedIndex = i
            form.Button1.PerformClick()
            ' With the form's starting choices the snippet is a plain assignment of 0 to the
            ' chosen attribute.
            Assert.Equal("actor = $game_actors[3]" & vbCrLf & "actor." & stats(i) & " = 0", form.TextBox1.Text)
        Next
        Dim operações = {form.Adicionar, form.Subtrair, form.Multiplicar, form.Dividir, form.Porcentagem}
        Dim sinais = {"+=", "-=", "*=", "/=", "%="}
        For i = 0 To 4
            ' Porcentagem, the last one checked, stays checked, which is why the operand checks
            ' below end in %=.
            operações(i).Checked = True
            form.Button1.PerformClick()
            Assert.EndsWith(vbCrLf & "actor.eva " & sinais(i) & " 0", form.TextBox1.Text)
        Next
        form.NumericUpDown2.Value = 50
        form.Button1.PerformClick()
        Assert.EndsWith("actor.eva %= 50", form.TextBox1.Text)
        form.Variável.Checked = True
        form.NumericUpDown3.Value = 7
        form.Button1.PerformClick()
        Assert.EndsWith("actor.eva %= $game_variables[7]", form.TextBox1.Text)
        form.OutraVariável.Checked = True
        ' The third kind of operand is copied from TextBox2 as typed, with no quotes.
        form.TextBox2.Text = "$game_party.gold"
        form.Button1.PerformClick()
        Assert.EndsWith("actor.eva %= $game_party.gold", form.TextBox1.Text)

        Editor.RichTextBox1.Text = "ab"
        ' With the caret between a and b, AdicionarAoScript pads the snippet with a space on each
        ' side.
        Editor.RichTextBox1.Select(1, 0)
        form.Button2.PerformClick()
        Assert.Equal("a " & form.TextBox1.Text & " b", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub A_generator_adds_its_snippet_only_after_Gerar_at_the_caret_and_keeps_the_caret()
        ' A new form rather than the default one, whose Button2 an earlier test may already have
        ' enabled.
        Dim form As New Gerador_de_scripts.Gerador3()
        form.Show()
        Assert.False(form.Button2.Enabled)
        Gerar(form)
        ' The caret at 2 is at the end of the first line, the case where AdicionarAoScript puts
        ' the caret back before selecting the rest; the vbLf and cd must survive.
        Editor.RichTextBox1.Text = "ab" & vbLf & "cd"
        Editor.RichTextBox1.Select(2, 0)
        form.Button2.PerformClick()
        Assert.Equal("ab $game_switches[1] = true" & vbCrLf & "$game_map.need_refresh = true " & vbLf & "cd", Editor.RichTextBox1.Text)
        ' The caret stays before the snippet rather than moving past it.
        Assert.Equal(2, Editor.RichTextBox1.SelectionStart)
    End Sub

    <Fact>
    Public Sub Open_and_save_do_nothing_on_cancel_and_a_failed_save_is_shown_and_closes_the_file()
        ' A real file holding p 1, so any unwanted write shows as a change in its content.
        Dim arquivo = IO.Path.GetTempFileName()
        IO.File.WriteAllText(arquivo, "p 1")
        Editor.Show()
        Editor.RichTextBox1.Text = "p 2"
        ' As after an earlier open and save of that file.
        Editor.OpenFileDialog1.FileName = arquivo
        Editor.SaveFileDialog1.FileName = arquivo
        ' An empty result means each named button was pressed and no other dialog appeared.
        Assert.Empty(Responder(AddressOf Editor.AbrirToolStripMenuItem.PerformClick, "Cancel"))
        Assert.Empty(Responder(AddressOf Editor.SalvarComoToolStripMenuItem.PerformClick, "Cancel"))
        ' After the three cancels neither the editor text nor the file may have changed.
        Assert.Empty(Responder(AddressOf Editor.FinalizarScriptToolStripMenuItem.PerformClick, "Cancel"))
        Assert.Equal("p 2", Editor.RichTextBox1.Text)
        Assert.Equal("p 1", IO.File.ReadAllText(arquivo))

        ' A save where no file can be made: the error is shown, and the next save writes.
        Editor.SaveFileDialog1.FileName = "/proc/gerador.txt"
        ' The names are pressed in order: Save in the file dialog, then OK in the error message
        ' that follows.
        Assert.Empty(Responder(AddressOf Editor.SalvarComoToolStripMenuItem.PerformClick, "Save", "OK"))
        Editor.SaveFileDialog1.FileName = arquivo
        Assert.Empty(Responder(AddressOf Editor.FinalizarScriptToolStripMenuItem.PerformClick, "Save", "OK"))
        ' The file receives the editor text followed by a CrLf.
        Assert.Equal("p 2" & vbCrLf, IO.File.ReadAllText(arquivo))
    End Sub
End Class
