Imports Gerador_de_scripts.My

''' <summary>
''' Each test drives one form's default instance; forms whose Load picks the first combo item are
''' shown before the test sets an index.
''' </summary>
Public Class OutrosTests

    <Fact>
    Public Sub Switches_writes_the_switch_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador3
        form.NumericUpDown1.Value = 12
        Assert.Equal("$game_switches[12] = true" & vbCrLf & "$game_map.need_refresh = true", Gerar(form))
        form.Desligar.Checked = True
        Assert.Equal("$game_switches[12] = false" & vbCrLf & "$game_map.need_refresh = true", Gerar(form))
    End Sub

    <Fact>
    Public Sub Variáveis_writes_the_operation_with_a_constant_or_a_variable()
        Dim form = MyProject.Forms.Gerador2
        ' Shown first so Load runs before the index is set here, not after.
        form.Show()
        form.NumericUpDown1.Value = 7
        ' Index 1 is expected to be +=, the operator in the expected text.
        form.ComboBox1.SelectedIndex = 1
        form.NumericUpDown2.Value = 50
        Assert.Equal("$game_variables[7] += 50" & vbCrLf & "$game_map.need_refresh = true", Gerar(form))
        form.Variável.Checked = True
        ' The constant 50 is ignored once Variável is checked.
        form.NumericUpDown3.Value = 3
        Assert.Equal("$game_variables[7] += $game_variables[3]" & vbCrLf & "$game_map.need_refresh = true", Gerar(form))
    End Sub

    <Fact>
    Public Sub Tocar_Som_writes_the_play_call_of_the_chosen_kind()
        Dim form = MyProject.Forms.Gerador11
        form.Show()
        ' Index 3 is expected to be SE, lower-cased for the method name and kept as typed in the
        ' path.
        form.ComboBox1.SelectedIndex = 3
        form.TextBox2.Text = "001-System01"
        form.NumericUpDown1.Value = 80
        form.NumericUpDown2.Value = 120
        Assert.Equal("Audio.se_play(""Audio/SE/001-System01"", 80, 120)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Apertar_Tecla_writes_the_condition_of_each_way_of_pressing()
        Dim form = MyProject.Forms.Gerador17
        form.Show()
        ' Index 2 is expected to be the C key.
        form.ComboBox1.SelectedIndex = 2
        Assert.Equal("if Input.trigger?(Input::C)" & vbCrLf & vbCrLf & "end", Gerar(form))
        form.Segurar.Checked = True
        Assert.Equal("if Input.press?(Input::C)" & vbCrLf & vbCrLf & "end", Gerar(form))
        ' Each way of pressing changes only the method name; the empty line and end stay.
        form.Repetir.Checked = True
        Assert.Equal("if Input.repeat?(Input::C)" & vbCrLf & vbCrLf & "end", Gerar(form))
    End Sub

    <Fact>
    Public Sub Sobre_shows_the_version_and_OK_closes_it()
        Dim form = MyProject.Forms.Gerador21
        form.Show()
        ' Label1 starts as the program's name, and Load adds a space and the version.
        Assert.Equal("Gerador de Scripts " & MyProject.Application.Info.Version.ToString, form.Label1.Text)
        form.Button1.PerformClick()
        ' Close disposes a form shown with Show, so IsDisposed proves Button1 closed it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Configurar_Atalhos_saves_a_shortcut_that_the_editor_inserts()
        Dim form = MyProject.Forms.Gerador28
        form.Show()
        ' Index 1 is expected to be shortcut 2, matching Atalho2 and the menu item checked below.
        form.ComboBox1.SelectedIndex = 1
        form.TextBox2.Text = "Refresh"
        form.TextBox3.Text = "$game_map.need_refresh = true"
        ' Button1 saves the settings to disk, which the Reload below then reads back.
        form.Button1.PerformClick()
        Try
            ' Reload reads the saved file back, as the next start does.
            MySettings.Default.Reload()
            Assert.Equal("Refresh", MySettings.Default.Atalho2)
            Editor.Show()
            Editor.RichTextBox1.Text = "x"
            ' This menu item is expected to append shortcut 2's code on a new line.
            Editor.AtalhoToolStripMenuItem1.PerformClick()
            Assert.Equal("x" & vbNewLine & "$game_map.need_refresh = true", Editor.RichTextBox1.Text)
        Finally
            ' Reset puts every setting back to its default and saves, so the shortcut stored here
            ' doesn't reach later tests or runs.
            MySettings.Default.Reset()
        End Try
    End Sub
End Class
