''' <summary>
''' Builds a two-line script snippet that changes one stat of a game actor and shows it in TextBox1.
''' Button1 reads the checked operand option (a constant, a $game_variables entry or free text), the
''' checked operator and the selected stat, then writes the snippet and enables Button2. Button2
''' passes the shown text to Gerador.AdicionarAoScript. The CheckedChanged handlers keep each
''' operand input editable only while its option is checked.
''' </summary>
Public Class Gerador6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OperadorF, AtributoF As String
        Dim OperandoC As String = ""
        OperadorF = ""
        AtributoF = ""
        ' If no operand option is checked, OperandoC stays empty and the generated line ends right
        ' after the operator.
        If Constante.Checked Then
            OperandoC = NumericUpDown2.Value.ToString
        ElseIf Variável.Checked Then
            ' The variable number becomes an index; for example, 7 gives "$game_variables[7]".
            OperandoC = "$game_variables[" & NumericUpDown3.Value.ToString & "]"
        ElseIf OutraVariável.Checked Then
            ' The typed text is inserted exactly as written, with no checks.
            OperandoC = TextBox2.Text
        End If
        If Substituir.Checked Then
            OperadorF = "="
        ElseIf Adicionar.Checked Then
            OperadorF = "+="
        ElseIf Subtrair.Checked Then
            OperadorF = "-="
        ElseIf Multiplicar.Checked Then
            OperadorF = "*="
        ElseIf Dividir.Checked Then
            OperadorF = "/="
        ElseIf Porcentagem.Checked Then
            ' In the generated Ruby, %= assigns the remainder, not a percentage.
            OperadorF = "%="
        End If
        ' The cases must follow the order of ComboBox1's items in the designer; "MP" maps to "sp".
        Select Case ComboBox1.SelectedIndex
            Case 0
                AtributoF = "level"
            Case 1
                AtributoF = "exp"
            Case 2
                AtributoF = "hp"
            Case 3
                AtributoF = "sp"
            Case 4
                AtributoF = "maxhp"
            Case 5
                AtributoF = "maxsp"
            Case 6
                AtributoF = "str"
            Case 7
                AtributoF = "dex"
            Case 8
                AtributoF = "agi"
            Case 9
                AtributoF = "int"
            Case 10
                AtributoF = "atk"
            Case 11
                AtributoF = "pdef"
            Case 12
                AtributoF = "mdef"
            Case 13
                AtributoF = "eva"
        End Select
        ' Assigning to Text replaces any earlier snippet, so each click regenerates the snippet
        ' rather than appending to it.
        TextBox1.Text = "actor = $game_actors[" & NumericUpDown1.Value.ToString & "]"
        ' Example: hero 1, HP, "+", constant 50 gives "actor.hp += 50" as the second line.
        TextBox1.Text = TextBox1.Text & ControlChars.CrLf & "actor." & AtributoF & " " & OperadorF & " " & OperandoC
        ' Insertion stays off until a snippet has been generated.
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Each of these three handlers ties the Enabled state of one input to its own option's Checked
    ''' state.
    ''' </summary>
    Private Sub Constante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Constante.CheckedChanged
        If Constante.Checked Then
            NumericUpDown2.Enabled = True
        Else
            NumericUpDown2.Enabled = False
        End If
    End Sub

    Private Sub Variável_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Variável.CheckedChanged
        If Variável.Checked Then
            NumericUpDown3.Enabled = True
        Else
            NumericUpDown3.Enabled = False
        End If
    End Sub

    Private Sub OutraVariável_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutraVariável.CheckedChanged
        If OutraVariável.Checked Then
            TextBox2.Enabled = True
        Else
            TextBox2.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Whatever TextBox1 holds is sent, including any manual edits made after generating.
        Gerador.AdicionarAoScript(TextBox1.Text)
    End Sub

    Private Sub Gerador6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the stat name from being empty.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
