<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Porcentagem = New System.Windows.Forms.RadioButton()
        Me.Substituir = New System.Windows.Forms.RadioButton()
        Me.Dividir = New System.Windows.Forms.RadioButton()
        Me.Adicionar = New System.Windows.Forms.RadioButton()
        Me.Multiplicar = New System.Windows.Forms.RadioButton()
        Me.Subtrair = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.OutraVariável = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Variável = New System.Windows.Forms.RadioButton()
        Me.Constante = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Id do herói"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Código"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(69, 46)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(222, 54)
        Me.TextBox1.TabIndex = 40
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(69, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Gerar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(150, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 23)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "Adicionar ao script"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "0"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Nível", "EXP", "HP", "MP", "HP Máx", "MP Máx", "Força", "Destreza", "Agilidade", "Magia", "Ataque", "Defesa Física", "Defesa Mágica", "Fugir"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 13)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox1.TabIndex = 65
        Me.ComboBox1.ValueMember = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(142, 37)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Herói"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(80, 14)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown1.TabIndex = 67
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(211, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(103, 37)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parâmetro"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Porcentagem)
        Me.GroupBox3.Controls.Add(Me.Substituir)
        Me.GroupBox3.Controls.Add(Me.Dividir)
        Me.GroupBox3.Controls.Add(Me.Adicionar)
        Me.GroupBox3.Controls.Add(Me.Multiplicar)
        Me.GroupBox3.Controls.Add(Me.Subtrair)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(302, 40)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Operação"
        '
        'Porcentagem
        '
        Me.Porcentagem.AutoSize = True
        Me.Porcentagem.Location = New System.Drawing.Point(218, 19)
        Me.Porcentagem.Name = "Porcentagem"
        Me.Porcentagem.Size = New System.Drawing.Size(33, 17)
        Me.Porcentagem.TabIndex = 72
        Me.Porcentagem.TabStop = True
        Me.Porcentagem.Text = "%"
        Me.Porcentagem.UseVisualStyleBackColor = True
        '
        'Substituir
        '
        Me.Substituir.AutoSize = True
        Me.Substituir.Checked = True
        Me.Substituir.Cursor = System.Windows.Forms.Cursors.Default
        Me.Substituir.Location = New System.Drawing.Point(6, 19)
        Me.Substituir.Name = "Substituir"
        Me.Substituir.Size = New System.Drawing.Size(68, 17)
        Me.Substituir.TabIndex = 68
        Me.Substituir.TabStop = True
        Me.Substituir.Text = "Substituir"
        Me.Substituir.UseVisualStyleBackColor = True
        '
        'Dividir
        '
        Me.Dividir.AutoSize = True
        Me.Dividir.Location = New System.Drawing.Point(182, 19)
        Me.Dividir.Name = "Dividir"
        Me.Dividir.Size = New System.Drawing.Size(30, 17)
        Me.Dividir.TabIndex = 67
        Me.Dividir.TabStop = True
        Me.Dividir.Text = "/"
        Me.Dividir.UseVisualStyleBackColor = True
        '
        'Adicionar
        '
        Me.Adicionar.AutoSize = True
        Me.Adicionar.Location = New System.Drawing.Point(80, 19)
        Me.Adicionar.Name = "Adicionar"
        Me.Adicionar.Size = New System.Drawing.Size(31, 17)
        Me.Adicionar.TabIndex = 69
        Me.Adicionar.TabStop = True
        Me.Adicionar.Text = "+"
        Me.Adicionar.UseVisualStyleBackColor = True
        '
        'Multiplicar
        '
        Me.Multiplicar.AutoSize = True
        Me.Multiplicar.Location = New System.Drawing.Point(147, 19)
        Me.Multiplicar.Name = "Multiplicar"
        Me.Multiplicar.Size = New System.Drawing.Size(29, 17)
        Me.Multiplicar.TabIndex = 71
        Me.Multiplicar.TabStop = True
        Me.Multiplicar.Text = "*"
        Me.Multiplicar.UseVisualStyleBackColor = True
        '
        'Subtrair
        '
        Me.Subtrair.AutoSize = True
        Me.Subtrair.Location = New System.Drawing.Point(113, 19)
        Me.Subtrair.Name = "Subtrair"
        Me.Subtrair.Size = New System.Drawing.Size(28, 17)
        Me.Subtrair.TabIndex = 70
        Me.Subtrair.TabStop = True
        Me.Subtrair.Text = "-"
        Me.Subtrair.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox4.Controls.Add(Me.OutraVariável)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox4.Controls.Add(Me.Variável)
        Me.GroupBox4.Controls.Add(Me.Constante)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 101)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(302, 89)
        Me.GroupBox4.TabIndex = 67
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Operando"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(96, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 69
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Location = New System.Drawing.Point(85, 39)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown3.TabIndex = 14
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OutraVariável
        '
        Me.OutraVariável.AutoSize = True
        Me.OutraVariável.Location = New System.Drawing.Point(6, 65)
        Me.OutraVariável.Name = "OutraVariável"
        Me.OutraVariável.Size = New System.Drawing.Size(91, 17)
        Me.OutraVariável.TabIndex = 68
        Me.OutraVariável.TabStop = True
        Me.OutraVariável.Text = "Outra variável"
        Me.OutraVariável.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(85, 16)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(74, 20)
        Me.NumericUpDown2.TabIndex = 12
        '
        'Variável
        '
        Me.Variável.AutoSize = True
        Me.Variável.Location = New System.Drawing.Point(6, 42)
        Me.Variável.Name = "Variável"
        Me.Variável.Size = New System.Drawing.Size(63, 17)
        Me.Variável.TabIndex = 13
        Me.Variável.TabStop = True
        Me.Variável.Text = "Variável"
        Me.Variável.UseVisualStyleBackColor = True
        '
        'Constante
        '
        Me.Constante.AutoSize = True
        Me.Constante.Checked = True
        Me.Constante.Location = New System.Drawing.Point(6, 19)
        Me.Constante.Name = "Constante"
        Me.Constante.Size = New System.Drawing.Size(73, 17)
        Me.Constante.TabIndex = 11
        Me.Constante.TabStop = True
        Me.Constante.Text = "Constante"
        Me.Constante.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 196)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(302, 107)
        Me.GroupBox5.TabIndex = 68
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Código"
        '
        'Gerador6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 304)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Gerador6"
        Me.Text = "Mudar Parâmetros"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Porcentagem As System.Windows.Forms.RadioButton
    Friend WithEvents Substituir As System.Windows.Forms.RadioButton
    Friend WithEvents Dividir As System.Windows.Forms.RadioButton
    Friend WithEvents Adicionar As System.Windows.Forms.RadioButton
    Friend WithEvents Multiplicar As System.Windows.Forms.RadioButton
    Friend WithEvents Subtrair As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Variável As System.Windows.Forms.RadioButton
    Friend WithEvents Constante As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OutraVariável As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
End Class
