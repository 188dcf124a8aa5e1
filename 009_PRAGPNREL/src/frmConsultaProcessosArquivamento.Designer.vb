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
        Me.components = New System.ComponentModel.Container
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED13 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Me.dgProcessosArquivamento = New JalsaRia.prLista
        Me.prOrigem = New JalsaRia.prCombo
        Me.prLocal = New JalsaRia.prCombo
        Me.prAgrupador = New JalsaRia.prCombo
        Me.prDtFinal = New JalsaRia.prDataHora
        Me.prDtInicial = New JalsaRia.prDataHora
        Me.chkEvento799 = New System.Windows.Forms.CheckBox
        Me.chkEvento706 = New System.Windows.Forms.CheckBox
        Me.chkEvento705 = New System.Windows.Forms.CheckBox
        Me.lblSituacao = New System.Windows.Forms.Label
        Me.lblTpProcPenl = New System.Windows.Forms.Label
        Me.chkLBTiposProcesso = New System.Windows.Forms.CheckedListBox
        Me.prTpInstauracao = New JalsaRia.prCombo
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dgProcessosArquivamento.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgProcessosArquivamento
        '
        Me.dgProcessosArquivamento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgProcessosArquivamento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgProcessosArquivamento.AlturaCriterio = 220
        Me.dgProcessosArquivamento.TemCriterios = True
        Me.dgProcessosArquivamento.BarraCriteriosInfoMsg = ""
        Me.dgProcessosArquivamento.BarraCriteriosSSTab = Nothing
        Me.dgProcessosArquivamento.BotaoDetalhesAlturaBotao = 23
        Me.dgProcessosArquivamento.BotaoDetalhesGerarBotao = True
        Me.dgProcessosArquivamento.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgProcessosArquivamento.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgProcessosArquivamento.BotaoDetalhesToolTip = "Detalhes"
        Me.dgProcessosArquivamento.BotaoDetalhesVisible = False
        Me.dgProcessosArquivamento.BotaoEditarAlturaBotao = 23
        Me.dgProcessosArquivamento.BotaoEditarGerarBotao = True
        Me.dgProcessosArquivamento.BotaoEditarTitulo = "Editar..."
        Me.dgProcessosArquivamento.BotaoEditarTituloBotao = "Editar..."
        Me.dgProcessosArquivamento.BotaoEditarToolTip = "Editar"
        Me.dgProcessosArquivamento.BotaoEditarVisible = False
        Me.dgProcessosArquivamento.BotaoExcluirAlturaBotao = 23
        Me.dgProcessosArquivamento.BotaoExcluirGerarBotao = True
        Me.dgProcessosArquivamento.BotaoExcluirTitulo = "Excluir"
        Me.dgProcessosArquivamento.BotaoExcluirTituloBotao = "Excluir"
        Me.dgProcessosArquivamento.BotaoExcluirToolTip = "Excluir"
        Me.dgProcessosArquivamento.BotaoExcluirVisible = False
        Me.dgProcessosArquivamento.BotaoImprimirEnable = False
        Me.dgProcessosArquivamento.BotaoImprimirText = "Imprimir"
        Me.dgProcessosArquivamento.BotaoImprimirVisible = True
        Me.dgProcessosArquivamento.BotaoLimparVisible = True
        Me.dgProcessosArquivamento.BotaoLocalizarDefault = True
        Me.dgProcessosArquivamento.BotaoLocalizarEnable = True
        Me.dgProcessosArquivamento.BotaoLocalizarText = "Localizar"
        Me.dgProcessosArquivamento.BotaoLocalizarVisible = True
        Me.dgProcessosArquivamento.BotaoMovBaixo = True
        Me.dgProcessosArquivamento.BotaoMovCima = True
        Me.dgProcessosArquivamento.BotaoNovoAlturaBotao = 23
        Me.dgProcessosArquivamento.BotaoNovoGerarBotao = True
        Me.dgProcessosArquivamento.BotaoNovoTitulo = "Novo..."
        Me.dgProcessosArquivamento.BotaoNovoTituloBotao = "Novo..."
        Me.dgProcessosArquivamento.BotaoNovoToolTip = "Novo"
        Me.dgProcessosArquivamento.BotaoNovoVisible = False
        Me.dgProcessosArquivamento.BotaoOkEnabled = True
        Me.dgProcessosArquivamento.BotaoOkTitulo = "OK"
        Me.dgProcessosArquivamento.BotaoRodapeEnable = True
        Me.dgProcessosArquivamento.BotaoRodapeText = "Mais"
        Me.dgProcessosArquivamento.BotaoRodapeVisible = False
        Me.dgProcessosArquivamento.BotoesAlinharAoTopoDoGrid = True
        Me.dgProcessosArquivamento.BotoesFecharAjuda = True
        Me.dgProcessosArquivamento.BotoesLaterais = True
        Me.dgProcessosArquivamento.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgProcessosArquivamento.CabecalhoMultiLinha = False
        Me.dgProcessosArquivamento.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuArquivamento"
        ItemMenu1.Nome = "mnuArquivamento"
        ItemMenu1.TemPermissao = True
        ItemMenu1.Titulo = "Arquivamento"
        ItemMenu1.TituloBotao = "Arquivamento"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 46
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "mnuExcell"
        ItemMenu2.Nome = "mnuExcell"
        ItemMenu2.TemPermissao = True
        ItemMenu2.Titulo = "Gerar Excell"
        ItemMenu2.TituloBotao = "Gerar Excell"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dgProcessosArquivamento.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {ItemMenu1, ItemMenu2})
        Me.dgProcessosArquivamento.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "tipoProcessoPenalidade"
        ColunaED1.HeaderText = "Tipo Processo Penalidade"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "tipoProcessoPenalidade"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "codigoProcessoFormatado"
        ColunaED2.HeaderText = "Processo Penalidade"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "codigoProcessoFormatado"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "status"
        ColunaED3.HeaderText = "Status"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "status"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "situacao"
        ColunaED4.HeaderText = "Situação"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "situacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "requerimentoSDDFormatado"
        ColunaED5.HeaderText = "Requerimento"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "requerimentoSDDFormatado"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "requerimentoDefesaFormatado"
        ColunaED6.HeaderText = "Requerimento de Defesa"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "requerimentoDefesaFormatado"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "requerimentoJariFormatado"
        ColunaED7.HeaderText = "Requerimento JARI"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "requerimentoJariFormatado"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "requerimentoCetranFormatado"
        ColunaED8.HeaderText = "Requerimento CETRAN"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "requerimentoCetranFormatado"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "dataSituacao"
        ColunaED9.HeaderText = "Data Situação"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "dataSituacao"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "nomeCondutor"
        ColunaED10.HeaderText = "Condutor"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "nomeCondutor"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "cnh"
        ColunaED11.HeaderText = "CNH"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "cnh"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "posseUltimoRequerimento"
        ColunaED12.HeaderText = "Posse Último Requerimento"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "posseUltimoRequerimento"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "origemMedAdm"
        ColunaED13.HeaderText = "Origem Med. Adm."
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "origemMedAdm"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED13.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED13.Visible = False
        ColunaED13.Width = 100
        Me.dgProcessosArquivamento.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13})
        Me.dgProcessosArquivamento.ContadorPlural = "itens listados"
        Me.dgProcessosArquivamento.ContadorSingular = "item listado"
        Me.dgProcessosArquivamento.Controls.Add(Me.prOrigem)
        Me.dgProcessosArquivamento.Controls.Add(Me.prLocal)
        Me.dgProcessosArquivamento.Controls.Add(Me.prAgrupador)
        Me.dgProcessosArquivamento.Controls.Add(Me.prDtFinal)
        Me.dgProcessosArquivamento.Controls.Add(Me.prDtInicial)
        Me.dgProcessosArquivamento.Controls.Add(Me.chkEvento799)
        Me.dgProcessosArquivamento.Controls.Add(Me.chkEvento706)
        Me.dgProcessosArquivamento.Controls.Add(Me.chkEvento705)
        Me.dgProcessosArquivamento.Controls.Add(Me.lblSituacao)
        Me.dgProcessosArquivamento.Controls.Add(Me.lblTpProcPenl)
        Me.dgProcessosArquivamento.Controls.Add(Me.chkLBTiposProcesso)
        Me.dgProcessosArquivamento.Controls.Add(Me.prTpInstauracao)
        Me.dgProcessosArquivamento.Dialogo = False
        Me.dgProcessosArquivamento.GridLines = False
        Me.dgProcessosArquivamento.InfoStatus = ""
        Me.dgProcessosArquivamento.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.dgProcessosArquivamento.LinhaColunaBaseZERO = True
        Me.dgProcessosArquivamento.ListaDragImage = Nothing
        Me.dgProcessosArquivamento.Location = New System.Drawing.Point(0, 0)
        Me.dgProcessosArquivamento.MultiSelect = True
        Me.dgProcessosArquivamento.Name = "dgProcessosArquivamento"
        Me.dgProcessosArquivamento.SelecaoDesabilitada = False
        Me.dgProcessosArquivamento.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgProcessosArquivamento.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgProcessosArquivamento.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgProcessosArquivamento.Size = New System.Drawing.Size(802, 568)
        Me.dgProcessosArquivamento.BarraStatus = True
        Me.dgProcessosArquivamento.TabIndex = 0
        Me.dgProcessosArquivamento.TotalizacaoAtiva = False
        '
        'prOrigem
        '
        Me.prOrigem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prOrigem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prOrigem.ColDelim = ";"
        Me.prOrigem.DisplayMember = ""
        Me.prOrigem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prOrigem.LabelText = "Origem:"
        Me.prOrigem.LeftControl = 50
        Me.prOrigem.Location = New System.Drawing.Point(325, 193)
        Me.prOrigem.MaxLength = 0
        Me.prOrigem.Name = "prOrigem"
        Me.prOrigem.ChaveHistorico = ""
        Me.prOrigem.ReadOnly = False
        Me.prOrigem.Size = New System.Drawing.Size(322, 21)
        Me.prOrigem.SomenteMaiusculas = False
        Me.prOrigem.Sorted = False
        Me.prOrigem.TabIndex = 1135
        Me.prOrigem.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prOrigem.UsarHistorico = False
        Me.prOrigem.ValueCol = 0
        Me.prOrigem.ValueMember = ""
        '
        'prLocal
        '
        Me.prLocal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prLocal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prLocal.ColDelim = ";"
        Me.prLocal.DisplayMember = ""
        Me.prLocal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prLocal.LabelText = "Local:"
        Me.prLocal.LeftControl = 75
        Me.prLocal.Location = New System.Drawing.Point(325, 157)
        Me.prLocal.MaxLength = 0
        Me.prLocal.Name = "prLocal"
        Me.prLocal.ChaveHistorico = ""
        Me.prLocal.ReadOnly = False
        Me.prLocal.Size = New System.Drawing.Size(322, 21)
        Me.prLocal.SomenteMaiusculas = False
        Me.prLocal.Sorted = False
        Me.prLocal.TabIndex = 1134
        Me.prLocal.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prLocal.UsarHistorico = False
        Me.prLocal.ValueCol = 0
        Me.prLocal.ValueMember = ""
        '
        'prAgrupador
        '
        Me.prAgrupador.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prAgrupador.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prAgrupador.ColDelim = ";"
        Me.prAgrupador.DisplayMember = ""
        Me.prAgrupador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prAgrupador.LabelText = "Agrupador:"
        Me.prAgrupador.LeftControl = 75
        Me.prAgrupador.Location = New System.Drawing.Point(325, 130)
        Me.prAgrupador.MaxLength = 0
        Me.prAgrupador.Name = "prAgrupador"
        Me.prAgrupador.ChaveHistorico = ""
        Me.prAgrupador.ReadOnly = False
        Me.prAgrupador.Size = New System.Drawing.Size(322, 21)
        Me.prAgrupador.SomenteMaiusculas = False
        Me.prAgrupador.Sorted = False
        Me.prAgrupador.TabIndex = 1133
        Me.prAgrupador.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prAgrupador.UsarHistorico = False
        Me.prAgrupador.ValueCol = 0
        Me.prAgrupador.ValueMember = ""
        '
        'prDtFinal
        '
        Me.prDtFinal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtFinal.DataMaxima = ""
        Me.prDtFinal.DataMinima = ""
        Me.prDtFinal.ExibeCalendario = False
        Me.prDtFinal.LabelText = "a"
        Me.prDtFinal.LeftControl = 20
        Me.prDtFinal.Location = New System.Drawing.Point(168, 193)
        Me.prDtFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtFinal.Name = "prDtFinal"
        Me.prDtFinal.NoBorderReadOnly = False
        Me.prDtFinal.ValorObrigatorio = False
        Me.prDtFinal.ReadOnly = False
        Me.prDtFinal.Size = New System.Drawing.Size(90, 20)
        Me.prDtFinal.TabIndex = 1132
        Me.prDtFinal.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDtInicial
        '
        Me.prDtInicial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtInicial.DataMaxima = ""
        Me.prDtInicial.DataMinima = ""
        Me.prDtInicial.ExibeCalendario = False
        Me.prDtInicial.LabelText = "Período:"
        Me.prDtInicial.LeftControl = 75
        Me.prDtInicial.Location = New System.Drawing.Point(12, 193)
        Me.prDtInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtInicial.Name = "prDtInicial"
        Me.prDtInicial.NoBorderReadOnly = False
        Me.prDtInicial.ValorObrigatorio = False
        Me.prDtInicial.ReadOnly = False
        Me.prDtInicial.Size = New System.Drawing.Size(150, 20)
        Me.prDtInicial.TabIndex = 1131
        Me.prDtInicial.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'chkEvento799
        '
        Me.chkEvento799.AutoSize = True
        Me.chkEvento799.Location = New System.Drawing.Point(87, 173)
        Me.chkEvento799.Name = "chkEvento799"
        Me.chkEvento799.Size = New System.Drawing.Size(223, 17)
        Me.chkEvento799.TabIndex = 1130
        Me.chkEvento799.Text = "Fluxo Finalizado (sem Impressão de Capa)"
        Me.chkEvento799.UseVisualStyleBackColor = True
        '
        'chkEvento706
        '
        Me.chkEvento706.AutoSize = True
        Me.chkEvento706.Location = New System.Drawing.Point(87, 150)
        Me.chkEvento706.Name = "chkEvento706"
        Me.chkEvento706.Size = New System.Drawing.Size(162, 17)
        Me.chkEvento706.TabIndex = 1128
        Me.chkEvento706.Text = "Aguarda Devolução de CNH"
        Me.chkEvento706.UseVisualStyleBackColor = True
        '
        'chkEvento705
        '
        Me.chkEvento705.AutoSize = True
        Me.chkEvento705.Location = New System.Drawing.Point(87, 130)
        Me.chkEvento705.Name = "chkEvento705"
        Me.chkEvento705.Size = New System.Drawing.Size(134, 17)
        Me.chkEvento705.TabIndex = 1127
        Me.chkEvento705.Text = "Aguarda Arquivamento"
        Me.chkEvento705.UseVisualStyleBackColor = True
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(12, 130)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(52, 13)
        Me.lblSituacao.TabIndex = 1129
        Me.lblSituacao.Text = "Situação:"
        '
        'lblTpProcPenl
        '
        Me.lblTpProcPenl.AutoSize = True
        Me.lblTpProcPenl.Location = New System.Drawing.Point(12, 41)
        Me.lblTpProcPenl.Name = "lblTpProcPenl"
        Me.lblTpProcPenl.Size = New System.Drawing.Size(93, 13)
        Me.lblTpProcPenl.TabIndex = 1126
        Me.lblTpProcPenl.Text = "Tipo de Processo:"
        '
        'chkLBTiposProcesso
        '
        Me.chkLBTiposProcesso.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkLBTiposProcesso.CheckOnClick = True
        Me.chkLBTiposProcesso.FormattingEnabled = True
        Me.chkLBTiposProcesso.Location = New System.Drawing.Point(152, 41)
        Me.chkLBTiposProcesso.Name = "chkLBTiposProcesso"
        Me.chkLBTiposProcesso.Size = New System.Drawing.Size(378, 79)
        Me.chkLBTiposProcesso.TabIndex = 1125
        '
        'prTpInstauracao
        '
        Me.prTpInstauracao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTpInstauracao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTpInstauracao.ColDelim = ";"
        Me.prTpInstauracao.DisplayMember = ""
        Me.prTpInstauracao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTpInstauracao.LabelText = "Tipo de Instauração:"
        Me.prTpInstauracao.LeftControl = 140
        Me.prTpInstauracao.Location = New System.Drawing.Point(12, 14)
        Me.prTpInstauracao.MaxLength = 0
        Me.prTpInstauracao.Name = "prTpInstauracao"
        Me.prTpInstauracao.ChaveHistorico = ""
        Me.prTpInstauracao.ReadOnly = False
        Me.prTpInstauracao.Size = New System.Drawing.Size(291, 21)
        Me.prTpInstauracao.SomenteMaiusculas = False
        Me.prTpInstauracao.Sorted = False
        Me.prTpInstauracao.TabIndex = 1124
        Me.prTpInstauracao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTpInstauracao.UsarHistorico = False
        Me.prTpInstauracao.ValueCol = 1
        Me.prTpInstauracao.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmConsultaProcessosArquivamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 568)
        Me.Controls.Add(Me.dgProcessosArquivamento)
        Me.MinimumSize = New System.Drawing.Size(634, 336)
        Me.Name = "frmConsultaProcessosArquivamento"
        Me.Text = "Consulta de Processos para Arquivamento"
        Me.dgProcessosArquivamento.ResumeLayout(False)
        Me.dgProcessosArquivamento.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgProcessosArquivamento As JalsaRia.prLista
    Friend WithEvents prTpInstauracao As JalsaRia.prCombo
    Friend WithEvents lblTpProcPenl As System.Windows.Forms.Label
    Friend WithEvents chkLBTiposProcesso As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkEvento799 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEvento706 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEvento705 As System.Windows.Forms.CheckBox
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents prDtFinal As JalsaRia.prDataHora
    Friend WithEvents prDtInicial As JalsaRia.prDataHora
    Friend WithEvents prLocal As JalsaRia.prCombo
    Friend WithEvents prAgrupador As JalsaRia.prCombo
    Friend WithEvents prOrigem As JalsaRia.prCombo
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
End Class
