<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaProcessosArquivamento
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED9 As JalsaRia.ColunaED
        Dim ColunaED10 As JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED
        Dim ColunaED16 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        ColunaED9 = New JalsaRia.ColunaED
        ColunaED10 = New JalsaRia.ColunaED
        ColunaED11 = New JalsaRia.ColunaED
        ColunaED12 = New JalsaRia.ColunaED
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaProcessosArquivamento))
        Me.prListaArquivamento = New JalsaRia.prLista
        Me.lblTpProcPenl = New System.Windows.Forms.Label
        Me.cmbTipoInstauracao = New JalsaRia.prCombo
        Me.chkLBTiposProcesso = New System.Windows.Forms.CheckedListBox
        Me.prDthInicio = New JalsaRia.prDataHora
        Me.chkEvento799 = New System.Windows.Forms.CheckBox
        Me.chkEvento706 = New System.Windows.Forms.CheckBox
        Me.chkEvento705 = New System.Windows.Forms.CheckBox
        Me.prDthFim = New JalsaRia.prDataHora
        Me.lblSitacao = New System.Windows.Forms.Label
        Me.cboOrigem = New JalsaRia.prCombo
        Me.prCmbAgrupador = New JalsaRia.prCombo
        Me.prCmbLocal = New JalsaRia.prCombo
        Me.prListaArquivamento.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaArquivamento
        '
        Me.prListaArquivamento.AccessibleRole = Nothing
        Me.prListaArquivamento.AlturaCriterio = 220
        Me.prListaArquivamento.AutoScrollMargin = Nothing
        Me.prListaArquivamento.AutoScrollMinSize = Nothing
        Me.prListaArquivamento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaArquivamento.BackgroundImage = Nothing
        Me.prListaArquivamento.BackgroundImageLayout = Nothing
        Me.prListaArquivamento.BarraCriteriosInfoMsg = Nothing
        Me.prListaArquivamento.BarraCriteriosSSTab = Nothing
        Me.prListaArquivamento.BarraStatus = True
        Me.prListaArquivamento.BorderStyle = Nothing
        Me.prListaArquivamento.BotaoDetalhesAlturaBotao = 23
        Me.prListaArquivamento.BotaoDetalhesGerarBotao = True
        Me.prListaArquivamento.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaArquivamento.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaArquivamento.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaArquivamento.BotaoDetalhesVisible = False
        Me.prListaArquivamento.BotaoEditarAlturaBotao = 23
        Me.prListaArquivamento.BotaoEditarGerarBotao = True
        Me.prListaArquivamento.BotaoEditarTitulo = "Editar..."
        Me.prListaArquivamento.BotaoEditarTituloBotao = "Editar..."
        Me.prListaArquivamento.BotaoEditarToolTip = "Editar"
        Me.prListaArquivamento.BotaoEditarVisible = False
        Me.prListaArquivamento.BotaoExcluirAlturaBotao = 23
        Me.prListaArquivamento.BotaoExcluirGerarBotao = True
        Me.prListaArquivamento.BotaoExcluirTitulo = "Excluir"
        Me.prListaArquivamento.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaArquivamento.BotaoExcluirToolTip = "Excluir"
        Me.prListaArquivamento.BotaoExcluirVisible = False
        Me.prListaArquivamento.BotaoImprimirEnable = False
        Me.prListaArquivamento.BotaoImprimirText = "Imprimir"
        Me.prListaArquivamento.BotaoImprimirVisible = True
        Me.prListaArquivamento.BotaoLimparVisible = True
        Me.prListaArquivamento.BotaoLocalizarDefault = False
        Me.prListaArquivamento.BotaoLocalizarEnable = True
        Me.prListaArquivamento.BotaoLocalizarText = "Localizar"
        Me.prListaArquivamento.BotaoLocalizarVisible = True
        Me.prListaArquivamento.BotaoMovBaixo = True
        Me.prListaArquivamento.BotaoMovCima = True
        Me.prListaArquivamento.BotaoNovoAlturaBotao = 23
        Me.prListaArquivamento.BotaoNovoGerarBotao = True
        Me.prListaArquivamento.BotaoNovoTitulo = "Novo..."
        Me.prListaArquivamento.BotaoNovoTituloBotao = "Novo..."
        Me.prListaArquivamento.BotaoNovoToolTip = "Novo"
        Me.prListaArquivamento.BotaoNovoVisible = False
        Me.prListaArquivamento.BotaoOkEnabled = True
        Me.prListaArquivamento.BotaoOkTitulo = "OK"
        Me.prListaArquivamento.BotaoRodapeEnable = False
        Me.prListaArquivamento.BotaoRodapeText = "Mais"
        Me.prListaArquivamento.BotaoRodapeVisible = False
        Me.prListaArquivamento.BotoesAlinharAoTopoDoGrid = True
        Me.prListaArquivamento.BotoesFecharAjuda = True
        Me.prListaArquivamento.BotoesLaterais = True
        Me.prListaArquivamento.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.MostrarNaDireita
        Me.prListaArquivamento.CabecalhoColunasVisivel = True
        Me.prListaArquivamento.CabecalhoMultiLinha = False
        Me.prListaArquivamento.CabecalhoTituloImpressao = Nothing
        Me.prListaArquivamento.CausesValidation = Nothing
        Me.prListaArquivamento.CheckBoxes = False
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnArquivamento"
        CItemMenu1.Nome = "btnArquivamento"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Arquivamento"
        CItemMenu1.TituloBotao = "Arquivamento"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        CItemMenu2.AlturaBotao = 46
        CItemMenu2.BeginGroup = False
        CItemMenu2.Checked = False
        CItemMenu2.DefaultDblClick = False
        CItemMenu2.Enabled = True
        CItemMenu2.GerarBotao = True
        CItemMenu2.Icone = Nothing
        CItemMenu2.ItemMenuPai = ""
        CItemMenu2.Name = "mnuCopiarExcell"
        CItemMenu2.Nome = "mnuCopiarExcell"
        CItemMenu2.TemPermissao = True
        CItemMenu2.Titulo = "Gerar Excel"
        CItemMenu2.TituloBotao = "Gerar Excel"
        CItemMenu2.ToolTip = ""
        CItemMenu2.TransacoesAssociadas = ""
        CItemMenu2.Visible = True
        Me.prListaArquivamento.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1, CItemMenu2})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "tipoProcessoPenalidade"
        ColunaED1.HeaderText = "Tipo Processo Penalidade"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "clmTipoProcesso"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 142
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED16.ColunaFinal = -1
        ColunaED16.ColunaInicial = -1
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = "codigoProcessoFormatado"
        ColunaED16.HeaderText = "Processo Penalidade"
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "clmProcesso"
        ColunaED16.Nivel = 0
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.ReadOnly_ = True
        ColunaED16.Somatorio = False
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED16.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED16.Visible = True
        ColunaED16.Width = 121
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "status"
        ColunaED2.HeaderText = "Status"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "status"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 62
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "situacao"
        ColunaED3.HeaderText = "Situação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "clmSituacao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 74
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "requerimentoSDDFormatado"
        ColunaED4.HeaderText = "Requerimento "
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "clmReqSDD"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 101
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "requerimentoDefesaFormatado"
        ColunaED5.HeaderText = "Requerimento de Defesa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "clmReqDef"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 106
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "requerimentoJariFormatado"
        ColunaED6.HeaderText = "Requerimento JARI"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "clmReqJARI"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 114
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "requerimentoCetranFormatado"
        ColunaED7.HeaderText = "Requerimento CETRAN"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "clmReqCETRAN"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 133
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "dataSituacao"
        ColunaED8.HeaderText = "Data Situação"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "clmDthSituacao"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 92
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "nomeCondutor"
        ColunaED9.HeaderText = "Condutor"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "clmCondutor"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.ReadOnly_ = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 75
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "cnh"
        ColunaED10.HeaderText = "CNH"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "clmCNH"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.ReadOnly_ = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 55
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "posseUltimoRequerimento"
        ColunaED11.HeaderText = "Posse Último Requerimento"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "PosseUltimoRequerimento"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 148
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "origemMedAdm"
        ColunaED12.HeaderText = "Origem Med. Adm."
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "OrigemMedAdm"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.ReadOnly_ = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = False
        ColunaED12.Width = 88
        Me.prListaArquivamento.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED16, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12})
        Me.prListaArquivamento.ContadorPlural = "itens listados"
        Me.prListaArquivamento.ContadorSingular = "item listado"
        Me.prListaArquivamento.Controls.Add(Me.lblTpProcPenl)
        Me.prListaArquivamento.Controls.Add(Me.cmbTipoInstauracao)
        Me.prListaArquivamento.Controls.Add(Me.chkLBTiposProcesso)
        Me.prListaArquivamento.Controls.Add(Me.prDthInicio)
        Me.prListaArquivamento.Controls.Add(Me.chkEvento799)
        Me.prListaArquivamento.Controls.Add(Me.chkEvento706)
        Me.prListaArquivamento.Controls.Add(Me.chkEvento705)
        Me.prListaArquivamento.Controls.Add(Me.prDthFim)
        Me.prListaArquivamento.Controls.Add(Me.lblSitacao)
        Me.prListaArquivamento.Controls.Add(Me.cboOrigem)
        Me.prListaArquivamento.Controls.Add(Me.prCmbAgrupador)
        Me.prListaArquivamento.Controls.Add(Me.prCmbLocal)
        Me.prListaArquivamento.Dialogo = False
        Me.prListaArquivamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaArquivamento.ExecutaEventoMenuClick = True
        Me.prListaArquivamento.GridLines = True
        Me.prListaArquivamento.InfoStatus = ""
        Me.prListaArquivamento.ItemEDSelecionado = Nothing
        Me.prListaArquivamento.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaArquivamento.LinhaColunaBaseZERO = True
        Me.prListaArquivamento.ListaDragImage = Nothing
        Me.prListaArquivamento.Location = New System.Drawing.Point(0, 0)
        Me.prListaArquivamento.MultiSelect = True
        Me.prListaArquivamento.Name = "prListaArquivamento"
        Me.prListaArquivamento.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaArquivamento.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaArquivamento.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaArquivamento.SelecaoDesabilitada = False
        Me.prListaArquivamento.Size = New System.Drawing.Size(800, 566)
        Me.prListaArquivamento.TabIndex = 0
        Me.prListaArquivamento.TemCriterios = True
        Me.prListaArquivamento.TotalizacaoAtiva = False
        Me.prListaArquivamento.UseWaitCursor = Nothing
        '
        'lblTpProcPenl
        '
        Me.lblTpProcPenl.AutoSize = True
        Me.lblTpProcPenl.Location = New System.Drawing.Point(12, 41)
        Me.lblTpProcPenl.Name = "lblTpProcPenl"
        Me.lblTpProcPenl.Size = New System.Drawing.Size(93, 13)
        Me.lblTpProcPenl.TabIndex = 49
        Me.lblTpProcPenl.Text = "Tipo de Processo:"
        '
        'cmbTipoInstauracao
        '
        Me.cmbTipoInstauracao.AceitaAcentos = True
        Me.cmbTipoInstauracao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoInstauracao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoInstauracao.ChaveHistorico = ""
        Me.cmbTipoInstauracao.ColDelim = "|"
        Me.cmbTipoInstauracao.DisplayMember = ""
        Me.cmbTipoInstauracao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoInstauracao.Itens.Add("|0")
        Me.cmbTipoInstauracao.Itens.Add("Automático|1")
        Me.cmbTipoInstauracao.Itens.Add("Manual|2")
        Me.cmbTipoInstauracao.LabelText = "Tipo de Instauração:"
        Me.cmbTipoInstauracao.LeftControl = 140
        Me.cmbTipoInstauracao.ListIndex = -1
        Me.cmbTipoInstauracao.Location = New System.Drawing.Point(12, 14)
        Me.cmbTipoInstauracao.MaxLength = 0
        Me.cmbTipoInstauracao.Name = "cmbTipoInstauracao"
        Me.cmbTipoInstauracao.ReadOnly = False
        Me.cmbTipoInstauracao.ReadOnly_ = False
        Me.cmbTipoInstauracao.SelectedIndex = -1
        Me.cmbTipoInstauracao.SelectedItem = Nothing
        Me.cmbTipoInstauracao.SelectionLength = -1
        Me.cmbTipoInstauracao.SelectionStart = -1
        Me.cmbTipoInstauracao.Size = New System.Drawing.Size(336, 21)
        Me.cmbTipoInstauracao.SomenteMaiusculas = False
        Me.cmbTipoInstauracao.Sorted = False
        Me.cmbTipoInstauracao.TabIndex = 46
        Me.cmbTipoInstauracao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbTipoInstauracao.UsarHistorico = False
        Me.cmbTipoInstauracao.Value = Nothing
        Me.cmbTipoInstauracao.ValueCol = 1
        Me.cmbTipoInstauracao.ValueMember = ""
        '
        'chkLBTiposProcesso
        '
        Me.chkLBTiposProcesso.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkLBTiposProcesso.CheckOnClick = True
        Me.chkLBTiposProcesso.FormattingEnabled = True
        Me.chkLBTiposProcesso.Location = New System.Drawing.Point(152, 41)
        Me.chkLBTiposProcesso.Name = "chkLBTiposProcesso"
        Me.chkLBTiposProcesso.Size = New System.Drawing.Size(378, 79)
        Me.chkLBTiposProcesso.TabIndex = 48
        '
        'prDthInicio
        '
        Me.prDthInicio.AccessibleRole = Nothing
        Me.prDthInicio.AceitaAcentos = False
        Me.prDthInicio.AutoCompleteMask = False
        Me.prDthInicio.AutoScrollMargin = Nothing
        Me.prDthInicio.AutoScrollMinSize = Nothing
        Me.prDthInicio.BackgroundImage = Nothing
        Me.prDthInicio.BackgroundImageLayout = Nothing
        Me.prDthInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.BorderStyle = Nothing
        Me.prDthInicio.CausesValidation = Nothing
        Me.prDthInicio.ComMascara = True
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.HM = "0000"
        Me.prDthInicio.HMS = "000000"
        Me.prDthInicio.LabelText = "Período:"
        Me.prDthInicio.LeftControl = 75
        Me.prDthInicio.Location = New System.Drawing.Point(12, 193)
        Me.prDthInicio.Mask = "00/00/0000"
        Me.prDthInicio.MaxLenght = 0
        Me.prDthInicio.MaxLength = 0
        Me.prDthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicio.Multiline = False
        Me.prDthInicio.Name = "prDthInicio"
        Me.prDthInicio.NoBorderReadOnly = False
        Me.prDthInicio.ReadOnly = False
        Me.prDthInicio.ReadOnly_ = False
        Me.prDthInicio.SAMD = "00000000"
        Me.prDthInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthInicio.SelectedText = ""
        Me.prDthInicio.SelectionLength = 0
        Me.prDthInicio.SelectionStart = 0
        Me.prDthInicio.Size = New System.Drawing.Size(150, 20)
        Me.prDthInicio.SomenteMaiusculas = False
        Me.prDthInicio.TabelaAceitos = ""
        Me.prDthInicio.TabelaNaoAceitos = ""
        Me.prDthInicio.TabIndex = 42
        Me.prDthInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthInicio.UsarAceitosNaoAceitos = False
        Me.prDthInicio.UseWaitCursor = Nothing
        Me.prDthInicio.ValorObrigatorio = False
        '
        'chkEvento799
        '
        Me.chkEvento799.AutoSize = True
        Me.chkEvento799.Location = New System.Drawing.Point(87, 173)
        Me.chkEvento799.Name = "chkEvento799"
        Me.chkEvento799.Size = New System.Drawing.Size(223, 17)
        Me.chkEvento799.TabIndex = 44
        Me.chkEvento799.Text = "Fluxo Finalizado (sem Impressão de Capa)"
        Me.chkEvento799.UseVisualStyleBackColor = True
        '
        'chkEvento706
        '
        Me.chkEvento706.AutoSize = True
        Me.chkEvento706.Location = New System.Drawing.Point(87, 150)
        Me.chkEvento706.Name = "chkEvento706"
        Me.chkEvento706.Size = New System.Drawing.Size(162, 17)
        Me.chkEvento706.TabIndex = 40
        Me.chkEvento706.Text = "Aguarda Devolução de CNH"
        Me.chkEvento706.UseVisualStyleBackColor = True
        '
        'chkEvento705
        '
        Me.chkEvento705.AutoSize = True
        Me.chkEvento705.Location = New System.Drawing.Point(87, 130)
        Me.chkEvento705.Name = "chkEvento705"
        Me.chkEvento705.Size = New System.Drawing.Size(134, 17)
        Me.chkEvento705.TabIndex = 39
        Me.chkEvento705.Text = "Aguarda Arquivamento"
        Me.chkEvento705.UseVisualStyleBackColor = True
        '
        'prDthFim
        '
        Me.prDthFim.AccessibleRole = Nothing
        Me.prDthFim.AceitaAcentos = False
        Me.prDthFim.AutoCompleteMask = False
        Me.prDthFim.AutoScrollMargin = Nothing
        Me.prDthFim.AutoScrollMinSize = Nothing
        Me.prDthFim.BackgroundImage = Nothing
        Me.prDthFim.BackgroundImageLayout = Nothing
        Me.prDthFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.BorderStyle = Nothing
        Me.prDthFim.CausesValidation = Nothing
        Me.prDthFim.ComMascara = True
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.HM = "0000"
        Me.prDthFim.HMS = "000000"
        Me.prDthFim.LabelText = "a"
        Me.prDthFim.LeftControl = 20
        Me.prDthFim.Location = New System.Drawing.Point(168, 193)
        Me.prDthFim.Mask = "00/00/0000"
        Me.prDthFim.MaxLenght = 0
        Me.prDthFim.MaxLength = 0
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Multiline = False
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = False
        Me.prDthFim.ReadOnly = False
        Me.prDthFim.ReadOnly_ = False
        Me.prDthFim.SAMD = "00000000"
        Me.prDthFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthFim.SelectedText = ""
        Me.prDthFim.SelectionLength = 0
        Me.prDthFim.SelectionStart = 0
        Me.prDthFim.Size = New System.Drawing.Size(90, 20)
        Me.prDthFim.SomenteMaiusculas = False
        Me.prDthFim.TabelaAceitos = ""
        Me.prDthFim.TabelaNaoAceitos = ""
        Me.prDthFim.TabIndex = 43
        Me.prDthFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthFim.UsarAceitosNaoAceitos = False
        Me.prDthFim.UseWaitCursor = Nothing
        Me.prDthFim.ValorObrigatorio = False
        '
        'lblSitacao
        '
        Me.lblSitacao.AutoSize = True
        Me.lblSitacao.Location = New System.Drawing.Point(12, 130)
        Me.lblSitacao.Name = "lblSitacao"
        Me.lblSitacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSitacao.TabIndex = 41
        Me.lblSitacao.Text = "Situação:"
        '
        'cboOrigem
        '
        Me.cboOrigem.AceitaAcentos = True
        Me.cboOrigem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboOrigem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboOrigem.ChaveHistorico = ""
        Me.cboOrigem.ColDelim = "|"
        Me.cboOrigem.DisplayMember = ""
        Me.cboOrigem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrigem.LabelText = "Origem:"
        Me.cboOrigem.LeftControl = 50
        Me.cboOrigem.ListIndex = -1
        Me.cboOrigem.Location = New System.Drawing.Point(325, 193)
        Me.cboOrigem.MaxLength = 0
        Me.cboOrigem.Name = "cboOrigem"
        Me.cboOrigem.ReadOnly = False
        Me.cboOrigem.ReadOnly_ = False
        Me.cboOrigem.SelectedIndex = -1
        Me.cboOrigem.SelectedItem = Nothing
        Me.cboOrigem.SelectionLength = -1
        Me.cboOrigem.SelectionStart = -1
        Me.cboOrigem.Size = New System.Drawing.Size(297, 21)
        Me.cboOrigem.SomenteMaiusculas = False
        Me.cboOrigem.Sorted = False
        Me.cboOrigem.TabIndex = 47
        Me.cboOrigem.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboOrigem.UsarHistorico = False
        Me.cboOrigem.Value = Nothing
        Me.cboOrigem.ValueCol = 0
        Me.cboOrigem.ValueMember = ""
        '
        'prCmbAgrupador
        '
        Me.prCmbAgrupador.AceitaAcentos = True
        Me.prCmbAgrupador.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCmbAgrupador.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCmbAgrupador.ChaveHistorico = ""
        Me.prCmbAgrupador.ColDelim = "|"
        Me.prCmbAgrupador.DisplayMember = ""
        Me.prCmbAgrupador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCmbAgrupador.LabelText = "Agrupador:"
        Me.prCmbAgrupador.LeftControl = 75
        Me.prCmbAgrupador.ListIndex = -1
        Me.prCmbAgrupador.Location = New System.Drawing.Point(325, 130)
        Me.prCmbAgrupador.MaxLength = 0
        Me.prCmbAgrupador.Name = "prCmbAgrupador"
        Me.prCmbAgrupador.ReadOnly = False
        Me.prCmbAgrupador.ReadOnly_ = False
        Me.prCmbAgrupador.SelectedIndex = -1
        Me.prCmbAgrupador.SelectedItem = Nothing
        Me.prCmbAgrupador.SelectionLength = -1
        Me.prCmbAgrupador.SelectionStart = -1
        Me.prCmbAgrupador.Size = New System.Drawing.Size(322, 21)
        Me.prCmbAgrupador.SomenteMaiusculas = False
        Me.prCmbAgrupador.Sorted = False
        Me.prCmbAgrupador.TabIndex = 50
        Me.prCmbAgrupador.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCmbAgrupador.UsarHistorico = False
        Me.prCmbAgrupador.Value = Nothing
        Me.prCmbAgrupador.ValueCol = 0
        Me.prCmbAgrupador.ValueMember = ""
        '
        'prCmbLocal
        '
        Me.prCmbLocal.AceitaAcentos = True
        Me.prCmbLocal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCmbLocal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCmbLocal.ChaveHistorico = ""
        Me.prCmbLocal.ColDelim = "|"
        Me.prCmbLocal.DisplayMember = ""
        Me.prCmbLocal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCmbLocal.Enabled = False
        Me.prCmbLocal.LabelText = "Local:"
        Me.prCmbLocal.LeftControl = 75
        Me.prCmbLocal.ListIndex = -1
        Me.prCmbLocal.Location = New System.Drawing.Point(325, 157)
        Me.prCmbLocal.MaxLength = 0
        Me.prCmbLocal.Name = "prCmbLocal"
        Me.prCmbLocal.ReadOnly = False
        Me.prCmbLocal.ReadOnly_ = False
        Me.prCmbLocal.SelectedIndex = -1
        Me.prCmbLocal.SelectedItem = Nothing
        Me.prCmbLocal.SelectionLength = -1
        Me.prCmbLocal.SelectionStart = -1
        Me.prCmbLocal.Size = New System.Drawing.Size(322, 21)
        Me.prCmbLocal.SomenteMaiusculas = False
        Me.prCmbLocal.Sorted = False
        Me.prCmbLocal.TabIndex = 51
        Me.prCmbLocal.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCmbLocal.UsarHistorico = False
        Me.prCmbLocal.Value = Nothing
        Me.prCmbLocal.ValueCol = 0
        Me.prCmbLocal.ValueMember = ""
        '
        'frmConsultaProcessosArquivamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 566)
        Me.Controls.Add(Me.prListaArquivamento)
        Me.Icon = CType(ComponentResourceManager1.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(651, 408)
        Me.Name = "frmConsultaProcessosArquivamento"
        Me.Text = "Consulta de Processos para Arquivamento"
        Me.prListaArquivamento.ResumeLayout(False)
        Me.prListaArquivamento.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaArquivamento As JalsaRia.prLista
    Friend WithEvents lblSitacao As System.Windows.Forms.Label
    Friend WithEvents chkEvento706 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEvento705 As System.Windows.Forms.CheckBox
    Friend WithEvents prDthFim As JalsaRia.prDataHora
    Friend WithEvents prDthInicio As JalsaRia.prDataHora
    Friend WithEvents chkEvento799 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTipoInstauracao As JalsaRia.prCombo
    Friend WithEvents cboOrigem As JalsaRia.prCombo
    Friend WithEvents chkLBTiposProcesso As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblTpProcPenl As System.Windows.Forms.Label
    Friend WithEvents prCmbLocal As JalsaRia.prCombo
    Friend WithEvents prCmbAgrupador As JalsaRia.prCombo
End Class
