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
End Module
