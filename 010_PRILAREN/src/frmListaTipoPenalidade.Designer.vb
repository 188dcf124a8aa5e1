<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaTipoPenalidade
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim btnAssociarInfracao As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim btnAssociarAlegacao As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ItemMenu4 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ItemMenu5 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED10 As JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED9 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        ColunaED10 = New JalsaRia.ColunaED()
        ColunaED11 = New JalsaRia.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaTipoPenalidade))
        Me.prLista = New JalsaRia.prLista()
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 88
        Me.prLista.AutoScrollMargin = Nothing
        Me.prLista.AutoScrollMinSize = Nothing
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImage = Nothing
        Me.prLista.BackgroundImageLayout = Nothing
        Me.prLista.BarraCriteriosInfoMsg = Nothing
        Me.prLista.BarraCriteriosSSTab = Nothing
        Me.prLista.BarraStatus = True
        Me.prLista.BorderStyle = Nothing
        Me.prLista.BotaoDetalhesAlturaBotao = 23
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLista.BotaoDetalhesToolTip = "Detalhes"
        Me.prLista.BotaoDetalhesVisible = True
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = True
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = False
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = False
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoTituloBotao = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLista.CabecalhoColunasVisivel = True
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Me.prLista.CheckBoxes = False
        '
        'btnAssociarInfracao
        '
        btnAssociarInfracao.AlturaBotao = 36
        btnAssociarInfracao.BeginGroup = False
        btnAssociarInfracao.Checked = False
        btnAssociarInfracao.DefaultDblClick = False
        btnAssociarInfracao.Enabled = True
        btnAssociarInfracao.GerarBotao = True
        btnAssociarInfracao.Icone = Nothing
        btnAssociarInfracao.ItemMenuPai = ""
        btnAssociarInfracao.Name = "btnAssociarInfracao"
        btnAssociarInfracao.Nome = "btnAssociarInfracao"
        btnAssociarInfracao.TemPermissao = True
        btnAssociarInfracao.Titulo = "Associar Infração"
        btnAssociarInfracao.TituloBotao = "Associar Infração"
        btnAssociarInfracao.ToolTip = ""
        btnAssociarInfracao.TransacoesAssociadas = ""
        btnAssociarInfracao.Visible = True
        '
        'btnAssociarAlegacao
        '
        btnAssociarAlegacao.AlturaBotao = 36
        btnAssociarAlegacao.BeginGroup = False
        btnAssociarAlegacao.Checked = False
        btnAssociarAlegacao.DefaultDblClick = False
        btnAssociarAlegacao.Enabled = True
        btnAssociarAlegacao.GerarBotao = True
        btnAssociarAlegacao.Icone = Nothing
        btnAssociarAlegacao.ItemMenuPai = ""
        btnAssociarAlegacao.Name = "btnAssociarAlegacao"
        btnAssociarAlegacao.Nome = "btnAssociarAlegacao"
        btnAssociarAlegacao.TemPermissao = True
        btnAssociarAlegacao.Titulo = "Associar Alegação"
        btnAssociarAlegacao.TituloBotao = "Associar Alegação"
        btnAssociarAlegacao.ToolTip = ""
        btnAssociarAlegacao.TransacoesAssociadas = ""
        btnAssociarAlegacao.Visible = True
        '
        'ItemMenu4
        '
        ItemMenu4.AlturaBotao = 23
        ItemMenu4.BeginGroup = False
        ItemMenu4.Checked = False
        ItemMenu4.DefaultDblClick = False
        ItemMenu4.Enabled = True
        ItemMenu4.GerarBotao = True
        ItemMenu4.Icone = Nothing
        ItemMenu4.ItemMenuPai = ""
        ItemMenu4.Name = "btnConfigurar"
        ItemMenu4.Nome = "btnConfigurar"
        ItemMenu4.TemPermissao = True
        ItemMenu4.Titulo = "Configurar"
        ItemMenu4.TituloBotao = "Configurar"
        ItemMenu4.ToolTip = ""
        ItemMenu4.TransacoesAssociadas = ""
        ItemMenu4.Visible = True
        '
        'ItemMenu5
        '
        ItemMenu5.AlturaBotao = 23
        ItemMenu5.BeginGroup = False
        ItemMenu5.Checked = False
        ItemMenu5.DefaultDblClick = False
        ItemMenu5.Enabled = True
        ItemMenu5.GerarBotao = True
        ItemMenu5.Icone = Nothing
        ItemMenu5.ItemMenuPai = ""
        ItemMenu5.Name = "btnDesativar"
        ItemMenu5.Nome = "btnDesativar"
        ItemMenu5.TemPermissao = True
        ItemMenu5.Titulo = "Desativar"
        ItemMenu5.TituloBotao = "Desativar"
        ItemMenu5.ToolTip = ""
        ItemMenu5.TransacoesAssociadas = ""
        ItemMenu5.Visible = True
        Me.prLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {btnAssociarInfracao, btnAssociarAlegacao, ItemMenu4, ItemMenu5})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codTpProcPenl"
        ColunaED1.HeaderText = "Código"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Codigo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 50
        '
        'ColunaED2
        '
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "descricao"
        ColunaED2.HeaderText = "Tipo Processo Penalidade"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "TipoProcessoPenalidade"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 155
        '
        'ColunaED3
        '
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "abreviatura"
        ColunaED3.HeaderText = "Abreviatura"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Abreviatura"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 80
        '
        'ColunaED4
        '
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "tpinstauracao"
        ColunaED4.HeaderText = "Instauração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Instauração"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = "1=Automática|2=Manual"
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        '
        'ColunaED5
        '
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "sigla"
        ColunaED5.HeaderText = "Sigla"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Sigla"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 50
        '
        'ColunaED6
        '
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "indReterCnh"
        ColunaED6.HeaderText = "Retenção CNH"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "RetencaoCNH"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 105
        '
        'ColunaED7
        '
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "indAtivo"
        ColunaED7.HeaderText = "Situação"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Situacao"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = "S=Ativo|N=Inativo"
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 60
        '
        'ColunaED8
        '
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "clienteResp"
        ColunaED8.HeaderText = "Cliente Responsável"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "clienteResp"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        '
        'ColunaED9
        '
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "setorResp"
        ColunaED9.HeaderText = "Setor Responsável"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "setorResp"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.ReadOnly_ = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        '
        'ColunaED10
        '
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ColunaED10.HeaderText = "Última Alteração"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "UltimaAlteracao"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.ReadOnly_ = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 120
        '
        'ColunaED11
        '
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        ColunaED11.HeaderText = "Operador"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "Operador"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = False
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.SelecaoDesabilitada = False
        Me.prLista.Size = New System.Drawing.Size(688, 384)
        Me.prLista.TabIndex = 1
        Me.prLista.TemCriterios = False
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'frmListaTipoPenalidade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 384)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(704, 373)
        Me.Name = "frmListaTipoPenalidade"
        Me.Text = "Tipo Processo Penalidade"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista

End Class
