Imports Gerador_de_scripts.My

''' <summary>
''' Each test sets a form's fields and compares Apoio's Gerar output; distinct numbers are used
''' wherever several boxes feed one call, so swapped arguments would fail.
''' </summary>
Public Class SpriteMapaEfeitosTests

    <Fact>
    Public Sub Criar_Novo_puts_the_at_sign_before_the_sprite_name()
        Dim form = MyProject.Forms.Gerador18
        ' The name is typed without the @, which Gerar adds.
        form.TextBox2.Text = "luz"
        form.TextBox3.Text = "sol"
        form.NumericUpDown1.Value = 10
        form.NumericUpDown2.Value = 5
        ' The @ name is repeated on every line, and the x and y come from the two boxes in that
        ' order.
        Assert.Equal("@luz = Sprite.new" & vbCrLf & "@luz.bitmap = RPG::Cache.picture(""sol"")" & vbCrLf & _
            "@luz.x = 10" & vbCrLf & "@luz.y = 5", Gerar(form))
    End Sub

    <Fact>
    Public Sub Mudar_Imagem_writes_the_new_bitmap_of_the_sprite()
        Dim form = MyProject.Forms.Gerador19
        ' The same name and image as above give just the bitmap line, with no Sprite.new.
        form.TextBox2.Text = "luz"
        form.TextBox3.Text = "sol"
        Assert.Equal("@luz.bitmap = RPG::Cache.picture(""sol"")", Gerar(form))
    End Sub

    <Fact>
    Public Sub Panorama_writes_the_file_and_the_hue()
        Dim form = MyProject.Forms.Gerador22
        form.TextBox2.Text = "001-Sky01"
        ' The hue goes on a second line, written as a bare number.
        form.NumericUpDown1.Value = 120
        Assert.Equal("$game_map.panorama_name = ""001-Sky01""" & vbCrLf & "$game_map.panorama_hue = 120", Gerar(form))
    End Sub

    <Fact>
    Public Sub Nevoa_writes_the_fog_and_the_chosen_blend_type()
        Dim form = MyProject.Forms.Gerador23
        ' Shown first so Load runs before the blend type is chosen, not after.
        form.Show()
        form.TextBox2.Text = "001-Fog01"
        form.NumericUpDown1.Value = 90
        form.NumericUpDown2.Value = 128
        form.ComboBox1.SelectedIndex = 2
        ' The blend type is the combo's index, 2 here, not its text.
        Assert.Equal("$game_map.fog_name = ""001-Fog01""" & vbCrLf & "$game_map.fog_hue = 90" & vbCrLf & _
            "$game_map.fog_opacity = 128" & vbCrLf & "$game_map.fog_blend_type = 2", Gerar(form))
    End Sub

    <Fact>
    Public Sub Battleback_writes_the_file_for_the_map_and_the_battle()
        Dim form = MyProject.Forms.Gerador29
        ' The one name is written twice, into the map and then the temp battleback.
        form.TextBox2.Text = "001-Grassland01"
        Assert.Equal("$game_map.battleback_name = ""001-Grassland01""" & vbCrLf & _
            "$game_temp.battleback_name = ""001-Grassland01""", Gerar(form))
    End Sub

    <Fact>
    Public Sub Desativar_Menu_writes_true_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador24
        ' Nothing is set first: Desativar is expected to be the starting choice, giving true.
        Assert.Equal("$game_system.menu_disabled = true", Gerar(form))
        ' Checking Ativar is expected to clear Desativar, giving false.
        form.Ativar.Checked = True
        Assert.Equal("$game_system.menu_disabled = false", Gerar(form))
    End Sub

    <Fact>
    Public Sub Desativar_Save_writes_true_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador25
        ' As for the menu, the starting choice gives true.
        Assert.Equal("$game_system.save_disabled = true", Gerar(form))
        form.Ativar.Checked = True
        Assert.Equal("$game_system.save_disabled = false", Gerar(form))
    End Sub

    <Fact>
    Public Sub Desativar_Encontros_writes_true_and_its_other_choice()
        Dim form = MyProject.Forms.Gerador26
        ' As for the menu, the starting choice gives true and Ativar gives false.
        Assert.Equal("$game_system.encounter_disabled = true", Gerar(form))
        form.Ativar.Checked = True
        Assert.Equal("$game_system.encounter_disabled = false", Gerar(form))
    End Sub

    <Fact>
    Public Sub Posicao_da_Mensagem_writes_the_position_and_the_hidden_window()
        Dim form = MyProject.Forms.Gerador27
        form.Show()
        ' The position is the combo index itself, so index 2 gives 2.
        form.ComboBox1.SelectedIndex = 2
        ' Mostrar is expected to be the starting choice, which writes message_frame 0.
        Assert.Equal("$game_system.message_position = 2" & vbCrLf & "$game_system.message_frame = 0", Gerar(form))
        ' Checking Esconder is expected to clear Mostrar, which writes message_frame 1.
        form.Esconder.Checked = True
        Assert.Equal("$game_system.message_position = 2" & vbCrLf & "$game_system.message_frame = 1", Gerar(form))
    End Sub

    <Fact>
    Public Sub Tremor_writes_force_speed_and_duration()
        Dim form = MyProject.Forms.Gerador20
        form.NumericUpDown1.Value = 9
        form.NumericUpDown2.Value = 3
        ' Force, speed and duration, in that order, as start_shake takes them.
        form.NumericUpDown3.Value = 40
        Assert.Equal("$game_screen.start_shake(9, 3, 40)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Flash_writes_the_color_and_duration()
        Dim form = MyProject.Forms.Gerador30
        form.NumericUpDown1.Value = 200
        form.NumericUpDown2.Value = 100
        form.NumericUpDown3.Value = 50
        form.NumericUpDown4.Value = 128
        ' The last box, the duration, goes after the Color's closing parenthesis.
        form.NumericUpDown5.Value = 10
        Assert.Equal("$game_screen.start_flash(Color.new(200, 100, 50, 128), 10)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Tonalidade_writes_the_tone_with_a_negative_red()
        Dim form = MyProject.Forms.Gerador31
        ' The red box must allow -255, and the minus sign carries into the snippet.
        form.NumericUpDown1.Value = -255
        form.NumericUpDown2.Value = 100
        form.NumericUpDown3.Value = 50
        form.NumericUpDown4.Value = 255
        form.NumericUpDown5.Value = 60
        Assert.Equal("$game_screen.start_tone_change(Tone.new(-255, 100, 50, 255), 60)", Gerar(form))
    End Sub

    <Fact>
    Public Sub Clima_writes_the_chosen_weather()
        Dim form = MyProject.Forms.Gerador32
        form.Show()
        ' Index 3 passes through as the weather type.
        form.ComboBox1.SelectedIndex = 3
        form.NumericUpDown1.Value = 9
        form.NumericUpDown2.Value = 100
        ' The force and duration follow the type in the order of the two boxes.
        Assert.Equal("$game_screen.weather(3, 9, 100)", Gerar(form))
    End Sub
End Class
