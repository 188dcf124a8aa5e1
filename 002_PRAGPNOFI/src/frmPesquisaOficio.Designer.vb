<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaOficio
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu3 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisaOficio))
        Me.prPesqOficio = New JalsaRia.prLista
        Me.prSedex = New JalsaRia.prTextBox
        Me.PrTipoOficio = New JalsaRia.prCombo
        Me.prDataOficio = New JalsaRia.prDataHora
        Me.prDataGeracaoFim = New JalsaRia.prDataHora
        Me.prDataGeracaoIni = New JalsaRia.prDataHora
        Me.txtCondutor = New JalsaRia.prTextBox
        Me.prCodOficio = New JalsaRia.prTextBox
        Me.btnPesqCondutor = New JalsaRia.prButton
        Me.prTipoOrgao = New JalsaRia.prCombo
        Me.prOrgaoOficial = New JalsaRia.prCombo
        Me.prPesqOficio.SuspendLayout()
        Me.SuspendLayout()
        '
        'prPesqOficio
        '
        Me.prPesqOficio.AccessibleRole = Nothing
        Me.prPesqOficio.AlturaCriterio = 150
        Me.prPesqOficio.AutoScrollMargin = Nothing
        Me.prPesqOficio.AutoScrollMinSize = Nothing
        Me.prPesqOficio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPesqOficio.BackgroundImage = Nothing
        Me.prPesqOficio.BackgroundImageLayout = Nothing
        Me.prPesqOficio.BarraCriteriosInfoMsg = Nothing
        Me.prPesqOficio.BarraCriteriosSSTab = Nothing
        Me.prPesqOficio.BarraStatus = True
        Me.prPesqOficio.BorderStyle = Nothing
        Me.prPesqOficio.BotaoDetalhesAlturaBotao = 23
        Me.prPesqOficio.BotaoDetalhesGerarBotao = True
        Me.prPesqOficio.BotaoDetalhesTitulo = "Detalhes..."
        Me.prPesqOficio.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prPesqOficio.BotaoDetalhesToolTip = "Detalhes"
        Me.prPesqOficio.BotaoDetalhesVisible = False
        Me.prPesqOficio.BotaoEditarAlturaBotao = 23
        Me.prPesqOficio.BotaoEditarGerarBotao = True
        Me.prPesqOficio.BotaoEditarTitulo = "Editar..."
        Me.prPesqOficio.BotaoEditarTituloBotao = "Editar..."
        Me.prPesqOficio.BotaoEditarToolTip = "Editar"
        Me.prPesqOficio.BotaoEditarVisible = True
        Me.prPesqOficio.BotaoExcluirAlturaBotao = 23
        Me.prPesqOficio.BotaoExcluirGerarBotao = True
        Me.prPesqOficio.BotaoExcluirTitulo = "Excluir"
        Me.prPesqOficio.BotaoExcluirTituloBotao = "Excluir"
        Me.prPesqOficio.BotaoExcluirToolTip = "Excluir"
        Me.prPesqOficio.BotaoExcluirVisible = False
        Me.prPesqOficio.BotaoImprimirEnable = False
        Me.prPesqOficio.BotaoImprimirText = "Imprimir"
        Me.prPesqOficio.BotaoImprimirVisible = True
        Me.prPesqOficio.BotaoLimparVisible = True
        Me.prPesqOficio.BotaoLocalizarDefault = True
        Me.prPesqOficio.BotaoLocalizarEnable = True
        Me.prPesqOficio.BotaoLocalizarText = "Localizar"
        Me.prPesqOficio.BotaoLocalizarVisible = True
        Me.prPesqOficio.BotaoMovBaixo = True
        Me.prPesqOficio.BotaoMovCima = True
        Me.prPesqOficio.BotaoNovoAlturaBotao = 23
        Me.prPesqOficio.BotaoNovoGerarBotao = True
        Me.prPesqOficio.BotaoNovoTitulo = "Novo..."
        Me.prPesqOficio.BotaoNovoTituloBotao = "Novo..."
        Me.prPesqOficio.BotaoNovoToolTip = "Novo"
        Me.prPesqOficio.BotaoNovoVisible = True
        Me.prPesqOficio.BotaoOkEnabled = True
        Me.prPesqOficio.BotaoOkTitulo = "OK"
        Me.prPesqOficio.BotaoRodapeEnable = False
        Me.prPesqOficio.BotaoRodapeText = "Mais"
        Me.prPesqOficio.BotaoRodapeVisible = True
        Me.prPesqOficio.BotoesAlinharAoTopoDoGrid = True
        Me.prPesqOficio.BotoesFecharAjuda = True
        Me.prPesqOficio.BotoesLaterais = True
        Me.prPesqOficio.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prPesqOficio.CabecalhoColunasVisivel = True
        Me.prPesqOficio.CabecalhoMultiLinha = False
        Me.prPesqOficio.CabecalhoTituloImpressao = Nothing
        Me.prPesqOficio.CausesValidation = Nothing
        Me.prPesqOficio.CheckBoxes = False
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnVisualizar"
        CItemMenu1.Nome = "btnVisualizar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Visualizar..."
        CItemMenu1.TituloBotao = "Visualizar..."
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        CItemMenu2.AlturaBotao = 23
        CItemMenu2.BeginGroup = False
        CItemMenu2.Checked = False
        CItemMenu2.DefaultDblClick = False
        CItemMenu2.Enabled = True
        CItemMenu2.GerarBotao = True
        CItemMenu2.Icone = Nothing
        CItemMenu2.ItemMenuPai = ""
        CItemMenu2.Name = "btnCancelar"
        CItemMenu2.Nome = "btnCancelar"
        CItemMenu2.TemPermissao = True
        CItemMenu2.Titulo = "Cancelar"
        CItemMenu2.TituloBotao = "Cancelar"
        CItemMenu2.ToolTip = ""
        CItemMenu2.TransacoesAssociadas = ""
        CItemMenu2.Visible = True
        CItemMenu3.AlturaBotao = 36
        CItemMenu3.BeginGroup = False
        CItemMenu3.Checked = False
        CItemMenu3.DefaultDblClick = False
        CItemMenu3.Enabled = True
        CItemMenu3.GerarBotao = True
        CItemMenu3.Icone = Nothing
        CItemMenu3.ItemMenuPai = ""
        CItemMenu3.Name = "btnEnviarEmail"
        CItemMenu3.Nome = "btnEnviarEmail"
        CItemMenu3.TemPermissao = True
        CItemMenu3.Titulo = "Enviar E-mail"
        CItemMenu3.TituloBotao = "Enviar E-mail"
        CItemMenu3.ToolTip = ""
        CItemMenu3.TransacoesAssociadas = ""
        CItemMenu3.Visible = True
        Me.prPesqOficio.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1, CItemMenu2, CItemMenu3})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codOficioFormatado"
        ColunaED1.HeaderText = "Código Ofício"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codigoOficio"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 97
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "individuoKgid251ED.k251Nome"
        ColunaED2.HeaderText = "Condutor"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "condutor"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 75
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "RG/UF"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "rgUfCondutor"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 67
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "controlePropriedades.ctrDthInc"
        ColunaED4.HeaderText = "Data Geração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "dthGeracao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 99
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "codGddSituacOfi"
        ColunaED5.HeaderText = "Situação"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "situacao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = "GPNSITUACAOOFICIO"
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 74
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Órgão Oficial"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "orgaoOficial"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 93
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "tipoDocumentoED.descricao"
        ColunaED7.HeaderText = "Tipo Documento"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "tipoDocumento"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 102
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "'controlePropriedades.ctrOrgInc'/'controlePropriedades.ctrUsuInc'"
        ColunaED8.HeaderText = "Operador Inclusão"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "operador"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 109
        Me.prPesqOficio.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8})
        Me.prPesqOficio.ContadorPlural = "itens listados"
        Me.prPesqOficio.ContadorSingular = "item listado"
        Me.prPesqOficio.Controls.Add(Me.prSedex)
        Me.prPesqOficio.Controls.Add(Me.PrTipoOficio)
        Me.prPesqOficio.Controls.Add(Me.prDataOficio)
        Me.prPesqOficio.Controls.Add(Me.prDataGeracaoFim)
        Me.prPesqOficio.Controls.Add(Me.prDataGeracaoIni)
        Me.prPesqOficio.Controls.Add(Me.txtCondutor)
        Me.prPesqOficio.Controls.Add(Me.prCodOficio)
        Me.prPesqOficio.Controls.Add(Me.btnPesqCondutor)
        Me.prPesqOficio.Controls.Add(Me.prTipoOrgao)
        Me.prPesqOficio.Controls.Add(Me.prOrgaoOficial)
        Me.prPesqOficio.Dialogo = False
        Me.prPesqOficio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prPesqOficio.ExecutaEventoMenuClick = True
        Me.prPesqOficio.GridLines = False
        Me.prPesqOficio.InfoStatus = ""
        Me.prPesqOficio.ItemEDSelecionado = Nothing
        Me.prPesqOficio.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.prPesqOficio.LinhaColunaBaseZERO = True
        Me.prPesqOficio.ListaDragImage = Nothing
        Me.prPesqOficio.Location = New System.Drawing.Point(0, 0)
        Me.prPesqOficio.MultiSelect = True
        Me.prPesqOficio.Name = "prPesqOficio"
        Me.prPesqOficio.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prPesqOficio.PermitirExclusaoLinhasPeloUsuario = False
        Me.prPesqOficio.PermitirInclusaoLinhasPeloUsuario = False
        Me.prPesqOficio.SelecaoDesabilitada = False
        Me.prPesqOficio.Size = New System.Drawing.Size(796, 481)
        Me.prPesqOficio.TabIndex = 0
        Me.prPesqOficio.TemCriterios = True
        Me.prPesqOficio.TotalizacaoAtiva = False
        Me.prPesqOficio.UseWaitCursor = Nothing
        '
        'prSedex
        '
        Me.prSedex.AccessibleRole = Nothing
        Me.prSedex.AceitaAcentos = True
        Me.prSedex.AutoCompleteMask = False
        Me.prSedex.AutoScrollMargin = Nothing
        Me.prSedex.AutoScrollMinSize = Nothing
        Me.prSedex.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSedex.BackColor = System.Drawing.Color.Transparent
        Me.prSedex.BackgroundImage = Nothing
        Me.prSedex.BackgroundImageLayout = Nothing
        Me.prSedex.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSedex.BorderStyle = Nothing
        Me.prSedex.CausesValidation = Nothing
        Me.prSedex.ComMascara = False
        Me.prSedex.LabelText = "Sedex:"
        Me.prSedex.LeftControl = 90
        Me.prSedex.LimpaQuandoZero = True
        Me.prSedex.Location = New System.Drawing.Point(281, 12)
        Me.prSedex.Mask = ""
        Me.prSedex.MaxLenght = 13
        Me.prSedex.MaxLength = 13
        Me.prSedex.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSedex.Multiline = False
        Me.prSedex.Name = "prSedex"
        Me.prSedex.NoBorderReadOnly = False
        Me.prSedex.ReadOnly = False
        Me.prSedex.ReadOnly_ = False
        Me.prSedex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSedex.SelectedText = ""
        Me.prSedex.SelectionLength = 0
        Me.prSedex.SelectionStart = 0
        Me.prSedex.Size = New System.Drawing.Size(261, 20)
        Me.prSedex.SomenteMaiusculas = False
        Me.prSedex.TabelaAceitos = ""
        Me.prSedex.TabelaNaoAceitos = ""
        Me.prSedex.TabIndex = 46
        Me.prSedex.TextValor = CType(0, Double)
        Me.prSedex.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSedex.UsarAceitosNaoAceitos = False
        Me.prSedex.UseWaitCursor = Nothing
        Me.prSedex.VlrMaxDecimais = CType(0, Short)
        Me.prSedex.VlrMaxTamanho = CType(0, Short)
        '
        'PrTipoOficio
        '
        Me.PrTipoOficio.AceitaAcentos = True
        Me.PrTipoOficio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrTipoOficio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrTipoOficio.ChaveHistorico = ""
        Me.PrTipoOficio.ColDelim = "|"
        Me.PrTipoOficio.DisplayMember = ""
        Me.PrTipoOficio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrTipoOficio.LabelText = "Tipo Ofício:"
        Me.PrTipoOficio.LeftControl = 100
        Me.PrTipoOficio.ListIndex = -1
        Me.PrTipoOficio.Location = New System.Drawing.Point(12, 117)
        Me.PrTipoOficio.MaxLength = 0
        Me.PrTipoOficio.Name = "PrTipoOficio"
        Me.PrTipoOficio.ReadOnly = False
        Me.PrTipoOficio.ReadOnly_ = False
        Me.PrTipoOficio.SelectedIndex = -1
        Me.PrTipoOficio.SelectedItem = Nothing
        Me.PrTipoOficio.SelectionLength = -1
        Me.PrTipoOficio.SelectionStart = -1
        Me.PrTipoOficio.Size = New System.Drawing.Size(573, 21)
        Me.PrTipoOficio.SomenteMaiusculas = False
        Me.PrTipoOficio.Sorted = False
        Me.PrTipoOficio.TabIndex = 45
        Me.PrTipoOficio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrTipoOficio.UsarHistorico = False
        Me.PrTipoOficio.Value = Nothing
        Me.PrTipoOficio.ValueCol = 0
        Me.PrTipoOficio.ValueMember = ""
        '
        'prDataOficio
        '
        Me.prDataOficio.AccessibleRole = Nothing
        Me.prDataOficio.AceitaAcentos = True
        Me.prDataOficio.AutoCompleteMask = False
        Me.prDataOficio.AutoScrollMargin = Nothing
        Me.prDataOficio.AutoScrollMinSize = Nothing
        Me.prDataOficio.BackgroundImage = Nothing
        Me.prDataOficio.BackgroundImageLayout = Nothing
        Me.prDataOficio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataOficio.BorderStyle = Nothing
        Me.prDataOficio.CausesValidation = Nothing
        Me.prDataOficio.ComMascara = True
        Me.prDataOficio.DataMaxima = ""
        Me.prDataOficio.DataMinima = ""
        Me.prDataOficio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataOficio.ExibeCalendario = False
        Me.prDataOficio.HM = "0000"
        Me.prDataOficio.HMS = "000000"
        Me.prDataOficio.LabelText = "Data Solicitada:"
        Me.prDataOficio.LeftControl = 90
        Me.prDataOficio.Location = New System.Drawing.Point(281, 64)
        Me.prDataOficio.Mask = "00/00/0000"
        Me.prDataOficio.MaxLenght = 0
        Me.prDataOficio.MaxLength = 0
        Me.prDataOficio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataOficio.Multiline = False
        Me.prDataOficio.Name = "prDataOficio"
        Me.prDataOficio.NoBorderReadOnly = False
        Me.prDataOficio.ReadOnly = False
        Me.prDataOficio.ReadOnly_ = False
        Me.prDataOficio.SAMD = "00000000"
        Me.prDataOficio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataOficio.SelectedText = ""
        Me.prDataOficio.SelectionLength = 0
        Me.prDataOficio.SelectionStart = 0
        Me.prDataOficio.Size = New System.Drawing.Size(160, 20)
        Me.prDataOficio.SomenteMaiusculas = False
        Me.prDataOficio.TabelaAceitos = ""
        Me.prDataOficio.TabelaNaoAceitos = ""
        Me.prDataOficio.TabIndex = 6
        Me.prDataOficio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataOficio.UsarAceitosNaoAceitos = False
        Me.prDataOficio.UseWaitCursor = Nothing
        Me.prDataOficio.ValorObrigatorio = False
        '
        'prDataGeracaoFim
        '
        Me.prDataGeracaoFim.AccessibleRole = Nothing
        Me.prDataGeracaoFim.AceitaAcentos = True
        Me.prDataGeracaoFim.AutoCompleteMask = False
        Me.prDataGeracaoFim.AutoScrollMargin = Nothing
        Me.prDataGeracaoFim.AutoScrollMinSize = Nothing
        Me.prDataGeracaoFim.BackgroundImage = Nothing
        Me.prDataGeracaoFim.BackgroundImageLayout = Nothing
        Me.prDataGeracaoFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataGeracaoFim.BorderStyle = Nothing
        Me.prDataGeracaoFim.CausesValidation = Nothing
        Me.prDataGeracaoFim.ComMascara = True
        Me.prDataGeracaoFim.DataMaxima = ""
        Me.prDataGeracaoFim.DataMinima = ""
        Me.prDataGeracaoFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataGeracaoFim.ExibeCalendario = False
        Me.prDataGeracaoFim.HM = "0000"
        Me.prDataGeracaoFim.HMS = "000000"
        Me.prDataGeracaoFim.LabelText = "a"
        Me.prDataGeracaoFim.LeftControl = 20
        Me.prDataGeracaoFim.Location = New System.Drawing.Point(188, 64)
        Me.prDataGeracaoFim.Mask = "00/00/0000"
        Me.prDataGeracaoFim.MaxLenght = 0
        Me.prDataGeracaoFim.MaxLength = 0
        Me.prDataGeracaoFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataGeracaoFim.Multiline = False
        Me.prDataGeracaoFim.Name = "prDataGeracaoFim"
        Me.prDataGeracaoFim.NoBorderReadOnly = False
        Me.prDataGeracaoFim.ReadOnly = False
        Me.prDataGeracaoFim.ReadOnly_ = False
        Me.prDataGeracaoFim.SAMD = "00000000"
        Me.prDataGeracaoFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataGeracaoFim.SelectedText = ""
        Me.prDataGeracaoFim.SelectionLength = 0
        Me.prDataGeracaoFim.SelectionStart = 0
        Me.prDataGeracaoFim.Size = New System.Drawing.Size(87, 20)
        Me.prDataGeracaoFim.SomenteMaiusculas = False
        Me.prDataGeracaoFim.TabelaAceitos = ""
        Me.prDataGeracaoFim.TabelaNaoAceitos = ""
        Me.prDataGeracaoFim.TabIndex = 5
        Me.prDataGeracaoFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataGeracaoFim.UsarAceitosNaoAceitos = False
        Me.prDataGeracaoFim.UseWaitCursor = Nothing
        Me.prDataGeracaoFim.ValorObrigatorio = False
        '
        'prDataGeracaoIni
        '
        Me.prDataGeracaoIni.AccessibleRole = Nothing
        Me.prDataGeracaoIni.AceitaAcentos = True
        Me.prDataGeracaoIni.AutoCompleteMask = False
        Me.prDataGeracaoIni.AutoScrollMargin = Nothing
        Me.prDataGeracaoIni.AutoScrollMinSize = Nothing
        Me.prDataGeracaoIni.BackgroundImage = Nothing
        Me.prDataGeracaoIni.BackgroundImageLayout = Nothing
        Me.prDataGeracaoIni.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataGeracaoIni.BorderStyle = Nothing
        Me.prDataGeracaoIni.CausesValidation = Nothing
        Me.prDataGeracaoIni.ComMascara = True
        Me.prDataGeracaoIni.DataMaxima = ""
        Me.prDataGeracaoIni.DataMinima = ""
        Me.prDataGeracaoIni.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataGeracaoIni.ExibeCalendario = False
        Me.prDataGeracaoIni.HM = "0000"
        Me.prDataGeracaoIni.HMS = "000000"
        Me.prDataGeracaoIni.LabelText = "Data Geração:"
        Me.prDataGeracaoIni.LeftControl = 100
        Me.prDataGeracaoIni.Location = New System.Drawing.Point(12, 64)
        Me.prDataGeracaoIni.Mask = "00/00/0000"
        Me.prDataGeracaoIni.MaxLenght = 0
        Me.prDataGeracaoIni.MaxLength = 0
        Me.prDataGeracaoIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataGeracaoIni.Multiline = False
        Me.prDataGeracaoIni.Name = "prDataGeracaoIni"
        Me.prDataGeracaoIni.NoBorderReadOnly = False
        Me.prDataGeracaoIni.ReadOnly = False
        Me.prDataGeracaoIni.ReadOnly_ = False
        Me.prDataGeracaoIni.SAMD = "00000000"
        Me.prDataGeracaoIni.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataGeracaoIni.SelectedText = ""
        Me.prDataGeracaoIni.SelectionLength = 0
        Me.prDataGeracaoIni.SelectionStart = 0
        Me.prDataGeracaoIni.Size = New System.Drawing.Size(170, 20)
        Me.prDataGeracaoIni.SomenteMaiusculas = False
        Me.prDataGeracaoIni.TabelaAceitos = ""
        Me.prDataGeracaoIni.TabelaNaoAceitos = ""
        Me.prDataGeracaoIni.TabIndex = 4
        Me.prDataGeracaoIni.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataGeracaoIni.UsarAceitosNaoAceitos = False
        Me.prDataGeracaoIni.UseWaitCursor = Nothing
        Me.prDataGeracaoIni.ValorObrigatorio = False
        '
        'txtCondutor
        '
        Me.txtCondutor.AccessibleRole = Nothing
        Me.txtCondutor.AceitaAcentos = False
        Me.txtCondutor.AutoCompleteMask = False
        Me.txtCondutor.AutoScrollMargin = Nothing
        Me.txtCondutor.AutoScrollMinSize = Nothing
        Me.txtCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtCondutor.BackgroundImage = Nothing
        Me.txtCondutor.BackgroundImageLayout = Nothing
        Me.txtCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCondutor.BorderStyle = Nothing
        Me.txtCondutor.CausesValidation = Nothing
        Me.txtCondutor.ComMascara = False
        Me.txtCondutor.LabelText = "Condutor:"
        Me.txtCondutor.LeftControl = 100
        Me.txtCondutor.LimpaQuandoZero = True
        Me.txtCondutor.Location = New System.Drawing.Point(12, 38)
        Me.txtCondutor.Mask = ""
        Me.txtCondutor.MaxLenght = 0
        Me.txtCondutor.MaxLength = 0
        Me.txtCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCondutor.Multiline = False
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.NoBorderReadOnly = False
        Me.txtCondutor.ReadOnly = True
        Me.txtCondutor.ReadOnly_ = True
        Me.txtCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCondutor.SelectedText = ""
        Me.txtCondutor.SelectionLength = 0
        Me.txtCondutor.SelectionStart = 0
        Me.txtCondutor.Size = New System.Drawing.Size(573, 20)
        Me.txtCondutor.SomenteMaiusculas = False
        Me.txtCondutor.TabelaAceitos = ""
        Me.txtCondutor.TabelaNaoAceitos = ""
        Me.txtCondutor.TabIndex = 2
        Me.txtCondutor.TextValor = CType(0, Double)
        Me.txtCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCondutor.UsarAceitosNaoAceitos = False
        Me.txtCondutor.UseWaitCursor = Nothing
        Me.txtCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'prCodOficio
        '
        Me.prCodOficio.AccessibleRole = Nothing
        Me.prCodOficio.AceitaAcentos = True
        Me.prCodOficio.AutoCompleteMask = False
        Me.prCodOficio.AutoScrollMargin = Nothing
        Me.prCodOficio.AutoScrollMinSize = Nothing
        Me.prCodOficio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodOficio.BackColor = System.Drawing.Color.Transparent
        Me.prCodOficio.BackgroundImage = Nothing
        Me.prCodOficio.BackgroundImageLayout = Nothing
        Me.prCodOficio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodOficio.BorderStyle = Nothing
        Me.prCodOficio.CausesValidation = Nothing
        Me.prCodOficio.ComMascara = False
        Me.prCodOficio.LabelText = "Código Ofício: "
        Me.prCodOficio.LeftControl = 100
        Me.prCodOficio.LimpaQuandoZero = True
        Me.prCodOficio.Location = New System.Drawing.Point(12, 12)
        Me.prCodOficio.Mask = ""
        Me.prCodOficio.MaxLenght = 9
        Me.prCodOficio.MaxLength = 9
        Me.prCodOficio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodOficio.Multiline = False
        Me.prCodOficio.Name = "prCodOficio"
        Me.prCodOficio.NoBorderReadOnly = False
        Me.prCodOficio.ReadOnly = False
        Me.prCodOficio.ReadOnly_ = False
        Me.prCodOficio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodOficio.SelectedText = ""
        Me.prCodOficio.SelectionLength = 0
        Me.prCodOficio.SelectionStart = 0
        Me.prCodOficio.Size = New System.Drawing.Size(263, 20)
        Me.prCodOficio.SomenteMaiusculas = False
        Me.prCodOficio.TabelaAceitos = ""
        Me.prCodOficio.TabelaNaoAceitos = ""
        Me.prCodOficio.TabIndex = 1
        Me.prCodOficio.TextValor = CType(0, Double)
        Me.prCodOficio.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodOficio.UsarAceitosNaoAceitos = False
        Me.prCodOficio.UseWaitCursor = Nothing
        Me.prCodOficio.VlrMaxDecimais = CType(0, Short)
        Me.prCodOficio.VlrMaxTamanho = CType(9, Short)
        '
        'btnPesqCondutor
        '
        Me.btnPesqCondutor.Location = New System.Drawing.Point(591, 38)
        Me.btnPesqCondutor.Name = "btnPesqCondutor"
        Me.btnPesqCondutor.Size = New System.Drawing.Size(28, 20)
        Me.btnPesqCondutor.TabIndex = 3
        Me.btnPesqCondutor.Text = "..."
        Me.btnPesqCondutor.UseVisualStyleBackColor = True
        '
        'prTipoOrgao
        '
        Me.prTipoOrgao.AceitaAcentos = True
        Me.prTipoOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoOrgao.ChaveHistorico = ""
        Me.prTipoOrgao.ColDelim = "|"
        Me.prTipoOrgao.DisplayMember = ""
        Me.prTipoOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoOrgao.LabelText = "Tipo Órgão Oficial:"
        Me.prTipoOrgao.LeftControl = 100
        Me.prTipoOrgao.ListIndex = -1
        Me.prTipoOrgao.Location = New System.Drawing.Point(12, 90)
        Me.prTipoOrgao.MaxLength = 0
        Me.prTipoOrgao.Name = "prTipoOrgao"
        Me.prTipoOrgao.ReadOnly = False
        Me.prTipoOrgao.ReadOnly_ = False
        Me.prTipoOrgao.SelectedIndex = -1
        Me.prTipoOrgao.SelectedItem = Nothing
        Me.prTipoOrgao.SelectionLength = -1
        Me.prTipoOrgao.SelectionStart = -1
        Me.prTipoOrgao.Size = New System.Drawing.Size(263, 21)
        Me.prTipoOrgao.SomenteMaiusculas = False
        Me.prTipoOrgao.Sorted = False
        Me.prTipoOrgao.TabIndex = 7
        Me.prTipoOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoOrgao.UsarHistorico = False
        Me.prTipoOrgao.Value = Nothing
        Me.prTipoOrgao.ValueCol = 0
        Me.prTipoOrgao.ValueMember = ""
        '
        'prOrgaoOficial
        '
        Me.prOrgaoOficial.AceitaAcentos = True
        Me.prOrgaoOficial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.prOrgaoOficial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prOrgaoOficial.ChaveHistorico = ""
        Me.prOrgaoOficial.ColDelim = "|"
        Me.prOrgaoOficial.DisplayMember = ""
        Me.prOrgaoOficial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prOrgaoOficial.LabelText = "Órgão Oficial:"
        Me.prOrgaoOficial.LeftControl = 90
        Me.prOrgaoOficial.ListIndex = -1
        Me.prOrgaoOficial.Location = New System.Drawing.Point(281, 90)
        Me.prOrgaoOficial.MaxLength = 0
        Me.prOrgaoOficial.Name = "prOrgaoOficial"
        Me.prOrgaoOficial.ReadOnly = False
        Me.prOrgaoOficial.ReadOnly_ = False
        Me.prOrgaoOficial.SelectedIndex = -1
        Me.prOrgaoOficial.SelectedItem = Nothing
        Me.prOrgaoOficial.SelectionLength = -1
        Me.prOrgaoOficial.SelectionStart = -1
        Me.prOrgaoOficial.Size = New System.Drawing.Size(304, 21)
        Me.prOrgaoOficial.SomenteMaiusculas = False
        Me.prOrgaoOficial.Sorted = False
        Me.prOrgaoOficial.TabIndex = 8
        Me.prOrgaoOficial.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prOrgaoOficial.UsarHistorico = False
        Me.prOrgaoOficial.Value = Nothing
        Me.prOrgaoOficial.ValueCol = 0
        Me.prOrgaoOficial.ValueMember = ""
        '
        'frmPesquisaOficio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 481)
        Me.Controls.Add(Me.prPesqOficio)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(796, 362)
        Me.Name = "frmPesquisaOficio"
        Me.Text = "Pesquisa Ofício"
        Me.prPesqOficio.ResumeLayout(False)
        Me.prPesqOficio.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prPesqOficio As JalsaRia.prLista
    Friend WithEvents prCodOficio As JalsaRia.prTextBox
    Friend WithEvents prOrgaoOficial As JalsaRia.prCombo
    Friend WithEvents prTipoOrgao As JalsaRia.prCombo
    Friend WithEvents prDataGeracaoFim As JalsaRia.prDataHora
    Friend WithEvents prDataGeracaoIni As JalsaRia.prDataHora
    Friend WithEvents btnPesqCondutor As JalsaRia.prButton
    Friend WithEvents txtCondutor As JalsaRia.prTextBox
    Friend WithEvents prDataOficio As JalsaRia.prDataHora
    Friend WithEvents PrTipoOficio As JalsaRia.prCombo
    Friend WithEvents prSedex As JalsaRia.prTextBox
End Class
