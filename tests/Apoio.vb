' The forms' default instances are per thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Apoio

    ' The editor that the forms insert into, as the program's My.Forms gives it.
    Friend ReadOnly Property Editor() As Gerador_de_scripts.Gerador1
        Get
            Return Gerador_de_scripts.My.MyProject.Forms.Gerador1
        End Get
    End Property

    ' Shows the form and presses Gerar, as a person would; returns the snippet shown.
    Friend Function Gerar(ByVal form As Gerador_de_scripts.Gerador) As String
        form.Show()
        form.Button1.PerformClick()
        Return form.TextBox1.Text
    End Function

    ' Takes the step, pressing in order the named buttons of the dialogs that it opens, as a person
    ' would; returns the names not pressed and the titles of the other dialogs, which it closes.
    Friend Function Responder(ByVal passo As Action, ParamArray botoes() As String) As Collections.Generic.List(Of String)
        Dim fila As New Collections.Generic.Queue(Of String)(botoes)
        Dim outros As New Collections.Generic.List(Of String)
        Dim relogio As New Timer() With {.Interval = 200}
        AddHandler relogio.Tick, Sub()
                                     Dim ultimo As Form = Nothing
                                     For Each janela As Form In Application.OpenForms
                                         If janela.Modal Then ultimo = janela
                                     Next
                                     If ultimo Is Nothing Then Return
                                     If fila.Count = 0 Then
                                         outros.Add(ultimo.Text)
                                         ultimo.BeginInvoke(New MethodInvoker(AddressOf ultimo.Close))
                                     ElseIf Apertar(ultimo, fila.Peek()) Then
                                         fila.Dequeue()
                                     End If
                                 End Sub
        relogio.Start()
        passo()
        relogio.Stop()
        outros.AddRange(fila)
        Return outros
    End Function

    Private Function Apertar(ByVal pai As Control, ByVal texto As String) As Boolean
        For Each filho As Control In pai.Controls
            If (TypeOf filho Is Button AndAlso filho.Text = texto AndAlso filho.Visible) Then
                ' Later, so that a dialog that the click opens doesn't stop this timer.
                filho.BeginInvoke(New MethodInvoker(AddressOf CType(filho, Button).PerformClick))
                Return True
            End If
            If Apertar(filho, texto) Then Return True
        Next
        Return False
    End Function
End Module
