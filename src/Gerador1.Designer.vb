<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador1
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
        Me.components = New System.ComponentModel.Container
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AtalhoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtalhoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AtalhoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AtalhoToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.AtalhoToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalvarComoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.FinalizarScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CódigosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeróiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarGráficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoverHeróiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarHabilidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarGráficoDoEventoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChamarEventoComumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrupoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarDinheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarItensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecuperarTudo = New System.Windows.Forms.ToolStripMenuItem
        Me.BitmapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CriarNovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarImagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpçõesDoMapaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GráficoDePanoramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GráficoDaNévoaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarBattlebackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesativarMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesativarSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesativarEncontrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PosiçãoDaMensagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EfeitosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EfeitoTremor = New System.Windows.Forms.ToolStripMenuItem
        Me.EfeitoFlashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarTonalidadeDaTelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MudarClimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VariáveisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TocarSomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApertarTeclaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurarAtalhoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SobreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 24)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(498, 323)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Tag = ""
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtalhoToolStripMenuItem, Me.AtalhoToolStripMenuItem1, Me.AtalhoToolStripMenuItem2, Me.AtalhoToolStripMenuItem3, Me.AtalhoToolStripMenuItem4})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(110, 114)
        '
        'AtalhoToolStripMenuItem
        '
        Me.AtalhoToolStripMenuItem.Name = "AtalhoToolStripMenuItem"
        Me.AtalhoToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.AtalhoToolStripMenuItem.Text = "&Atalho"
        '
        'AtalhoToolStripMenuItem1
        '
        Me.AtalhoToolStripMenuItem1.Name = "AtalhoToolStripMenuItem1"
        Me.AtalhoToolStripMenuItem1.Size = New System.Drawing.Size(109, 22)
        Me.AtalhoToolStripMenuItem1.Text = "&Atalho"
        '
        'AtalhoToolStripMenuItem2
        '
        Me.AtalhoToolStripMenuItem2.Name = "AtalhoToolStripMenuItem2"
        Me.AtalhoToolStripMenuItem2.Size = New System.Drawing.Size(109, 22)
        Me.AtalhoToolStripMenuItem2.Text = "&Atalho"
        '
        'AtalhoToolStripMenuItem3
        '
        Me.AtalhoToolStripMenuItem3.Name = "AtalhoToolStripMenuItem3"
        Me.AtalhoToolStripMenuItem3.Size = New System.Drawing.Size(109, 22)
        Me.AtalhoToolStripMenuItem3.Text = "&Atalho"
        '
        'AtalhoToolStripMenuItem4
        '
        Me.AtalhoToolStripMenuItem4.Name = "AtalhoToolStripMenuItem4"
        Me.AtalhoToolStripMenuItem4.Size = New System.Drawing.Size(109, 22)
        Me.AtalhoToolStripMenuItem4.Text = "&Atalho"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.CódigosToolStripMenuItem, Me.ConfigurarAtalhoToolStripMenuItem, Me.SobreToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(498, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoToolStripMenuItem, Me.AbrirToolStripMenuItem, Me.SalvarComoToolStripMenuItem, Me.ToolStripSeparator1, Me.SairToolStripMenuItem, Me.ToolStripSeparator2, Me.FinalizarScriptToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ArquivoToolStripMenuItem.Text = "&Arquivo"
        '
        'NovoToolStripMenuItem
        '
        Me.NovoToolStripMenuItem.Name = "NovoToolStripMenuItem"
        Me.NovoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NovoToolStripMenuItem.Text = "&Novo..."
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AbrirToolStripMenuItem.Text = "&Abrir..."
        '
        'SalvarComoToolStripMenuItem
        '
        Me.SalvarComoToolStripMenuItem.Name = "SalvarComoToolStripMenuItem"
        Me.SalvarComoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SalvarComoToolStripMenuItem.Text = "&Salvar como..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SairToolStripMenuItem.Text = "S&air"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'FinalizarScriptToolStripMenuItem
        '
        Me.FinalizarScriptToolStripMenuItem.Name = "FinalizarScriptToolStripMenuItem"
        Me.FinalizarScriptToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FinalizarScriptToolStripMenuItem.Text = "&Finalizar script"
        '
        'CódigosToolStripMenuItem
        '
        Me.CódigosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeróiToolStripMenuItem, Me.EventosToolStripMenuItem, Me.GrupoToolStripMenuItem, Me.BitmapToolStripMenuItem, Me.OpçõesDoMapaToolStripMenuItem, Me.EfeitosToolStripMenuItem, Me.SwitchesToolStripMenuItem, Me.VariáveisToolStripMenuItem, Me.TocarSomToolStripMenuItem, Me.ApertarTeclaToolStripMenuItem})
        Me.CódigosToolStripMenuItem.Name = "CódigosToolStripMenuItem"
        Me.CódigosToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.CódigosToolStripMenuItem.Text = "&Códigos"
        '
        'HeróiToolStripMenuItem
        '
        Me.HeróiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MudarGráficoToolStripMenuItem, Me.MoverHeróiToolStripMenuItem, Me.MudarToolStripMenuItem, Me.MudarStatusToolStripMenuItem, Me.MudarHabilidadeToolStripMenuItem, Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem})
        Me.HeróiToolStripMenuItem.Name = "HeróiToolStripMenuItem"
        Me.HeróiToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.HeróiToolStripMenuItem.Text = "&Herói"
        '
        'MudarGráficoToolStripMenuItem
        '
        Me.MudarGráficoToolStripMenuItem.Name = "MudarGráficoToolStripMenuItem"
        Me.MudarGráficoToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MudarGráficoToolStripMenuItem.Text = "&Mudar Gráfico"
        '
        'MoverHeróiToolStripMenuItem
        '
        Me.MoverHeróiToolStripMenuItem.Name = "MoverHeróiToolStripMenuItem"
        Me.MoverHeróiToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MoverHeróiToolStripMenuItem.Text = "M&over Herói"
        '
        'MudarToolStripMenuItem
        '
        Me.MudarToolStripMenuItem.Name = "MudarToolStripMenuItem"
        Me.MudarToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MudarToolStripMenuItem.Text = "Mudar &Parâmetros"
        '
        'MudarStatusToolStripMenuItem
        '
        Me.MudarStatusToolStripMenuItem.Name = "MudarStatusToolStripMenuItem"
        Me.MudarStatusToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MudarStatusToolStripMenuItem.Text = "&Mudar &Status"
        '
        'MudarHabilidadeToolStripMenuItem
        '
        Me.MudarHabilidadeToolStripMenuItem.Name = "MudarHabilidadeToolStripMenuItem"
        Me.MudarHabilidadeToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MudarHabilidadeToolStripMenuItem.Text = "Mudar &Habilidade"
        '
        'ExecutarAnimaçãoDeBatalhaToolStripMenuItem
        '
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem.Name = "ExecutarAnimaçãoDeBatalhaToolStripMenuItem"
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem.Text = "&Executar Animação de Batalha"
        '
        'EventosToolStripMenuItem
        '
        Me.EventosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MudarGráficoDoEventoToolStripMenuItem, Me.ChamarEventoComumToolStripMenuItem, Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem1})
        Me.EventosToolStripMenuItem.Name = "EventosToolStripMenuItem"
        Me.EventosToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EventosToolStripMenuItem.Text = "&Eventos"
        '
        'MudarGráficoDoEventoToolStripMenuItem
        '
        Me.MudarGráficoDoEventoToolStripMenuItem.Name = "MudarGráficoDoEventoToolStripMenuItem"
        Me.MudarGráficoDoEventoToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MudarGráficoDoEventoToolStripMenuItem.Text = "&Mover Evento"
        '
        'ChamarEventoComumToolStripMenuItem
        '
        Me.ChamarEventoComumToolStripMenuItem.Name = "ChamarEventoComumToolStripMenuItem"
        Me.ChamarEventoComumToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ChamarEventoComumToolStripMenuItem.Text = "&Chamar Evento Comum"
        '
        'ExecutarAnimaçãoDeBatalhaToolStripMenuItem1
        '
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem1.Name = "ExecutarAnimaçãoDeBatalhaToolStripMenuItem1"
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.ExecutarAnimaçãoDeBatalhaToolStripMenuItem1.Text = "&Executar Animação de Batalha"
        '
        'GrupoToolStripMenuItem
        '
        Me.GrupoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MudarDinheiroToolStripMenuItem, Me.MudarItensToolStripMenuItem, Me.RecuperarTudo})
        Me.GrupoToolStripMenuItem.Name = "GrupoToolStripMenuItem"
        Me.GrupoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.GrupoToolStripMenuItem.Text = "&Grupo"
        '
        'MudarDinheiroToolStripMenuItem
        '
        Me.MudarDinheiroToolStripMenuItem.Name = "MudarDinheiroToolStripMenuItem"
        Me.MudarDinheiroToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MudarDinheiroToolStripMenuItem.Text = "&Mudar Dinheiro"
        '
        'MudarItensToolStripMenuItem
        '
        Me.MudarItensToolStripMenuItem.Name = "MudarItensToolStripMenuItem"
        Me.MudarItensToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MudarItensToolStripMenuItem.Text = "M&udar Itens"
        '
        'RecuperarTudo
        '
        Me.RecuperarTudo.Name = "RecuperarTudo"
        Me.RecuperarTudo.Size = New System.Drawing.Size(158, 22)
        Me.RecuperarTudo.Text = "&Recuperar Tudo"
        '
        'BitmapToolStripMenuItem
        '
        Me.BitmapToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriarNovoToolStripMenuItem, Me.MudarImagemToolStripMenuItem})
        Me.BitmapToolStripMenuItem.Name = "BitmapToolStripMenuItem"
        Me.BitmapToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BitmapToolStripMenuItem.Text = "&Sprite"
        '
        'CriarNovoToolStripMenuItem
        '
        Me.CriarNovoToolStripMenuItem.Name = "CriarNovoToolStripMenuItem"
        Me.CriarNovoToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CriarNovoToolStripMenuItem.Text = "&Criar Novo"
        '
        'MudarImagemToolStripMenuItem
        '
        Me.MudarImagemToolStripMenuItem.Name = "MudarImagemToolStripMenuItem"
        Me.MudarImagemToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.MudarImagemToolStripMenuItem.Text = "&Mudar Imagem"
        '
        'OpçõesDoMapaToolStripMenuItem
        '
        Me.OpçõesDoMapaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GráficoDePanoramaToolStripMenuItem, Me.GráficoDaNévoaToolStripMenuItem, Me.MudarBattlebackToolStripMenuItem, Me.DesativarMenuToolStripMenuItem, Me.DesativarSaveToolStripMenuItem, Me.DesativarEncontrosToolStripMenuItem, Me.PosiçãoDaMensagemToolStripMenuItem})
        Me.OpçõesDoMapaToolStripMenuItem.Name = "OpçõesDoMapaToolStripMenuItem"
        Me.OpçõesDoMapaToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.OpçõesDoMapaToolStripMenuItem.Text = "&Opções do mapa"
        '
        'GráficoDePanoramaToolStripMenuItem
        '
        Me.GráficoDePanoramaToolStripMenuItem.Name = "GráficoDePanoramaToolStripMenuItem"
        Me.GráficoDePanoramaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GráficoDePanoramaToolStripMenuItem.Text = "&Gráfico de Panorama"
        '
        'GráficoDaNévoaToolStripMenuItem
        '
        Me.GráficoDaNévoaToolStripMenuItem.Name = "GráficoDaNévoaToolStripMenuItem"
        Me.GráficoDaNévoaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GráficoDaNévoaToolStripMenuItem.Text = "Gráfico da &Névoa"
        '
        'MudarBattlebackToolStripMenuItem
        '
        Me.MudarBattlebackToolStripMenuItem.Name = "MudarBattlebackToolStripMenuItem"
        Me.MudarBattlebackToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MudarBattlebackToolStripMenuItem.Text = "&Mudar Battleback"
        '
        'DesativarMenuToolStripMenuItem
        '
        Me.DesativarMenuToolStripMenuItem.Name = "DesativarMenuToolStripMenuItem"
        Me.DesativarMenuToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DesativarMenuToolStripMenuItem.Text = "&Desativar Menu"
        '
        'DesativarSaveToolStripMenuItem
        '
        Me.DesativarSaveToolStripMenuItem.Name = "DesativarSaveToolStripMenuItem"
        Me.DesativarSaveToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DesativarSaveToolStripMenuItem.Text = "Desativar &Save"
        '
        'DesativarEncontrosToolStripMenuItem
        '
        Me.DesativarEncontrosToolStripMenuItem.Name = "DesativarEncontrosToolStripMenuItem"
        Me.DesativarEncontrosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DesativarEncontrosToolStripMenuItem.Text = "&Desativar &Encontros"
        '
        'PosiçãoDaMensagemToolStripMenuItem
        '
        Me.PosiçãoDaMensagemToolStripMenuItem.Name = "PosiçãoDaMensagemToolStripMenuItem"
        Me.PosiçãoDaMensagemToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PosiçãoDaMensagemToolStripMenuItem.Text = "&Posição da Mensagem"
        '
        'EfeitosToolStripMenuItem
        '
        Me.EfeitosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EfeitoTremor, Me.EfeitoFlashToolStripMenuItem, Me.MudarTonalidadeDaTelaToolStripMenuItem, Me.MudarClimaToolStripMenuItem})
        Me.EfeitosToolStripMenuItem.Name = "EfeitosToolStripMenuItem"
        Me.EfeitosToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EfeitosToolStripMenuItem.Text = "&Efeitos"
        '
        'EfeitoTremor
        '
        Me.EfeitoTremor.Name = "EfeitoTremor"
        Me.EfeitoTremor.Size = New System.Drawing.Size(212, 22)
        Me.EfeitoTremor.Text = "Efeito &Tremor"
        '
        'EfeitoFlashToolStripMenuItem
        '
        Me.EfeitoFlashToolStripMenuItem.Name = "EfeitoFlashToolStripMenuItem"
        Me.EfeitoFlashToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.EfeitoFlashToolStripMenuItem.Text = "&Efeito Flash"
        '
        'MudarTonalidadeDaTelaToolStripMenuItem
        '
        Me.MudarTonalidadeDaTelaToolStripMenuItem.Name = "MudarTonalidadeDaTelaToolStripMenuItem"
        Me.MudarTonalidadeDaTelaToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MudarTonalidadeDaTelaToolStripMenuItem.Text = "&Mudar Tonalidade da Tela"
        '
        'MudarClimaToolStripMenuItem
        '
        Me.MudarClimaToolStripMenuItem.Name = "MudarClimaToolStripMenuItem"
        Me.MudarClimaToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MudarClimaToolStripMenuItem.Text = "Mudar &Clima"
        '
        'SwitchesToolStripMenuItem
        '
        Me.SwitchesToolStripMenuItem.Name = "SwitchesToolStripMenuItem"
        Me.SwitchesToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SwitchesToolStripMenuItem.Text = "&Switches"
        '
        'VariáveisToolStripMenuItem
        '
        Me.VariáveisToolStripMenuItem.Name = "VariáveisToolStripMenuItem"
        Me.VariáveisToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VariáveisToolStripMenuItem.Text = "&Variáveis"
        '
        'TocarSomToolStripMenuItem
        '
        Me.TocarSomToolStripMenuItem.Name = "TocarSomToolStripMenuItem"
        Me.TocarSomToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.TocarSomToolStripMenuItem.Text = "&Tocar Som"
        '
        'ApertarTeclaToolStripMenuItem
        '
        Me.ApertarTeclaToolStripMenuItem.Name = "ApertarTeclaToolStripMenuItem"
        Me.ApertarTeclaToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ApertarTeclaToolStripMenuItem.Text = "&Apertar Tecla"
        '
        'ConfigurarAtalhoToolStripMenuItem
        '
        Me.ConfigurarAtalhoToolStripMenuItem.Name = "ConfigurarAtalhoToolStripMenuItem"
        Me.ConfigurarAtalhoToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.ConfigurarAtalhoToolStripMenuItem.Text = "C&onfigurar Atalhos"
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.SobreToolStripMenuItem.Text = "&Sobre"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        '
        'Gerador1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 347)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Gerador1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gerador de Scripts"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NovoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalvarComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CódigosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FinalizarScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeróiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarGráficoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoverHeróiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarHabilidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarGráficoDoEventoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChamarEventoComumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TocarSomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExecutarAnimaçãoDeBatalhaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExecutarAnimaçãoDeBatalhaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrupoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarDinheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarItensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecuperarTudo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApertarTeclaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitmapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriarNovoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarImagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpçõesDoMapaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GráficoDePanoramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GráficoDaNévoaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarBattlebackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesativarMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesativarSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesativarEncontrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PosiçãoDaMensagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AtalhoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarAtalhoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtalhoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtalhoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtalhoToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtalhoToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfeitosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfeitoFlashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfeitoTremor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarTonalidadeDaTelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MudarClimaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariáveisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
