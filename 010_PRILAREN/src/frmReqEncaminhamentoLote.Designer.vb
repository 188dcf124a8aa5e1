<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReqEncaminhamentoLote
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim CItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReqEncaminhamentoLote))
        Me.prLista = New JalsaRia.prLista()
        Me.tabCriterios = New System.Windows.Forms.TabControl()
        Me.tabGeral = New System.Windows.Forms.TabPage()
        Me.prDthFinal = New JalsaRia.prDataHora()
        Me.prDthInicial = New JalsaRia.prDataHora()
        Me.prServico = New JalsaRia.prCombo()
        Me.prSetorPosse = New JalsaRia.prTextBox()
        Me.prClientePosse = New JalsaRia.prTextBox()
        Me.tabTipoProcesso = New System.Windows.Forms.TabPage()
        Me.btnDelArtigo = New JalsaRia.prButton()
        Me.btnDelAll = New JalsaRia.prButton()
        Me.btnAddAll = New JalsaRia.prButton()
        Me.btnAddArtigo = New JalsaRia.prButton()
        Me.lstSelecionados = New System.Windows.Forms.ListView()
        Me.lblArtigosSelecionados = New System.Windows.Forms.Label()
        Me.lstDisponiveis = New System.Windows.Forms.ListView()
        Me.lblArtigosDisponiveis = New System.Windows.Forms.Label()
        Me.tabOutros = New System.Windows.Forms.TabPage()
        Me.gbBoxTipo = New System.Windows.Forms.GroupBox()
        Me.rbTipoIntempestivos = New System.Windows.Forms.RadioButton()
        Me.rbTipoTempestivo = New System.Windows.Forms.RadioButton()
        Me.rbTipoTodos = New System.Windows.Forms.RadioButton()
        Me.gbLetraInicial = New System.Windows.Forms.GroupBox()
        Me.chkZ = New System.Windows.Forms.CheckBox()
        Me.chkY = New System.Windows.Forms.CheckBox()
        Me.chkX = New System.Windows.Forms.CheckBox()
        Me.chkW = New System.Windows.Forms.CheckBox()
        Me.chkV = New System.Windows.Forms.CheckBox()
        Me.chkU = New System.Windows.Forms.CheckBox()
        Me.chkT = New System.Windows.Forms.CheckBox()
        Me.chkS = New System.Windows.Forms.CheckBox()
        Me.chkR = New System.Windows.Forms.CheckBox()
        Me.chkL = New System.Windows.Forms.CheckBox()
        Me.chkQ = New System.Windows.Forms.CheckBox()
        Me.chkK = New System.Windows.Forms.CheckBox()
        Me.chkP = New System.Windows.Forms.CheckBox()
        Me.chkJ = New System.Windows.Forms.CheckBox()
        Me.chkO = New System.Windows.Forms.CheckBox()
        Me.chkI = New System.Windows.Forms.CheckBox()
        Me.chkN = New System.Windows.Forms.CheckBox()
        Me.chkH = New System.Windows.Forms.CheckBox()
        Me.chkM = New System.Windows.Forms.CheckBox()
        Me.chkG = New System.Windows.Forms.CheckBox()
        Me.chkF = New System.Windows.Forms.CheckBox()
        Me.chkE = New System.Windows.Forms.CheckBox()
        Me.chkD = New System.Windows.Forms.CheckBox()
        Me.chkC = New System.Windows.Forms.CheckBox()
        Me.chkB = New System.Windows.Forms.CheckBox()
        Me.chkA = New System.Windows.Forms.CheckBox()
        Me.prCmbAgrupadores = New JalsaRia.prCombo()
        Me.prLista.SuspendLayout()
        Me.tabCriterios.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.tabTipoProcesso.SuspendLayout()
        Me.tabOutros.SuspendLayout()
        Me.gbBoxTipo.SuspendLayout()
        Me.gbLetraInicial.SuspendLayout()
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 200
        Me.prLista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.prLista.BotaoDetalhesVisible = False
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoTituloBotao = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = False
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = False
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = False
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLista.CabecalhoColunasVisivel = True
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Me.prLista.CheckBoxes = False
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = False
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "mnuEncaminhar"
        CItemMenu1.Nome = "mnuEncaminhar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "&Encaminhar"
        CItemMenu1.TituloBotao = "&Encaminhar"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        CItemMenu2.AlturaBotao = 46
        CItemMenu2.BeginGroup = False
        CItemMenu2.Checked = False
        CItemMenu2.DefaultDblClick = False
        CItemMenu2.Enabled = False
        CItemMenu2.GerarBotao = True
        CItemMenu2.Icone = Nothing
        CItemMenu2.ItemMenuPai = ""
        CItemMenu2.Name = "mnuCopiarExcell"
        CItemMenu2.Nome = "mnuCopiarExcell"
        CItemMenu2.TemPermissao = True
        CItemMenu2.Titulo = "&Copiar para Excell"
        CItemMenu2.TituloBotao = "&Copiar para Excell"
        CItemMenu2.ToolTip = ""
        CItemMenu2.TransacoesAssociadas = ""
        CItemMenu2.Visible = True
        Me.prLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1, CItemMenu2})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroRequerimento"
        ColunaED1.HeaderText = "Requerimento"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Requerimento"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 98
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "localEncVinc"
        ColunaED2.HeaderText = "Local"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Local"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 58
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthRecebimento"
        ColunaED3.HeaderText = "Data Recebimento"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "DthReceimento"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 111
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "requerente"
        ColunaED4.HeaderText = "Requerente"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Requerente"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 88
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "tpProcessoPenalidade"
        ColunaED5.HeaderText = "Tipo Processo"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "TipoProcesso"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 92
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "situacaoProcessoPenalidade"
        ColunaED6.HeaderText = "Situação Processo"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Situacao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 111
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "reqAnexos"
        ColunaED7.HeaderText = "Requerimentos Anexos"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Anexos"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 129
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Controls.Add(Me.tabCriterios)
        Me.prLista.Dialogo = False
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = False
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.SelecaoDesabilitada = False
        Me.prLista.Size = New System.Drawing.Size(828, 506)
        Me.prLista.TabIndex = 0
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'tabCriterios
        '
        Me.tabCriterios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabCriterios.Controls.Add(Me.tabGeral)
        Me.tabCriterios.Controls.Add(Me.tabTipoProcesso)
        Me.tabCriterios.Controls.Add(Me.tabOutros)
        Me.tabCriterios.Location = New System.Drawing.Point(12, 12)
        Me.tabCriterios.Name = "tabCriterios"
        Me.tabCriterios.SelectedIndex = 0
        Me.tabCriterios.Size = New System.Drawing.Size(724, 321)
        Me.tabCriterios.TabIndex = 0
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.prCmbAgrupadores)
        Me.tabGeral.Controls.Add(Me.prDthFinal)
        Me.tabGeral.Controls.Add(Me.prDthInicial)
        Me.tabGeral.Controls.Add(Me.prServico)
        Me.tabGeral.Controls.Add(Me.prSetorPosse)
        Me.tabGeral.Controls.Add(Me.prClientePosse)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(716, 295)
        Me.tabGeral.TabIndex = 2
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'prDthFinal
        '
        Me.prDthFinal.AccessibleRole = Nothing
        Me.prDthFinal.AceitaAcentos = True
        Me.prDthFinal.AutoCompleteMask = False
        Me.prDthFinal.AutoScrollMargin = Nothing
        Me.prDthFinal.AutoScrollMinSize = Nothing
        Me.prDthFinal.BackgroundImage = Nothing
        Me.prDthFinal.BackgroundImageLayout = Nothing
        Me.prDthFinal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFinal.BorderStyle = Nothing
        Me.prDthFinal.CausesValidation = Nothing
        Me.prDthFinal.ComMascara = True
        Me.prDthFinal.DataMaxima = ""
        Me.prDthFinal.DataMinima = ""
        Me.prDthFinal.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthFinal.ExibeCalendario = False
        Me.prDthFinal.HM = "0000"
        Me.prDthFinal.HMS = "000000"
        Me.prDthFinal.LabelText = "à"
        Me.prDthFinal.LeftControl = 20
        Me.prDthFinal.Location = New System.Drawing.Point(183, 61)
        Me.prDthFinal.Mask = "00/00/0000"
        Me.prDthFinal.MaxLenght = 0
        Me.prDthFinal.MaxLength = 0
        Me.prDthFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFinal.Multiline = False
        Me.prDthFinal.Name = "prDthFinal"
        Me.prDthFinal.NoBorderReadOnly = False
        Me.prDthFinal.ReadOnly = False
        Me.prDthFinal.ReadOnly_ = False
        Me.prDthFinal.SAMD = "00000000"
        Me.prDthFinal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthFinal.SelectedText = ""
        Me.prDthFinal.SelectionLength = 0
        Me.prDthFinal.SelectionStart = 0
        Me.prDthFinal.Size = New System.Drawing.Size(90, 20)
        Me.prDthFinal.SomenteMaiusculas = False
        Me.prDthFinal.TabelaAceitos = ""
        Me.prDthFinal.TabelaNaoAceitos = ""
        Me.prDthFinal.TabIndex = 1
        Me.prDthFinal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthFinal.UsarAceitosNaoAceitos = False
        Me.prDthFinal.UseWaitCursor = Nothing
        Me.prDthFinal.ValorObrigatorio = False
        '
        'prDthInicial
        '
        Me.prDthInicial.AccessibleRole = Nothing
        Me.prDthInicial.AceitaAcentos = True
        Me.prDthInicial.AutoCompleteMask = False
        Me.prDthInicial.AutoScrollMargin = Nothing
        Me.prDthInicial.AutoScrollMinSize = Nothing
        Me.prDthInicial.BackgroundImage = Nothing
        Me.prDthInicial.BackgroundImageLayout = Nothing
        Me.prDthInicial.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicial.BorderStyle = Nothing
        Me.prDthInicial.CausesValidation = Nothing
        Me.prDthInicial.ComMascara = True
        Me.prDthInicial.DataMaxima = ""
        Me.prDthInicial.DataMinima = ""
        Me.prDthInicial.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthInicial.ExibeCalendario = False
        Me.prDthInicial.HM = "0000"
        Me.prDthInicial.HMS = "000000"
        Me.prDthInicial.LabelText = "Período:"
        Me.prDthInicial.LeftControl = 100
        Me.prDthInicial.Location = New System.Drawing.Point(7, 61)
        Me.prDthInicial.Mask = "00/00/0000"
        Me.prDthInicial.MaxLenght = 0
        Me.prDthInicial.MaxLength = 0
        Me.prDthInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicial.Multiline = False
        Me.prDthInicial.Name = "prDthInicial"
        Me.prDthInicial.NoBorderReadOnly = False
        Me.prDthInicial.ReadOnly = False
        Me.prDthInicial.ReadOnly_ = False
        Me.prDthInicial.SAMD = "00000000"
        Me.prDthInicial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthInicial.SelectedText = ""
        Me.prDthInicial.SelectionLength = 0
        Me.prDthInicial.SelectionStart = 0
        Me.prDthInicial.Size = New System.Drawing.Size(170, 20)
        Me.prDthInicial.SomenteMaiusculas = False
        Me.prDthInicial.TabelaAceitos = ""
        Me.prDthInicial.TabelaNaoAceitos = ""
        Me.prDthInicial.TabIndex = 0
        Me.prDthInicial.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthInicial.UsarAceitosNaoAceitos = False
        Me.prDthInicial.UseWaitCursor = Nothing
        Me.prDthInicial.ValorObrigatorio = False
        '
        'prServico
        '
        Me.prServico.AceitaAcentos = True
        Me.prServico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prServico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prServico.ChaveHistorico = ""
        Me.prServico.ColDelim = ";"
        Me.prServico.DisplayMember = ""
        Me.prServico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prServico.LabelText = "Serviço:"
        Me.prServico.LeftControl = 100
        Me.prServico.ListIndex = -1
        Me.prServico.Location = New System.Drawing.Point(7, 33)
        Me.prServico.MaxLength = 0
        Me.prServico.Name = "prServico"
        Me.prServico.ReadOnly = False
        Me.prServico.ReadOnly_ = False
        Me.prServico.SelectedIndex = -1
        Me.prServico.SelectedItem = Nothing
        Me.prServico.SelectionLength = -1
        Me.prServico.SelectionStart = -1
        Me.prServico.Size = New System.Drawing.Size(376, 21)
        Me.prServico.SomenteMaiusculas = False
        Me.prServico.Sorted = False
        Me.prServico.TabIndex = 2
        Me.prServico.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prServico.UsarHistorico = False
        Me.prServico.Value = Nothing
        Me.prServico.ValueCol = 1
        Me.prServico.ValueMember = ""
        '
        'prSetorPosse
        '
        Me.prSetorPosse.AccessibleRole = Nothing
        Me.prSetorPosse.AceitaAcentos = True
        Me.prSetorPosse.AutoCompleteMask = False
        Me.prSetorPosse.AutoScrollMargin = Nothing
        Me.prSetorPosse.AutoScrollMinSize = Nothing
        Me.prSetorPosse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSetorPosse.BackColor = System.Drawing.Color.Transparent
        Me.prSetorPosse.BackgroundImage = Nothing
        Me.prSetorPosse.BackgroundImageLayout = Nothing
        Me.prSetorPosse.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSetorPosse.BorderStyle = Nothing
        Me.prSetorPosse.CausesValidation = Nothing
        Me.prSetorPosse.ComMascara = False
        Me.prSetorPosse.LabelText = "Setor Posse:"
        Me.prSetorPosse.LeftControl = 80
        Me.prSetorPosse.LimpaQuandoZero = True
        Me.prSetorPosse.Location = New System.Drawing.Point(217, 6)
        Me.prSetorPosse.Mask = ""
        Me.prSetorPosse.MaxLenght = 10
        Me.prSetorPosse.MaxLength = 10
        Me.prSetorPosse.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSetorPosse.Multiline = False
        Me.prSetorPosse.Name = "prSetorPosse"
        Me.prSetorPosse.NoBorderReadOnly = False
        Me.prSetorPosse.ReadOnly = True
        Me.prSetorPosse.ReadOnly_ = True
        Me.prSetorPosse.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSetorPosse.SelectedText = ""
        Me.prSetorPosse.SelectionLength = 0
        Me.prSetorPosse.SelectionStart = 0
        Me.prSetorPosse.Size = New System.Drawing.Size(166, 20)
        Me.prSetorPosse.SomenteMaiusculas = False
        Me.prSetorPosse.TabelaAceitos = ""
        Me.prSetorPosse.TabelaNaoAceitos = ""
        Me.prSetorPosse.TabIndex = 4
        Me.prSetorPosse.TextValor = 0R
        Me.prSetorPosse.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSetorPosse.UsarAceitosNaoAceitos = False
        Me.prSetorPosse.UseWaitCursor = Nothing
        Me.prSetorPosse.VlrMaxDecimais = CType(0, Short)
        Me.prSetorPosse.VlrMaxTamanho = CType(0, Short)
        '
        'prClientePosse
        '
        Me.prClientePosse.AccessibleRole = Nothing
        Me.prClientePosse.AceitaAcentos = True
        Me.prClientePosse.AutoCompleteMask = False
        Me.prClientePosse.AutoScrollMargin = Nothing
        Me.prClientePosse.AutoScrollMinSize = Nothing
        Me.prClientePosse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prClientePosse.BackColor = System.Drawing.Color.Transparent
        Me.prClientePosse.BackgroundImage = Nothing
        Me.prClientePosse.BackgroundImageLayout = Nothing
        Me.prClientePosse.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prClientePosse.BorderStyle = Nothing
        Me.prClientePosse.CausesValidation = Nothing
        Me.prClientePosse.ComMascara = False
        Me.prClientePosse.LabelText = "Cliente Posse:"
        Me.prClientePosse.LeftControl = 100
        Me.prClientePosse.LimpaQuandoZero = True
        Me.prClientePosse.Location = New System.Drawing.Point(6, 6)
        Me.prClientePosse.Mask = ""
        Me.prClientePosse.MaxLenght = 8
        Me.prClientePosse.MaxLength = 8
        Me.prClientePosse.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prClientePosse.Multiline = False
        Me.prClientePosse.Name = "prClientePosse"
        Me.prClientePosse.NoBorderReadOnly = False
        Me.prClientePosse.ReadOnly = True
        Me.prClientePosse.ReadOnly_ = True
        Me.prClientePosse.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prClientePosse.SelectedText = ""
        Me.prClientePosse.SelectionLength = 0
        Me.prClientePosse.SelectionStart = 0
        Me.prClientePosse.Size = New System.Drawing.Size(171, 20)
        Me.prClientePosse.SomenteMaiusculas = False
        Me.prClientePosse.TabelaAceitos = ""
        Me.prClientePosse.TabelaNaoAceitos = ""
        Me.prClientePosse.TabIndex = 3
        Me.prClientePosse.TextValor = 0R
        Me.prClientePosse.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prClientePosse.UsarAceitosNaoAceitos = False
        Me.prClientePosse.UseWaitCursor = Nothing
        Me.prClientePosse.VlrMaxDecimais = CType(0, Short)
        Me.prClientePosse.VlrMaxTamanho = CType(0, Short)
        '
        'tabTipoProcesso
        '
        Me.tabTipoProcesso.Controls.Add(Me.btnDelArtigo)
        Me.tabTipoProcesso.Controls.Add(Me.btnDelAll)
        Me.tabTipoProcesso.Controls.Add(Me.btnAddAll)
        Me.tabTipoProcesso.Controls.Add(Me.btnAddArtigo)
        Me.tabTipoProcesso.Controls.Add(Me.lstSelecionados)
        Me.tabTipoProcesso.Controls.Add(Me.lblArtigosSelecionados)
        Me.tabTipoProcesso.Controls.Add(Me.lstDisponiveis)
        Me.tabTipoProcesso.Controls.Add(Me.lblArtigosDisponiveis)
        Me.tabTipoProcesso.Location = New System.Drawing.Point(4, 22)
        Me.tabTipoProcesso.Name = "tabTipoProcesso"
        Me.tabTipoProcesso.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTipoProcesso.Size = New System.Drawing.Size(692, 272)
        Me.tabTipoProcesso.TabIndex = 3
        Me.tabTipoProcesso.Text = "Tipo Processo"
        Me.tabTipoProcesso.UseVisualStyleBackColor = True
        '
        'btnDelArtigo
        '
        Me.btnDelArtigo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelArtigo.Location = New System.Drawing.Point(327, 99)
        Me.btnDelArtigo.Name = "btnDelArtigo"
        Me.btnDelArtigo.Size = New System.Drawing.Size(39, 20)
        Me.btnDelArtigo.TabIndex = 9
        Me.btnDelArtigo.Text = "<"
        Me.btnDelArtigo.UseVisualStyleBackColor = True
        '
        'btnDelAll
        '
        Me.btnDelAll.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelAll.Location = New System.Drawing.Point(327, 125)
        Me.btnDelAll.Name = "btnDelAll"
        Me.btnDelAll.Size = New System.Drawing.Size(39, 20)
        Me.btnDelAll.TabIndex = 8
        Me.btnDelAll.Text = "<<"
        Me.btnDelAll.UseVisualStyleBackColor = True
        '
        'btnAddAll
        '
        Me.btnAddAll.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddAll.Location = New System.Drawing.Point(327, 51)
        Me.btnAddAll.Name = "btnAddAll"
        Me.btnAddAll.Size = New System.Drawing.Size(39, 20)
        Me.btnAddAll.TabIndex = 7
        Me.btnAddAll.Text = ">>"
        Me.btnAddAll.UseVisualStyleBackColor = True
        '
        'btnAddArtigo
        '
        Me.btnAddArtigo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddArtigo.Location = New System.Drawing.Point(327, 25)
        Me.btnAddArtigo.Name = "btnAddArtigo"
        Me.btnAddArtigo.Size = New System.Drawing.Size(39, 20)
        Me.btnAddArtigo.TabIndex = 6
        Me.btnAddArtigo.Text = ">"
        Me.btnAddArtigo.UseVisualStyleBackColor = True
        '
        'lstSelecionados
        '
        Me.lstSelecionados.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lstSelecionados.Location = New System.Drawing.Point(372, 25)
        Me.lstSelecionados.Name = "lstSelecionados"
        Me.lstSelecionados.Size = New System.Drawing.Size(315, 120)
        Me.lstSelecionados.TabIndex = 5
        Me.lstSelecionados.UseCompatibleStateImageBehavior = False
        Me.lstSelecionados.View = System.Windows.Forms.View.Details
        '
        'lblArtigosSelecionados
        '
        Me.lblArtigosSelecionados.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblArtigosSelecionados.AutoSize = True
        Me.lblArtigosSelecionados.Location = New System.Drawing.Point(369, 9)
        Me.lblArtigosSelecionados.Name = "lblArtigosSelecionados"
        Me.lblArtigosSelecionados.Size = New System.Drawing.Size(74, 13)
        Me.lblArtigosSelecionados.TabIndex = 4
        Me.lblArtigosSelecionados.Text = "Selecionados:"
        '
        'lstDisponiveis
        '
        Me.lstDisponiveis.FullRowSelect = True
        Me.lstDisponiveis.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstDisponiveis.HideSelection = False
        Me.lstDisponiveis.Location = New System.Drawing.Point(6, 25)
        Me.lstDisponiveis.Name = "lstDisponiveis"
        Me.lstDisponiveis.Size = New System.Drawing.Size(315, 120)
        Me.lstDisponiveis.TabIndex = 3
        Me.lstDisponiveis.UseCompatibleStateImageBehavior = False
        Me.lstDisponiveis.View = System.Windows.Forms.View.Details
        '
        'lblArtigosDisponiveis
        '
        Me.lblArtigosDisponiveis.AutoSize = True
        Me.lblArtigosDisponiveis.Location = New System.Drawing.Point(3, 9)
        Me.lblArtigosDisponiveis.Name = "lblArtigosDisponiveis"
        Me.lblArtigosDisponiveis.Size = New System.Drawing.Size(66, 13)
        Me.lblArtigosDisponiveis.TabIndex = 2
        Me.lblArtigosDisponiveis.Text = "Disponíveis:"
        '
        'tabOutros
        '
        Me.tabOutros.Controls.Add(Me.gbBoxTipo)
        Me.tabOutros.Controls.Add(Me.gbLetraInicial)
        Me.tabOutros.Location = New System.Drawing.Point(4, 22)
        Me.tabOutros.Name = "tabOutros"
        Me.tabOutros.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOutros.Size = New System.Drawing.Size(692, 272)
        Me.tabOutros.TabIndex = 4
        Me.tabOutros.Text = "Outros"
        Me.tabOutros.UseVisualStyleBackColor = True
        '
        'gbBoxTipo
        '
        Me.gbBoxTipo.Controls.Add(Me.rbTipoIntempestivos)
        Me.gbBoxTipo.Controls.Add(Me.rbTipoTempestivo)
        Me.gbBoxTipo.Controls.Add(Me.rbTipoTodos)
        Me.gbBoxTipo.Location = New System.Drawing.Point(320, 6)
        Me.gbBoxTipo.Name = "gbBoxTipo"
        Me.gbBoxTipo.Size = New System.Drawing.Size(110, 105)
        Me.gbBoxTipo.TabIndex = 2
        Me.gbBoxTipo.TabStop = False
        Me.gbBoxTipo.Text = "Tipo Recurso"
        '
        'rbTipoIntempestivos
        '
        Me.rbTipoIntempestivos.AutoSize = True
        Me.rbTipoIntempestivos.Location = New System.Drawing.Point(7, 68)
        Me.rbTipoIntempestivos.Name = "rbTipoIntempestivos"
        Me.rbTipoIntempestivos.Size = New System.Drawing.Size(90, 17)
        Me.rbTipoIntempestivos.TabIndex = 2
        Me.rbTipoIntempestivos.Text = "Intempestivos"
        Me.rbTipoIntempestivos.UseVisualStyleBackColor = True
        '
        'rbTipoTempestivo
        '
        Me.rbTipoTempestivo.AutoSize = True
        Me.rbTipoTempestivo.Location = New System.Drawing.Point(7, 44)
        Me.rbTipoTempestivo.Name = "rbTipoTempestivo"
        Me.rbTipoTempestivo.Size = New System.Drawing.Size(85, 17)
        Me.rbTipoTempestivo.TabIndex = 1
        Me.rbTipoTempestivo.Text = "Tempestivos"
        Me.rbTipoTempestivo.UseVisualStyleBackColor = True
        '
        'rbTipoTodos
        '
        Me.rbTipoTodos.AutoSize = True
        Me.rbTipoTodos.Checked = True
        Me.rbTipoTodos.Location = New System.Drawing.Point(7, 20)
        Me.rbTipoTodos.Name = "rbTipoTodos"
        Me.rbTipoTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTipoTodos.TabIndex = 0
        Me.rbTipoTodos.TabStop = True
        Me.rbTipoTodos.Text = "Todos"
        Me.rbTipoTodos.UseVisualStyleBackColor = True
        '
        'gbLetraInicial
        '
        Me.gbLetraInicial.Controls.Add(Me.chkZ)
        Me.gbLetraInicial.Controls.Add(Me.chkY)
        Me.gbLetraInicial.Controls.Add(Me.chkX)
        Me.gbLetraInicial.Controls.Add(Me.chkW)
        Me.gbLetraInicial.Controls.Add(Me.chkV)
        Me.gbLetraInicial.Controls.Add(Me.chkU)
        Me.gbLetraInicial.Controls.Add(Me.chkT)
        Me.gbLetraInicial.Controls.Add(Me.chkS)
        Me.gbLetraInicial.Controls.Add(Me.chkR)
        Me.gbLetraInicial.Controls.Add(Me.chkL)
        Me.gbLetraInicial.Controls.Add(Me.chkQ)
        Me.gbLetraInicial.Controls.Add(Me.chkK)
        Me.gbLetraInicial.Controls.Add(Me.chkP)
        Me.gbLetraInicial.Controls.Add(Me.chkJ)
        Me.gbLetraInicial.Controls.Add(Me.chkO)
        Me.gbLetraInicial.Controls.Add(Me.chkI)
        Me.gbLetraInicial.Controls.Add(Me.chkN)
        Me.gbLetraInicial.Controls.Add(Me.chkH)
        Me.gbLetraInicial.Controls.Add(Me.chkM)
        Me.gbLetraInicial.Controls.Add(Me.chkG)
        Me.gbLetraInicial.Controls.Add(Me.chkF)
        Me.gbLetraInicial.Controls.Add(Me.chkE)
        Me.gbLetraInicial.Controls.Add(Me.chkD)
        Me.gbLetraInicial.Controls.Add(Me.chkC)
        Me.gbLetraInicial.Controls.Add(Me.chkB)
        Me.gbLetraInicial.Controls.Add(Me.chkA)
        Me.gbLetraInicial.Location = New System.Drawing.Point(6, 6)
        Me.gbLetraInicial.Name = "gbLetraInicial"
        Me.gbLetraInicial.Size = New System.Drawing.Size(308, 135)
        Me.gbLetraInicial.TabIndex = 0
        Me.gbLetraInicial.TabStop = False
        Me.gbLetraInicial.Text = "Pesquisar por Letra Inicial do Requerente"
        '
        'chkZ
        '
        Me.chkZ.AutoSize = True
        Me.chkZ.Location = New System.Drawing.Point(266, 19)
        Me.chkZ.Name = "chkZ"
        Me.chkZ.Size = New System.Drawing.Size(33, 17)
        Me.chkZ.TabIndex = 57
        Me.chkZ.Text = "Z"
        Me.chkZ.UseVisualStyleBackColor = True
        '
        'chkY
        '
        Me.chkY.AutoSize = True
        Me.chkY.Location = New System.Drawing.Point(214, 111)
        Me.chkY.Name = "chkY"
        Me.chkY.Size = New System.Drawing.Size(33, 17)
        Me.chkY.TabIndex = 56
        Me.chkY.Text = "Y"
        Me.chkY.UseVisualStyleBackColor = True
        '
        'chkX
        '
        Me.chkX.AutoSize = True
        Me.chkX.Location = New System.Drawing.Point(214, 88)
        Me.chkX.Name = "chkX"
        Me.chkX.Size = New System.Drawing.Size(33, 17)
        Me.chkX.TabIndex = 55
        Me.chkX.Text = "X"
        Me.chkX.UseVisualStyleBackColor = True
        '
        'chkW
        '
        Me.chkW.AutoSize = True
        Me.chkW.Location = New System.Drawing.Point(214, 65)
        Me.chkW.Name = "chkW"
        Me.chkW.Size = New System.Drawing.Size(37, 17)
        Me.chkW.TabIndex = 54
        Me.chkW.Text = "W"
        Me.chkW.UseVisualStyleBackColor = True
        '
        'chkV
        '
        Me.chkV.AutoSize = True
        Me.chkV.Location = New System.Drawing.Point(214, 42)
        Me.chkV.Name = "chkV"
        Me.chkV.Size = New System.Drawing.Size(33, 17)
        Me.chkV.TabIndex = 53
        Me.chkV.Text = "V"
        Me.chkV.UseVisualStyleBackColor = True
        '
        'chkU
        '
        Me.chkU.AutoSize = True
        Me.chkU.Location = New System.Drawing.Point(214, 19)
        Me.chkU.Name = "chkU"
        Me.chkU.Size = New System.Drawing.Size(34, 17)
        Me.chkU.TabIndex = 52
        Me.chkU.Text = "U"
        Me.chkU.UseVisualStyleBackColor = True
        '
        'chkT
        '
        Me.chkT.AutoSize = True
        Me.chkT.Location = New System.Drawing.Point(162, 111)
        Me.chkT.Name = "chkT"
        Me.chkT.Size = New System.Drawing.Size(33, 17)
        Me.chkT.TabIndex = 51
        Me.chkT.Text = "T"
        Me.chkT.UseVisualStyleBackColor = True
        '
        'chkS
        '
        Me.chkS.AutoSize = True
        Me.chkS.Location = New System.Drawing.Point(162, 88)
        Me.chkS.Name = "chkS"
        Me.chkS.Size = New System.Drawing.Size(33, 17)
        Me.chkS.TabIndex = 50
        Me.chkS.Text = "S"
        Me.chkS.UseVisualStyleBackColor = True
        '
        'chkR
        '
        Me.chkR.AutoSize = True
        Me.chkR.Location = New System.Drawing.Point(162, 65)
        Me.chkR.Name = "chkR"
        Me.chkR.Size = New System.Drawing.Size(34, 17)
        Me.chkR.TabIndex = 49
        Me.chkR.Text = "R"
        Me.chkR.UseVisualStyleBackColor = True
        '
        'chkL
        '
        Me.chkL.AutoSize = True
        Me.chkL.Location = New System.Drawing.Point(110, 42)
        Me.chkL.Name = "chkL"
        Me.chkL.Size = New System.Drawing.Size(32, 17)
        Me.chkL.TabIndex = 11
        Me.chkL.Text = "L"
        Me.chkL.UseVisualStyleBackColor = True
        '
        'chkQ
        '
        Me.chkQ.AutoSize = True
        Me.chkQ.Location = New System.Drawing.Point(162, 42)
        Me.chkQ.Name = "chkQ"
        Me.chkQ.Size = New System.Drawing.Size(34, 17)
        Me.chkQ.TabIndex = 48
        Me.chkQ.Text = "Q"
        Me.chkQ.UseVisualStyleBackColor = True
        '
        'chkK
        '
        Me.chkK.AutoSize = True
        Me.chkK.Location = New System.Drawing.Point(110, 19)
        Me.chkK.Name = "chkK"
        Me.chkK.Size = New System.Drawing.Size(33, 17)
        Me.chkK.TabIndex = 10
        Me.chkK.Text = "K"
        Me.chkK.UseVisualStyleBackColor = True
        '
        'chkP
        '
        Me.chkP.AutoSize = True
        Me.chkP.Location = New System.Drawing.Point(162, 19)
        Me.chkP.Name = "chkP"
        Me.chkP.Size = New System.Drawing.Size(33, 17)
        Me.chkP.TabIndex = 47
        Me.chkP.Text = "P"
        Me.chkP.UseVisualStyleBackColor = True
        '
        'chkJ
        '
        Me.chkJ.AutoSize = True
        Me.chkJ.Location = New System.Drawing.Point(58, 111)
        Me.chkJ.Name = "chkJ"
        Me.chkJ.Size = New System.Drawing.Size(31, 17)
        Me.chkJ.TabIndex = 9
        Me.chkJ.Text = "J"
        Me.chkJ.UseVisualStyleBackColor = True
        '
        'chkO
        '
        Me.chkO.AutoSize = True
        Me.chkO.Location = New System.Drawing.Point(110, 111)
        Me.chkO.Name = "chkO"
        Me.chkO.Size = New System.Drawing.Size(34, 17)
        Me.chkO.TabIndex = 46
        Me.chkO.Text = "O"
        Me.chkO.UseVisualStyleBackColor = True
        '
        'chkI
        '
        Me.chkI.AutoSize = True
        Me.chkI.Location = New System.Drawing.Point(58, 88)
        Me.chkI.Name = "chkI"
        Me.chkI.Size = New System.Drawing.Size(29, 17)
        Me.chkI.TabIndex = 8
        Me.chkI.Text = "I"
        Me.chkI.UseVisualStyleBackColor = True
        '
        'chkN
        '
        Me.chkN.AutoSize = True
        Me.chkN.Location = New System.Drawing.Point(110, 88)
        Me.chkN.Name = "chkN"
        Me.chkN.Size = New System.Drawing.Size(34, 17)
        Me.chkN.TabIndex = 45
        Me.chkN.Text = "N"
        Me.chkN.UseVisualStyleBackColor = True
        '
        'chkH
        '
        Me.chkH.AutoSize = True
        Me.chkH.Location = New System.Drawing.Point(58, 65)
        Me.chkH.Name = "chkH"
        Me.chkH.Size = New System.Drawing.Size(34, 17)
        Me.chkH.TabIndex = 7
        Me.chkH.Text = "H"
        Me.chkH.UseVisualStyleBackColor = True
        '
        'chkM
        '
        Me.chkM.AutoSize = True
        Me.chkM.Location = New System.Drawing.Point(110, 65)
        Me.chkM.Name = "chkM"
        Me.chkM.Size = New System.Drawing.Size(35, 17)
        Me.chkM.TabIndex = 44
        Me.chkM.Text = "M"
        Me.chkM.UseVisualStyleBackColor = True
        '
        'chkG
        '
        Me.chkG.AutoSize = True
        Me.chkG.Location = New System.Drawing.Point(58, 42)
        Me.chkG.Name = "chkG"
        Me.chkG.Size = New System.Drawing.Size(34, 17)
        Me.chkG.TabIndex = 6
        Me.chkG.Text = "G"
        Me.chkG.UseVisualStyleBackColor = True
        '
        'chkF
        '
        Me.chkF.AutoSize = True
        Me.chkF.Location = New System.Drawing.Point(58, 19)
        Me.chkF.Name = "chkF"
        Me.chkF.Size = New System.Drawing.Size(32, 17)
        Me.chkF.TabIndex = 5
        Me.chkF.Text = "F"
        Me.chkF.UseVisualStyleBackColor = True
        '
        'chkE
        '
        Me.chkE.AutoSize = True
        Me.chkE.Location = New System.Drawing.Point(6, 111)
        Me.chkE.Name = "chkE"
        Me.chkE.Size = New System.Drawing.Size(33, 17)
        Me.chkE.TabIndex = 4
        Me.chkE.Text = "E"
        Me.chkE.UseVisualStyleBackColor = True
        '
        'chkD
        '
        Me.chkD.AutoSize = True
        Me.chkD.Location = New System.Drawing.Point(6, 88)
        Me.chkD.Name = "chkD"
        Me.chkD.Size = New System.Drawing.Size(34, 17)
        Me.chkD.TabIndex = 3
        Me.chkD.Text = "D"
        Me.chkD.UseVisualStyleBackColor = True
        '
        'chkC
        '
        Me.chkC.AutoSize = True
        Me.chkC.Location = New System.Drawing.Point(6, 65)
        Me.chkC.Name = "chkC"
        Me.chkC.Size = New System.Drawing.Size(33, 17)
        Me.chkC.TabIndex = 2
        Me.chkC.Text = "C"
        Me.chkC.UseVisualStyleBackColor = True
        '
        'chkB
        '
        Me.chkB.AutoSize = True
        Me.chkB.Location = New System.Drawing.Point(6, 42)
        Me.chkB.Name = "chkB"
        Me.chkB.Size = New System.Drawing.Size(33, 17)
        Me.chkB.TabIndex = 1
        Me.chkB.Text = "B"
        Me.chkB.UseVisualStyleBackColor = True
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.Location = New System.Drawing.Point(6, 19)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(33, 17)
        Me.chkA.TabIndex = 0
        Me.chkA.Text = "A"
        Me.chkA.UseVisualStyleBackColor = True
        '
        'prCmbAgrupadores
        '
        Me.prCmbAgrupadores.AceitaAcentos = True
        Me.prCmbAgrupadores.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCmbAgrupadores.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCmbAgrupadores.ChaveHistorico = ""
        Me.prCmbAgrupadores.ColDelim = "|"
        Me.prCmbAgrupadores.DisplayMember = ""
        Me.prCmbAgrupadores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prCmbAgrupadores.LabelText = "Agrupador:"
        Me.prCmbAgrupadores.LeftControl = 100
        Me.prCmbAgrupadores.ListIndex = -1
        Me.prCmbAgrupadores.Location = New System.Drawing.Point(7, 87)
        Me.prCmbAgrupadores.MaxLength = 0
        Me.prCmbAgrupadores.Name = "prCmbAgrupadores"
        Me.prCmbAgrupadores.ReadOnly = False
        Me.prCmbAgrupadores.ReadOnly_ = False
        Me.prCmbAgrupadores.SelectedIndex = -1
        Me.prCmbAgrupadores.SelectedItem = Nothing
        Me.prCmbAgrupadores.SelectionLength = -1
        Me.prCmbAgrupadores.SelectionStart = -1
        Me.prCmbAgrupadores.Size = New System.Drawing.Size(376, 21)
        Me.prCmbAgrupadores.SomenteMaiusculas = False
        Me.prCmbAgrupadores.Sorted = False
        Me.prCmbAgrupadores.TabIndex = 5
        Me.prCmbAgrupadores.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCmbAgrupadores.UsarHistorico = False
        Me.prCmbAgrupadores.Value = Nothing
        Me.prCmbAgrupadores.ValueCol = 1
        Me.prCmbAgrupadores.ValueMember = ""
        '
        'frmReqEncaminhamentoLote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 507)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(844, 546)
        Me.Name = "frmReqEncaminhamentoLote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Requerimentos para Encaminhamento em Lote"
        Me.prLista.ResumeLayout(False)
        Me.prLista.PerformLayout()
        Me.tabCriterios.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.tabTipoProcesso.ResumeLayout(False)
        Me.tabTipoProcesso.PerformLayout()
        Me.tabOutros.ResumeLayout(False)
        Me.gbBoxTipo.ResumeLayout(False)
        Me.gbBoxTipo.PerformLayout()
        Me.gbLetraInicial.ResumeLayout(False)
        Me.gbLetraInicial.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents tabCriterios As System.Windows.Forms.TabControl
    Friend WithEvents tabGeral As System.Windows.Forms.TabPage
    Friend WithEvents prSetorPosse As JalsaRia.prTextBox
    Friend WithEvents prClientePosse As JalsaRia.prTextBox
    Friend WithEvents tabTipoProcesso As System.Windows.Forms.TabPage
    Friend WithEvents tabOutros As System.Windows.Forms.TabPage
    Friend WithEvents prDthInicial As JalsaRia.prDataHora
    Friend WithEvents prServico As JalsaRia.prCombo
    Friend WithEvents prDthFinal As JalsaRia.prDataHora
    Friend WithEvents btnDelArtigo As JalsaRia.prButton
    Friend WithEvents btnDelAll As JalsaRia.prButton
    Friend WithEvents btnAddAll As JalsaRia.prButton
    Friend WithEvents btnAddArtigo As JalsaRia.prButton
    Friend WithEvents lstSelecionados As System.Windows.Forms.ListView
    Friend WithEvents lblArtigosSelecionados As System.Windows.Forms.Label
    Friend WithEvents lstDisponiveis As System.Windows.Forms.ListView
    Friend WithEvents lblArtigosDisponiveis As System.Windows.Forms.Label
    Friend WithEvents gbLetraInicial As System.Windows.Forms.GroupBox
    Friend WithEvents chkF As System.Windows.Forms.CheckBox
    Friend WithEvents chkE As System.Windows.Forms.CheckBox
    Friend WithEvents chkD As System.Windows.Forms.CheckBox
    Friend WithEvents chkC As System.Windows.Forms.CheckBox
    Friend WithEvents chkB As System.Windows.Forms.CheckBox
    Friend WithEvents chkA As System.Windows.Forms.CheckBox
    Friend WithEvents chkY As System.Windows.Forms.CheckBox
    Friend WithEvents chkX As System.Windows.Forms.CheckBox
    Friend WithEvents chkW As System.Windows.Forms.CheckBox
    Friend WithEvents chkV As System.Windows.Forms.CheckBox
    Friend WithEvents chkU As System.Windows.Forms.CheckBox
    Friend WithEvents chkT As System.Windows.Forms.CheckBox
    Friend WithEvents chkS As System.Windows.Forms.CheckBox
    Friend WithEvents chkR As System.Windows.Forms.CheckBox
    Friend WithEvents chkL As System.Windows.Forms.CheckBox
    Friend WithEvents chkQ As System.Windows.Forms.CheckBox
    Friend WithEvents chkK As System.Windows.Forms.CheckBox
    Friend WithEvents chkP As System.Windows.Forms.CheckBox
    Friend WithEvents chkJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkO As System.Windows.Forms.CheckBox
    Friend WithEvents chkI As System.Windows.Forms.CheckBox
    Friend WithEvents chkN As System.Windows.Forms.CheckBox
    Friend WithEvents chkH As System.Windows.Forms.CheckBox
    Friend WithEvents chkM As System.Windows.Forms.CheckBox
    Friend WithEvents chkG As System.Windows.Forms.CheckBox
    Friend WithEvents chkZ As System.Windows.Forms.CheckBox
    Friend WithEvents gbBoxTipo As System.Windows.Forms.GroupBox
    Friend WithEvents rbTipoIntempestivos As System.Windows.Forms.RadioButton
    Friend WithEvents rbTipoTempestivo As System.Windows.Forms.RadioButton
    Friend WithEvents rbTipoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents prCmbAgrupadores As JalsaRia.prCombo
End Class
