Imports Gerador_de_scripts.My

''' <summary>
''' Each test takes a form's default instance, sets the fields its snippet uses and compares what
''' Apoio's Gerar shows; these instances keep their values across tests.
''' </summary>
Public Class HeroiEventosGrupoTests

    <Fact>
    Public Sub Mudar_Grafico_writes_the_graphic_and_the_battler()
        ' Not shown here, since Apoio's Gerar shows the form before pressing Button1.
        Dim form = MyProject.Forms.Gerador4
        form.NumericUpDown1.Value = 2
        form.TextBox2.Text = "002-Fighter02"
        form.TextBox3.Text = "003-Fighter03"
        Assert.Equal("$game_actors[2].set_graphic(""002-Fighter02"", 0, ""003-Fighter03"", 0)" & vbCrLf & _
            "$game_player.refresh", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mover_Heroi_writes_the_transfer_and_the_direction()
        Dim form = MyProject.Forms.Gerador5
        ' Shown first: its Load selects the first direction.
        form.Show()
        form.NumericUpDown1.Value = 3
        form.NumericUpDown2.Value = 10
        form.NumericUpDown3.Value = 5
        ' Index 4 gives direction 8, twice the index, as Gerador5's Gerar computes it.
        form.ComboBox1.SelectedIndex = 4
        Assert.Equal("$game_temp.player_transferring = true" & vbCrLf & "$game_temp.player_new_map_id = 3" & vbCrLf & _
            "$game_temp.player_new_x = 10" & vbCrLf & "$game_temp.player_new_y = 5" & vbCrLf & _
            "$game_temp.player_new_direction = 8", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mudar_Status_writes_the_state_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador7
        form.NumericUpDown1.Value = 2
        form.NumericUpDown2.Value = 3
        ' Adicionar is expected to be the starting choice, so no option is set before this check.
        Assert.Equal("$game_actors[2].add_state(3)", Gerar(form))
        ' The check relies on Remover being checked clearing Adicionar, which switches the snippet
        ' to remove_state.
        form.Remover.Checked = True
        Assert.Equal("$game_actors[2].remove_state(3)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mudar_Habilidade_writes_the_skill_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador8
        form.NumericUpDown1.Value = 2
        form.NumericUpDown2.Value = 5
        Assert.Equal("$game_actors[2].learn_skill(5)", Gerar(form))
        ' Checking Esquecer is expected to clear Aprender, giving forget_skill.
        form.Esquecer.Checked = True
        Assert.Equal("$game_actors[2].forget_skill(5)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Animacao_do_heroi_writes_the_player_animation()
        Dim form = MyProject.Forms.Gerador13
        form.NumericUpDown1.Value = 7
        Assert.Equal("$game_player.animation_id = 7", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mover_Evento_writes_the_event_and_its_place()
        Dim form = MyProject.Forms.Gerador9
        form.NumericUpDown1.Value = 4
        ' Distinct values for event, x and y, so arguments in the wrong order would fail.
        form.NumericUpDown2.Value = 10
        form.NumericUpDown3.Value = 5
        Assert.Equal("$game_map.events[4].moveto(10, 5)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Chamar_Evento_Comum_writes_the_common_event()
        Dim form = MyProject.Forms.Gerador10
        form.NumericUpDown1.Value = 6
        Assert.Equal("$game_temp.common_event_id = 6", Gerar(form))
    End Sub

    <Fact>
    Public Sub Animacao_do_evento_writes_the_event_animation()
        Dim form = MyProject.Forms.Gerador14
        form.NumericUpDown1.Value = 3
        ' Different numbers for event and animation, so swapped boxes would fail.
        form.NumericUpDown2.Value = 7
        Assert.Equal("$game_map.events[3].animation_id = 7", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mudar_Dinheiro_writes_the_gold_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador15
        form.NumericUpDown1.Value = 100
        Assert.Equal("$game_party.gain_gold(100)", Gerar(form))
        ' Checking Diminuir is expected to clear Aumentar, giving lose_gold.
        form.Diminuir.Checked = True
        Assert.Equal("$game_party.lose_gold(100)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mudar_Itens_writes_the_item_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador16
        form.NumericUpDown1.Value = 5
        form.NumericUpDown2.Value = 3
        Assert.Equal("$game_party.gain_item(5, 3)", Gerar(form))
        ' The item and count keep their values; only the verb changes.
        form.Diminuir.Checked = True
        Assert.Equal("$game_party.lose_item(5, 3)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Recuperar_Tudo_writes_the_party_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador12
        form.NumericUpDown1.Value = 2
        ' Grupo is expected to be the starting choice, so the actor number is ignored here.
        Assert.Equal("$game_party.actors.each { |actor| actor.recover_all }", Gerar(form))
        ' Checking Herói is expected to clear Grupo, and the actor number set above is used.
        form.Herói.Checked = True
        Assert.Equal("$game_actors[2].recover_all", Gerar(form))
    End Sub
End Class
