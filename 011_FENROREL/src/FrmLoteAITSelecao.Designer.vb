<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoteAITSelecao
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
        Me.components = New System.ComponentModel.Container()
        Dim PrConfigColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrConfigColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrConfigColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrConfigColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrConfigColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrConfigColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu3 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu4 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu5 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu6 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrItemMenu7 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoteAITSelecao))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dtgLista = New JalsaRia.prLista()
        Me.tabPesquisa = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cboLocal = New JalsaRia.prCombo()
        Me.grpSituacao = New System.Windows.Forms.GroupBox()
        Me.chkFinalizado = New System.Windows.Forms.CheckBox()
        Me.chkEmAnalise = New System.Windows.Forms.CheckBox()
        Me.chkAnalisado = New System.Windows.Forms.CheckBox()
        Me.chkNaoAnalisado = New System.Windows.Forms.CheckBox()
        Me.cboCriterio = New JalsaRia.prCombo()
        Me.txtCliente = New JalsaRia.prTextBox()
        Me.pnlAutoInfr = New System.Windows.Forms.Panel()
        Me.txtNsu = New JalsaRia.prTextBox()
        Me.prLocOrgao = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao()
        Me.pnlPlacaVeic = New System.Windows.Forms.Panel()
        Me.prPlacaVeic = New PRInfraStr.Controls.Veiculos.VeiPlaca()
        Me.pnlEquipto = New System.Windows.Forms.Panel()
        Me.prLocEquipto = New FENROREL.PrLocalizaEquipto()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grbSitLote = New System.Windows.Forms.GroupBox()
        Me.chkConferencia = New System.Windows.Forms.CheckBox()
        Me.chkBloqueado = New System.Windows.Forms.CheckBox()
        Me.grpCriterioCompl = New System.Windows.Forms.GroupBox()
        Me.txtOperador = New JalsaRia.prTextBox()
        Me.txtAgente = New JalsaRia.prTextBox()
        Me.chkOperAnalise = New System.Windows.Forms.CheckBox()
        Me.chkAgente = New System.Windows.Forms.CheckBox()
        Me.grbPeriodo = New System.Windows.Forms.GroupBox()
        Me.chkDtLavr = New System.Windows.Forms.CheckBox()
        Me.chkDtInfr = New System.Windows.Forms.CheckBox()
        Me.prDataFim = New JalsaRia.prDataHora()
        Me.prDataInicio = New JalsaRia.prDataHora()
        Me.PrCriteriosLote1 = New FENROREL.PrCriteriosLote()
        Me.pnlLote = New System.Windows.Forms.Panel()
        Me.txtLote = New JalsaRia.prTextBox()
        Me.dtgLista.SuspendLayout
        Me.tabPesquisa.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.grpSituacao.SuspendLayout
        Me.pnlAutoInfr.SuspendLayout
        Me.pnlPlacaVeic.SuspendLayout
        Me.pnlEquipto.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.grbSitLote.SuspendLayout
        Me.grpCriterioCompl.SuspendLayout
        Me.grbPeriodo.SuspendLayout
        Me.pnlLote.SuspendLayout
        Me.SuspendLayout
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'dtgLista
        '
        Me.dtgLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgLista.AlturaCriterio = 160
        Me.dtgLista.TemCriterios = true
        Me.dtgLista.BarraCriteriosInfoMsg = ""
        Me.dtgLista.BarraCriteriosSSTab = Nothing
        Me.dtgLista.BotaoDetalhesAlturaBotao = 23
        Me.dtgLista.BotaoDetalhesGerarBotao = true
        Me.dtgLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgLista.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgLista.BotaoDetalhesVisible = true
        Me.dtgLista.BotaoEditarAlturaBotao = 23
        Me.dtgLista.BotaoEditarGerarBotao = true
        Me.dtgLista.BotaoEditarTitulo = "Editar..."
        Me.dtgLista.BotaoEditarTituloBotao = "Editar..."
        Me.dtgLista.BotaoEditarToolTip = "Editar"
        Me.dtgLista.BotaoEditarVisible = true
        Me.dtgLista.BotaoExcluirAlturaBotao = 23
        Me.dtgLista.BotaoExcluirGerarBotao = true
        Me.dtgLista.BotaoExcluirTitulo = "Excluir"
        Me.dtgLista.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgLista.BotaoExcluirToolTip = "Excluir"
        Me.dtgLista.BotaoExcluirVisible = false
        Me.dtgLista.BotaoImprimirEnable = false
        Me.dtgLista.BotaoImprimirText = "Imprimir"
        Me.dtgLista.BotaoImprimirVisible = true
        Me.dtgLista.BotaoLimparVisible = true
        Me.dtgLista.BotaoLocalizarDefault = true
        Me.dtgLista.BotaoLocalizarEnable = true
        Me.dtgLista.BotaoLocalizarText = "Localizar"
        Me.dtgLista.BotaoLocalizarVisible = true
        Me.dtgLista.BotaoMovBaixo = true
        Me.dtgLista.BotaoMovCima = true
        Me.dtgLista.BotaoNovoAlturaBotao = 23
        Me.dtgLista.BotaoNovoGerarBotao = true
        Me.dtgLista.BotaoNovoTitulo = "Novo..."
        Me.dtgLista.BotaoNovoTituloBotao = "Novo..."
        Me.dtgLista.BotaoNovoToolTip = "Novo"
        Me.dtgLista.BotaoNovoVisible = false
        Me.dtgLista.BotaoOkEnabled = true
        Me.dtgLista.BotaoOkTitulo = "OK"
        Me.dtgLista.BotaoRodapeEnable = true
        Me.dtgLista.BotaoRodapeText = "Mais"
        Me.dtgLista.BotaoRodapeVisible = true
        Me.dtgLista.BotoesAlinharAoTopoDoGrid = true
        Me.dtgLista.BotoesFecharAjuda = true
        Me.dtgLista.BotoesLaterais = true
        Me.dtgLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgLista.CabecalhoMultiLinha = false
        Me.dtgLista.CheckBoxes = false
        PrItemMenu1.AlturaBotao = 23
        PrItemMenu1.BeginGroup = false
        PrItemMenu1.Checked = false
        PrItemMenu1.DefaultDblClick = false
        PrItemMenu1.Enabled = true
        PrItemMenu1.GerarBotao = true
        PrItemMenu1.Icone = Nothing
        PrItemMenu1.ItemMenuPai = ""
        PrItemMenu1.Name = "mnuPRLObjAbrirLote"
        PrItemMenu1.Nome = "mnuPRLObjAbrirLote"
        PrItemMenu1.TemPermissao = true
        PrItemMenu1.Titulo = "Abrir Lote"
        PrItemMenu1.TituloBotao = "Abrir Lote"
        PrItemMenu1.ToolTip = ""
        PrItemMenu1.TransacoesAssociadas = ""
        PrItemMenu1.Visible = true
        PrItemMenu2.AlturaBotao = 23
        PrItemMenu2.BeginGroup = false
        PrItemMenu2.Checked = false
        PrItemMenu2.DefaultDblClick = false
        PrItemMenu2.Enabled = true
        PrItemMenu2.GerarBotao = true
        PrItemMenu2.Icone = Nothing
        PrItemMenu2.ItemMenuPai = ""
        PrItemMenu2.Name = "mnuPRLObjFecharLote"
        PrItemMenu2.Nome = "mnuPRLObjFecharLote"
        PrItemMenu2.TemPermissao = true
        PrItemMenu2.Titulo = "Fechar Lote"
        PrItemMenu2.TituloBotao = "Fechar Lote"
        PrItemMenu2.ToolTip = ""
        PrItemMenu2.TransacoesAssociadas = ""
        PrItemMenu2.Visible = true
        PrItemMenu3.AlturaBotao = 23
        PrItemMenu3.BeginGroup = false
        PrItemMenu3.Checked = false
        PrItemMenu3.DefaultDblClick = false
        PrItemMenu3.Enabled = true
        PrItemMenu3.GerarBotao = true
        PrItemMenu3.Icone = Nothing
        PrItemMenu3.ItemMenuPai = ""
        PrItemMenu3.Name = "mnuPRLObjFinalizarLote"
        PrItemMenu3.Nome = "mnuPRLObjFinalizarLote"
        PrItemMenu3.TemPermissao = true
        PrItemMenu3.Titulo = "Finalizar Lote"
        PrItemMenu3.TituloBotao = "Finalizar Lote"
        PrItemMenu3.ToolTip = ""
        PrItemMenu3.TransacoesAssociadas = ""
        PrItemMenu3.Visible = true
        PrItemMenu4.AlturaBotao = 23
        PrItemMenu4.BeginGroup = false
        PrItemMenu4.Checked = false
        PrItemMenu4.DefaultDblClick = false
        PrItemMenu4.Enabled = true
        PrItemMenu4.GerarBotao = true
        PrItemMenu4.Icone = Nothing
        PrItemMenu4.ItemMenuPai = ""
        PrItemMenu4.Name = "mnuPRLObjReavaliarLote"
        PrItemMenu4.Nome = "mnuPRLObjReavaliarLote"
        PrItemMenu4.TemPermissao = true
        PrItemMenu4.Titulo = "Reavaliar Lote"
        PrItemMenu4.TituloBotao = "Reavaliar Lote"
        PrItemMenu4.ToolTip = ""
        PrItemMenu4.TransacoesAssociadas = ""
        PrItemMenu4.Visible = true
        PrItemMenu5.AlturaBotao = 23
        PrItemMenu5.BeginGroup = false
        PrItemMenu5.Checked = false
        PrItemMenu5.DefaultDblClick = false
        PrItemMenu5.Enabled = true
        PrItemMenu5.GerarBotao = true
        PrItemMenu5.Icone = Nothing
        PrItemMenu5.ItemMenuPai = ""
        PrItemMenu5.Name = "mnuPRLObjBloquear"
        PrItemMenu5.Nome = "mnuPRLObjBloquear"
        PrItemMenu5.TemPermissao = true
        PrItemMenu5.Titulo = "Bloquear"
        PrItemMenu5.TituloBotao = "Bloquear"
        PrItemMenu5.ToolTip = "Bloquear o Lote de Autos"
        PrItemMenu5.TransacoesAssociadas = ""
        PrItemMenu5.Visible = true
        PrItemMenu6.AlturaBotao = 23
        PrItemMenu6.BeginGroup = false
        PrItemMenu6.Checked = false
        PrItemMenu6.DefaultDblClick = false
        PrItemMenu6.Enabled = true
        PrItemMenu6.GerarBotao = true
        PrItemMenu6.Icone = Nothing
        PrItemMenu6.ItemMenuPai = ""
        PrItemMenu6.Name = "mnuPRLObjDesbloquear"
        PrItemMenu6.Nome = "mnuPRLObjDesbloquear"
        PrItemMenu6.TemPermissao = true
        PrItemMenu6.Titulo = "Desbloquear"
        PrItemMenu6.TituloBotao = "Desbloquear"
        PrItemMenu6.ToolTip = "Desbloquear o Lote de Autos"
        PrItemMenu6.TransacoesAssociadas = ""
        PrItemMenu6.Visible = true
        PrItemMenu7.AlturaBotao = 23
        PrItemMenu7.BeginGroup = false
        PrItemMenu7.Checked = false
        PrItemMenu7.DefaultDblClick = false
        PrItemMenu7.Enabled = true
        PrItemMenu7.GerarBotao = true
        PrItemMenu7.Icone = Nothing
        PrItemMenu7.ItemMenuPai = ""
        PrItemMenu7.Name = "mnuPRLObjEmConferencia"
        PrItemMenu7.Nome = "mnuPRLObjEmConferencia"
        PrItemMenu7.TemPermissao = true
        PrItemMenu7.Titulo = "Em Conferência"
        PrItemMenu7.TituloBotao = "Conferência"
        PrItemMenu7.ToolTip = "Colocar em Conferência o Lote de Autos"
        PrItemMenu7.TransacoesAssociadas = ""
        PrItemMenu7.Visible = true
        Me.dtgLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {PrItemMenu1, PrItemMenu2, PrItemMenu3, PrItemMenu4, PrItemMenu5, PrItemMenu6, PrItemMenu7})
        Me.dtgLista.CabecalhoColunasVisivel = true
        PrConfigColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED1.ColunaFinal = -1
        PrConfigColunaED1.ColunaInicial = -1
        PrConfigColunaED1.ColunaPai = ""
        PrConfigColunaED1.DataPropertyName = "nroIntLote"
        PrConfigColunaED1.HeaderText = "Lote"
        PrConfigColunaED1.Historico_PRCombos = ""
        PrConfigColunaED1.Mascara = ""
        PrConfigColunaED1.Mostrar_Codigo_Dominio = false
        PrConfigColunaED1.Name = "nroIntLote"
        PrConfigColunaED1.Nivel = 0
        PrConfigColunaED1.Ordenavel = true
        PrConfigColunaED1.ReadOnly = true
        PrConfigColunaED1.Somatorio = false
        PrConfigColunaED1.Tabela_Dominio = ""
        PrConfigColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED1.Visible = true
        PrConfigColunaED1.Width = 80
        PrConfigColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED2.ColunaFinal = -1
        PrConfigColunaED2.ColunaInicial = -1
        PrConfigColunaED2.ColunaPai = ""
        PrConfigColunaED2.DataPropertyName = "indEstado"
        PrConfigColunaED2.HeaderText = "Aberto"
        PrConfigColunaED2.Historico_PRCombos = ""
        PrConfigColunaED2.Mascara = ""
        PrConfigColunaED2.Mostrar_Codigo_Dominio = false
        PrConfigColunaED2.Name = "indEstado"
        PrConfigColunaED2.Nivel = 0
        PrConfigColunaED2.Ordenavel = true
        PrConfigColunaED2.ReadOnly = true
        PrConfigColunaED2.Somatorio = false
        PrConfigColunaED2.Tabela_Dominio = "1=Não|2=Sim"
        PrConfigColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED2.Visible = true
        PrConfigColunaED2.Width = 70
        PrConfigColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED3.ColunaFinal = -1
        PrConfigColunaED3.ColunaInicial = -1
        PrConfigColunaED3.ColunaPai = ""
        PrConfigColunaED3.DataPropertyName = "nroIntEquip"
        PrConfigColunaED3.HeaderText = "Equipamento"
        PrConfigColunaED3.Historico_PRCombos = ""
        PrConfigColunaED3.Mascara = ""
        PrConfigColunaED3.Mostrar_Codigo_Dominio = false
        PrConfigColunaED3.Name = "nroIntEquip"
        PrConfigColunaED3.Nivel = 0
        PrConfigColunaED3.Ordenavel = true
        PrConfigColunaED3.ReadOnly = true
        PrConfigColunaED3.Somatorio = false
        PrConfigColunaED3.Tabela_Dominio = ""
        PrConfigColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED3.Visible = true
        PrConfigColunaED3.Width = 70
        PrConfigColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED4.ColunaFinal = -1
        PrConfigColunaED4.ColunaInicial = -1
        PrConfigColunaED4.ColunaPai = ""
        PrConfigColunaED4.DataPropertyName = "indSituacao"
        PrConfigColunaED4.HeaderText = "Situação"
        PrConfigColunaED4.Historico_PRCombos = ""
        PrConfigColunaED4.Mascara = ""
        PrConfigColunaED4.Mostrar_Codigo_Dominio = false
        PrConfigColunaED4.Name = "indSituacao"
        PrConfigColunaED4.Nivel = 0
        PrConfigColunaED4.Ordenavel = true
        PrConfigColunaED4.ReadOnly = true
        PrConfigColunaED4.Somatorio = false
        PrConfigColunaED4.Tabela_Dominio = "1=Não Analisado|2=Em Análise|3=Analisado|4=Finalizado"
        PrConfigColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED4.Visible = true
        PrConfigColunaED4.Width = 90
        PrConfigColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED5.ColunaFinal = -1
        PrConfigColunaED5.ColunaInicial = -1
        PrConfigColunaED5.ColunaPai = ""
        PrConfigColunaED5.DataPropertyName = "qtdAit"
        PrConfigColunaED5.HeaderText = "Qtd de Autos"
        PrConfigColunaED5.Historico_PRCombos = ""
        PrConfigColunaED5.Mascara = ""
        PrConfigColunaED5.Mostrar_Codigo_Dominio = false
        PrConfigColunaED5.Name = "qtdAit"
        PrConfigColunaED5.Nivel = 0
        PrConfigColunaED5.Ordenavel = true
        PrConfigColunaED5.ReadOnly = true
        PrConfigColunaED5.Somatorio = false
        PrConfigColunaED5.Tabela_Dominio = ""
        PrConfigColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED5.Visible = true
        PrConfigColunaED5.Width = 100
        PrConfigColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrConfigColunaED6.ColunaFinal = -1
        PrConfigColunaED6.ColunaInicial = -1
        PrConfigColunaED6.ColunaPai = ""
        PrConfigColunaED6.DataPropertyName = ""
        PrConfigColunaED6.HeaderText = "Aberto por"
        PrConfigColunaED6.Historico_PRCombos = ""
        PrConfigColunaED6.Mascara = ""
        PrConfigColunaED6.Mostrar_Codigo_Dominio = false
        PrConfigColunaED6.Name = "operAbert"
        PrConfigColunaED6.Nivel = 0
        PrConfigColunaED6.Ordenavel = true
        PrConfigColunaED6.ReadOnly = true
        PrConfigColunaED6.Somatorio = false
        PrConfigColunaED6.Tabela_Dominio = ""
        PrConfigColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrConfigColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrConfigColunaED6.Visible = true
        PrConfigColunaED6.Width = 100
        Me.dtgLista.Colunas.AddRange(New JalsaRia.ColunaED() {PrConfigColunaED1, PrConfigColunaED2, PrConfigColunaED3, PrConfigColunaED4, PrConfigColunaED5, PrConfigColunaED6})
        Me.dtgLista.ContadorPlural = "itens listados"
        Me.dtgLista.ContadorSingular = "item listado"
        Me.dtgLista.Controls.Add(Me.tabPesquisa)
        Me.dtgLista.Dialogo = false
        Me.dtgLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgLista.GridLines = false
        Me.dtgLista.InfoStatus = ""
        Me.dtgLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgLista.LinhaColunaBaseZERO = true
        Me.dtgLista.ListaDragImage = Nothing
        Me.dtgLista.Location = New System.Drawing.Point(0, 0)
        Me.dtgLista.MultiSelect = false
        Me.dtgLista.Name = "dtgLista"
        Me.dtgLista.SelecaoDesabilitada = false
        Me.dtgLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgLista.PermitirExclusaoLinhasPeloUsuario = false
        Me.dtgLista.PermitirInclusaoLinhasPeloUsuario = false
        Me.dtgLista.Size = New System.Drawing.Size(826, 518)
        Me.dtgLista.BarraStatus = true
        Me.dtgLista.TabIndex = 0
        Me.dtgLista.TotalizacaoAtiva = false
        '
        'tabPesquisa
        '
        Me.tabPesquisa.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right
        Me.tabPesquisa.Controls.Add(Me.TabPage1)
        Me.tabPesquisa.Controls.Add(Me.TabPage2)
        Me.tabPesquisa.Location = New System.Drawing.Point(12, 12)
        Me.tabPesquisa.Name = "tabPesquisa"
        Me.tabPesquisa.SelectedIndex = 0
        Me.tabPesquisa.Size = New System.Drawing.Size(667, 151)
        Me.tabPesquisa.TabIndex = 1362
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cboLocal)
        Me.TabPage1.Controls.Add(Me.grpSituacao)
        Me.TabPage1.Controls.Add(Me.cboCriterio)
        Me.TabPage1.Controls.Add(Me.txtCliente)
        Me.TabPage1.Controls.Add(Me.pnlAutoInfr)
        Me.TabPage1.Controls.Add(Me.pnlPlacaVeic)
        Me.TabPage1.Controls.Add(Me.pnlEquipto)
        Me.TabPage1.Controls.Add(Me.pnlLote)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(659, 125)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Geral"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'cboLocal
        '
        Me.cboLocal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboLocal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboLocal.ColDelim = "|"
        Me.cboLocal.DisplayMember = ""
        Me.cboLocal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocal.LabelText = "Local:"
        Me.cboLocal.LeftControl = 40
        Me.cboLocal.Location = New System.Drawing.Point(219, 6)
        Me.cboLocal.MaxLength = 0
        Me.cboLocal.Name = "cboLocal"
        Me.cboLocal.ChaveHistorico = ""
        Me.cboLocal.ReadOnly = false
        Me.cboLocal.Size = New System.Drawing.Size(304, 21)
        Me.cboLocal.SomenteMaiusculas = false
        Me.cboLocal.Sorted = false
        Me.cboLocal.TabIndex = 1221
        Me.cboLocal.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboLocal.UsarHistorico = false
        Me.cboLocal.ValueCol = 1
        Me.cboLocal.ValueMember = ""
        '
        'grpSituacao
        '
        Me.grpSituacao.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.grpSituacao.Controls.Add(Me.chkFinalizado)
        Me.grpSituacao.Controls.Add(Me.chkEmAnalise)
        Me.grpSituacao.Controls.Add(Me.chkAnalisado)
        Me.grpSituacao.Controls.Add(Me.chkNaoAnalisado)
        Me.grpSituacao.Location = New System.Drawing.Point(529, 6)
        Me.grpSituacao.Name = "grpSituacao"
        Me.grpSituacao.Size = New System.Drawing.Size(124, 98)
        Me.grpSituacao.TabIndex = 1219
        Me.grpSituacao.TabStop = false
        Me.grpSituacao.Text = "Situação"
        '
        'chkFinalizado
        '
        Me.chkFinalizado.AutoSize = true
        Me.chkFinalizado.Location = New System.Drawing.Point(17, 74)
        Me.chkFinalizado.Name = "chkFinalizado"
        Me.chkFinalizado.Size = New System.Drawing.Size(73, 17)
        Me.chkFinalizado.TabIndex = 3
        Me.chkFinalizado.Text = "Finalizado"
        Me.chkFinalizado.UseVisualStyleBackColor = true
        '
        'chkEmAnalise
        '
        Me.chkEmAnalise.AutoSize = true
        Me.chkEmAnalise.Location = New System.Drawing.Point(17, 38)
        Me.chkEmAnalise.Name = "chkEmAnalise"
        Me.chkEmAnalise.Size = New System.Drawing.Size(78, 17)
        Me.chkEmAnalise.TabIndex = 2
        Me.chkEmAnalise.Text = "Em Análise"
        Me.chkEmAnalise.UseVisualStyleBackColor = true
        '
        'chkAnalisado
        '
        Me.chkAnalisado.AutoSize = true
        Me.chkAnalisado.Location = New System.Drawing.Point(17, 56)
        Me.chkAnalisado.Name = "chkAnalisado"
        Me.chkAnalisado.Size = New System.Drawing.Size(72, 17)
        Me.chkAnalisado.TabIndex = 1
        Me.chkAnalisado.Text = "Analisado"
        Me.chkAnalisado.UseVisualStyleBackColor = true
        '
        'chkNaoAnalisado
        '
        Me.chkNaoAnalisado.AutoSize = true
        Me.chkNaoAnalisado.Location = New System.Drawing.Point(17, 20)
        Me.chkNaoAnalisado.Name = "chkNaoAnalisado"
        Me.chkNaoAnalisado.Size = New System.Drawing.Size(95, 17)
        Me.chkNaoAnalisado.TabIndex = 0
        Me.chkNaoAnalisado.Text = "Não Analisado"
        Me.chkNaoAnalisado.UseVisualStyleBackColor = true
        '
        'cboCriterio
        '
        Me.cboCriterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCriterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCriterio.ColDelim = "|"
        Me.cboCriterio.DisplayMember = ""
        Me.cboCriterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriterio.LabelText = "Critério:"
        Me.cboCriterio.LeftControl = 80
        Me.cboCriterio.Location = New System.Drawing.Point(6, 32)
        Me.cboCriterio.MaxLength = 0
        Me.cboCriterio.Name = "cboCriterio"
        Me.cboCriterio.ChaveHistorico = ""
        Me.cboCriterio.ReadOnly = false
        Me.cboCriterio.Size = New System.Drawing.Size(197, 21)
        Me.cboCriterio.SomenteMaiusculas = false
        Me.cboCriterio.Sorted = false
        Me.cboCriterio.TabIndex = 1217
        Me.cboCriterio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboCriterio.UsarHistorico = false
        Me.cboCriterio.ValueCol = 1
        Me.cboCriterio.ValueMember = ""
        '
        'txtCliente
        '
        Me.txtCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.TabelaAceitos = ""
        Me.txtCliente.TabelaNaoAceitos = ""
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 80
        Me.txtCliente.Location = New System.Drawing.Point(6, 6)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = false
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = false
        Me.txtCliente.ReadOnly = false
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.Size = New System.Drawing.Size(197, 20)
        Me.txtCliente.SomenteMaiusculas = true
        Me.txtCliente.UsarAceitosNaoAceitos = False
        Me.txtCliente.TabIndex = 1159
        Me.txtCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'pnlAutoInfr
        '
        Me.pnlAutoInfr.Controls.Add(Me.txtNsu)
        Me.pnlAutoInfr.Controls.Add(Me.prLocOrgao)
        Me.pnlAutoInfr.Location = New System.Drawing.Point(6, 59)
        Me.pnlAutoInfr.Name = "pnlAutoInfr"
        Me.pnlAutoInfr.Size = New System.Drawing.Size(517, 50)
        Me.pnlAutoInfr.TabIndex = 1218
        Me.pnlAutoInfr.Visible = false
        '
        'txtNsu
        '
        Me.txtNsu.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNsu.TabelaAceitos = ""
        Me.txtNsu.TabelaNaoAceitos = ""
        Me.txtNsu.LabelText = "Série:"
        Me.txtNsu.LeftControl = 110
        Me.txtNsu.Location = New System.Drawing.Point(0, 24)
        Me.txtNsu.Mask = ""
        Me.txtNsu.MaxLength = 10
        Me.txtNsu.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNsu.Multiline = false
        Me.txtNsu.Name = "txtNsu"
        Me.txtNsu.NoBorderReadOnly = false
        Me.txtNsu.ReadOnly = false
        Me.txtNsu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNsu.Size = New System.Drawing.Size(217, 20)
        Me.txtNsu.SomenteMaiusculas = true
        Me.txtNsu.UsarAceitosNaoAceitos = False
        Me.txtNsu.TabIndex = 4
        Me.txtNsu.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prLocOrgao
        '
        Me.prLocOrgao.CodOrgao = 0
        Me.prLocOrgao.Dock = System.Windows.Forms.DockStyle.Top
        Me.prLocOrgao.LabelText = "Órgão Fiscalizador:"
        Me.prLocOrgao.LeftControl = 110
        Me.prLocOrgao.Location = New System.Drawing.Point(0, 0)
        Me.prLocOrgao.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.prLocOrgao.Name = "prLocOrgao"
        Me.prLocOrgao.ReadOnly = false
        Me.prLocOrgao.Size = New System.Drawing.Size(517, 25)
        Me.prLocOrgao.TabIndex = 1
        Me.prLocOrgao.TabStopBotao = true
        Me.prLocOrgao.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.Nenhum
        '
        'pnlPlacaVeic
        '
        Me.pnlPlacaVeic.Controls.Add(Me.prPlacaVeic)
        Me.pnlPlacaVeic.Location = New System.Drawing.Point(6, 59)
        Me.pnlPlacaVeic.Name = "pnlPlacaVeic"
        Me.pnlPlacaVeic.Size = New System.Drawing.Size(517, 50)
        Me.pnlPlacaVeic.TabIndex = 1220
        Me.pnlPlacaVeic.Visible = false
        '
        'prPlacaVeic
        '
        Me.prPlacaVeic.Estrangeira = false
        Me.prPlacaVeic.LabelText = "Placa:"
        Me.prPlacaVeic.LeftControl = 80
        Me.prPlacaVeic.Location = New System.Drawing.Point(0, 0)
        Me.prPlacaVeic.Name = "prPlacaVeic"
        Me.prPlacaVeic.ReadOnly = false
        Me.prPlacaVeic.Size = New System.Drawing.Size(197, 21)
        Me.prPlacaVeic.TabIndex = 1
        Me.prPlacaVeic.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'pnlEquipto
        '
        Me.pnlEquipto.Controls.Add(Me.prLocEquipto)
        Me.pnlEquipto.Location = New System.Drawing.Point(6, 59)
        Me.pnlEquipto.Name = "pnlEquipto"
        Me.pnlEquipto.Size = New System.Drawing.Size(517, 50)
        Me.pnlEquipto.TabIndex = 1222
        '
        'prLocEquipto
        '
        Me.prLocEquipto.Cliente = Nothing
        Me.prLocEquipto.Codigo = 0
        Me.prLocEquipto.Descricao = Nothing
        Me.prLocEquipto.Dock = System.Windows.Forms.DockStyle.Top
        Me.prLocEquipto.LabelText = "Cód. Equipto:"
        Me.prLocEquipto.LeftControl = 80
        Me.prLocEquipto.Location = New System.Drawing.Point(0, 0)
        Me.prLocEquipto.Name = "prLocEquipto"
        Me.prLocEquipto.ReadOnly = false
        Me.prLocEquipto.Size = New System.Drawing.Size(517, 20)
        Me.prLocEquipto.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grbSitLote)
        Me.TabPage2.Controls.Add(Me.grpCriterioCompl)
        Me.TabPage2.Controls.Add(Me.grbPeriodo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(659, 125)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Opções"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'grbSitLote
        '
        Me.grbSitLote.Controls.Add(Me.chkConferencia)
        Me.grbSitLote.Controls.Add(Me.chkBloqueado)
        Me.grbSitLote.Location = New System.Drawing.Point(361, 80)
        Me.grbSitLote.Name = "grbSitLote"
        Me.grbSitLote.Size = New System.Drawing.Size(254, 40)
        Me.grbSitLote.TabIndex = 1363
        Me.grbSitLote.TabStop = false
        Me.grbSitLote.Text = "Situação do Lote"
        '
        'chkConferencia
        '
        Me.chkConferencia.AutoSize = true
        Me.chkConferencia.Location = New System.Drawing.Point(139, 17)
        Me.chkConferencia.Name = "chkConferencia"
        Me.chkConferencia.Size = New System.Drawing.Size(101, 17)
        Me.chkConferencia.TabIndex = 5
        Me.chkConferencia.Text = "Em Conferência"
        Me.chkConferencia.UseVisualStyleBackColor = true
        '
        'chkBloqueado
        '
        Me.chkBloqueado.AutoSize = true
        Me.chkBloqueado.Location = New System.Drawing.Point(17, 17)
        Me.chkBloqueado.Name = "chkBloqueado"
        Me.chkBloqueado.Size = New System.Drawing.Size(77, 17)
        Me.chkBloqueado.TabIndex = 4
        Me.chkBloqueado.Text = "Bloqueado"
        Me.chkBloqueado.UseVisualStyleBackColor = true
        '
        'grpCriterioCompl
        '
        Me.grpCriterioCompl.Controls.Add(Me.txtOperador)
        Me.grpCriterioCompl.Controls.Add(Me.txtAgente)
        Me.grpCriterioCompl.Controls.Add(Me.chkOperAnalise)
        Me.grpCriterioCompl.Controls.Add(Me.chkAgente)
        Me.grpCriterioCompl.Location = New System.Drawing.Point(6, 6)
        Me.grpCriterioCompl.Name = "grpCriterioCompl"
        Me.grpCriterioCompl.Size = New System.Drawing.Size(274, 74)
        Me.grpCriterioCompl.TabIndex = 1362
        Me.grpCriterioCompl.TabStop = false
        Me.grpCriterioCompl.Text = "Critério Complementar"
        '
        'txtOperador
        '
        Me.txtOperador.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperador.TabelaAceitos = ""
        Me.txtOperador.TabelaNaoAceitos = ""
        Me.txtOperador.LabelText = "Operador de Análise:"
        Me.txtOperador.LeftControl = 120
        Me.txtOperador.Location = New System.Drawing.Point(8, 49)
        Me.txtOperador.Mask = ""
        Me.txtOperador.MaxLength = 10
        Me.txtOperador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperador.Multiline = false
        Me.txtOperador.Name = "txtOperador"
        Me.txtOperador.NoBorderReadOnly = false
        Me.txtOperador.ReadOnly = false
        Me.txtOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperador.Size = New System.Drawing.Size(239, 20)
        Me.txtOperador.SomenteMaiusculas = true
        Me.txtOperador.UsarAceitosNaoAceitos = False
        Me.txtOperador.TabIndex = 1226
        Me.txtOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtOperador.Visible = false
        '
        'txtAgente
        '
        Me.txtAgente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAgente.TabelaAceitos = ""
        Me.txtAgente.TabelaNaoAceitos = ""
        Me.txtAgente.LabelText = "Agente:"
        Me.txtAgente.LeftControl = 120
        Me.txtAgente.Location = New System.Drawing.Point(8, 48)
        Me.txtAgente.Mask = ""
        Me.txtAgente.MaxLength = 20
        Me.txtAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAgente.Multiline = false
        Me.txtAgente.Name = "txtAgente"
        Me.txtAgente.NoBorderReadOnly = false
        Me.txtAgente.ReadOnly = false
        Me.txtAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAgente.Size = New System.Drawing.Size(239, 20)
        Me.txtAgente.SomenteMaiusculas = true
        Me.txtAgente.UsarAceitosNaoAceitos = False
        Me.txtAgente.TabIndex = 1225
        Me.txtAgente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtAgente.Visible = false
        '
        'chkOperAnalise
        '
        Me.chkOperAnalise.AutoSize = true
        Me.chkOperAnalise.Location = New System.Drawing.Point(125, 19)
        Me.chkOperAnalise.Name = "chkOperAnalise"
        Me.chkOperAnalise.Size = New System.Drawing.Size(122, 17)
        Me.chkOperAnalise.TabIndex = 1224
        Me.chkOperAnalise.Text = "Operador de Análise"
        Me.chkOperAnalise.UseVisualStyleBackColor = true
        '
        'chkAgente
        '
        Me.chkAgente.AutoSize = true
        Me.chkAgente.Location = New System.Drawing.Point(8, 19)
        Me.chkAgente.Name = "chkAgente"
        Me.chkAgente.Size = New System.Drawing.Size(60, 17)
        Me.chkAgente.TabIndex = 1223
        Me.chkAgente.Text = "Agente"
        Me.chkAgente.UseVisualStyleBackColor = true
        '
        'grbPeriodo
        '
        Me.grbPeriodo.Controls.Add(Me.chkDtLavr)
        Me.grbPeriodo.Controls.Add(Me.chkDtInfr)
        Me.grbPeriodo.Controls.Add(Me.prDataFim)
        Me.grbPeriodo.Controls.Add(Me.prDataInicio)
        Me.grbPeriodo.Location = New System.Drawing.Point(361, 6)
        Me.grbPeriodo.Name = "grbPeriodo"
        Me.grbPeriodo.Size = New System.Drawing.Size(254, 68)
        Me.grbPeriodo.TabIndex = 1208
        Me.grbPeriodo.TabStop = false
        Me.grbPeriodo.Text = "Período"
        '
        'chkDtLavr
        '
        Me.chkDtLavr.AutoSize = true
        Me.chkDtLavr.Location = New System.Drawing.Point(139, 17)
        Me.chkDtLavr.Name = "chkDtLavr"
        Me.chkDtLavr.Size = New System.Drawing.Size(97, 17)
        Me.chkDtLavr.TabIndex = 5
        Me.chkDtLavr.Text = "Data Lavratura"
        Me.chkDtLavr.UseVisualStyleBackColor = true
        '
        'chkDtInfr
        '
        Me.chkDtInfr.AutoSize = true
        Me.chkDtInfr.Location = New System.Drawing.Point(17, 17)
        Me.chkDtInfr.Name = "chkDtInfr"
        Me.chkDtInfr.Size = New System.Drawing.Size(91, 17)
        Me.chkDtInfr.TabIndex = 4
        Me.chkDtInfr.Text = "Data Infração"
        Me.chkDtInfr.UseVisualStyleBackColor = true
        '
        'prDataFim
        '
        Me.prDataFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataFim.DataMaxima = ""
        Me.prDataFim.DataMinima = ""
        Me.prDataFim.ExibeCalendario = false
        Me.prDataFim.LabelText = "até"
        Me.prDataFim.LeftControl = 30
        Me.prDataFim.Location = New System.Drawing.Point(124, 42)
        Me.prDataFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataFim.Name = "prDataFim"
        Me.prDataFim.NoBorderReadOnly = false
        Me.prDataFim.ValorObrigatorio = false
        Me.prDataFim.ReadOnly = true
        Me.prDataFim.Size = New System.Drawing.Size(112, 20)
        Me.prDataFim.TabIndex = 3
        Me.prDataFim.TabStop = false
        Me.prDataFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDataInicio
        '
        Me.prDataInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataInicio.DataMaxima = ""
        Me.prDataInicio.DataMinima = ""
        Me.prDataInicio.ExibeCalendario = false
        Me.prDataInicio.LabelText = "De"
        Me.prDataInicio.LeftControl = 30
        Me.prDataInicio.Location = New System.Drawing.Point(13, 43)
        Me.prDataInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataInicio.Name = "prDataInicio"
        Me.prDataInicio.NoBorderReadOnly = false
        Me.prDataInicio.ValorObrigatorio = false
        Me.prDataInicio.ReadOnly = true
        Me.prDataInicio.Size = New System.Drawing.Size(105, 20)
        Me.prDataInicio.TabIndex = 2
        Me.prDataInicio.TabStop = false
        Me.prDataInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'PrCriteriosLote1
        '
        Me.PrCriteriosLote1.Agente = CType(0,Long)
        Me.PrCriteriosLote1.CodOat = 0
        Me.PrCriteriosLote1.DataFim = New Date(2012, 8, 24, 0, 0, 0, 0)
        Me.PrCriteriosLote1.DataFimLavratura = New Date(2017, 7, 7, 0, 0, 0, 0)
        Me.PrCriteriosLote1.DataInicio = New Date(2012, 8, 24, 0, 0, 0, 0)
        Me.PrCriteriosLote1.DataIniLavratura = New Date(2017, 7, 7, 0, 0, 0, 0)
        Me.PrCriteriosLote1.Location = New System.Drawing.Point(12, 39)
        Me.PrCriteriosLote1.Name = "PrCriteriosLote1"
        Me.PrCriteriosLote1.NroIntEquipto = 0
        Me.PrCriteriosLote1.NsuAinfr = ""
        Me.PrCriteriosLote1.OpeardorAnalise = CType(0,Long)
        Me.PrCriteriosLote1.PlacaVeic = ""
        Me.PrCriteriosLote1.Size = New System.Drawing.Size(523, 30)
        Me.PrCriteriosLote1.TabIndex = 1168
        '
        'pnlLote
        '
        Me.pnlLote.Controls.Add(Me.txtLote)
        Me.pnlLote.Location = New System.Drawing.Point(6, 59)
        Me.pnlLote.Name = "pnlLote"
        Me.pnlLote.Size = New System.Drawing.Size(517, 50)
        Me.pnlLote.TabIndex = 1224
        '
        'txtLote
        '
        Me.txtLote.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLote.TabelaAceitos = ""
        Me.txtLote.TabelaNaoAceitos = ""
        Me.txtLote.LabelText = "Lote:"
        Me.txtLote.LeftControl = 80
        Me.txtLote.Location = New System.Drawing.Point(0, 3)
        Me.txtLote.Mask = ""
        Me.txtLote.MaxLength = 8
        Me.txtLote.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLote.Multiline = false
        Me.txtLote.Name = "txtLote"
        Me.txtLote.NoBorderReadOnly = false
        Me.txtLote.ReadOnly = false
        Me.txtLote.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLote.Size = New System.Drawing.Size(197, 20)
        Me.txtLote.SomenteMaiusculas = true
        Me.txtLote.UsarAceitosNaoAceitos = False
        Me.txtLote.TabIndex = 1160
        Me.txtLote.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'FrmLoteAITSelecao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 518)
        Me.Controls.Add(Me.dtgLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(669, 408)
        Me.Name = "FrmLoteAITSelecao"
        Me.Text = "Análise e Inclusão de AIT"
        Me.dtgLista.ResumeLayout(false)
        Me.dtgLista.PerformLayout
        Me.tabPesquisa.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.grpSituacao.ResumeLayout(false)
        Me.grpSituacao.PerformLayout
        Me.pnlAutoInfr.ResumeLayout(false)
        Me.pnlPlacaVeic.ResumeLayout(false)
        Me.pnlEquipto.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.grbSitLote.ResumeLayout(false)
        Me.grbSitLote.PerformLayout
        Me.grpCriterioCompl.ResumeLayout(false)
        Me.grpCriterioCompl.PerformLayout
        Me.grbPeriodo.ResumeLayout(false)
        Me.grbPeriodo.PerformLayout
        Me.pnlLote.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents dtgLista As JalsaRia.prLista
    Friend WithEvents prCriterio As FENROREL.PrCriteriosLote
    Friend WithEvents PrCriteriosLote1 As FENROREL.PrCriteriosLote
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents tabPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pnlPlacaVeic As System.Windows.Forms.Panel
    Friend WithEvents prPlacaVeic As PRInfraStr.Controls.Veiculos.VeiPlaca
    Friend WithEvents grpSituacao As System.Windows.Forms.GroupBox
    Friend WithEvents chkFinalizado As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmAnalise As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalisado As System.Windows.Forms.CheckBox
    Friend WithEvents chkNaoAnalisado As System.Windows.Forms.CheckBox
    Friend WithEvents pnlAutoInfr As System.Windows.Forms.Panel
    Friend WithEvents txtNsu As JalsaRia.prTextBox
    Friend WithEvents prLocOrgao As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents cboCriterio As JalsaRia.prCombo
    Protected Friend WithEvents txtCliente As JalsaRia.prTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grbPeriodo As System.Windows.Forms.GroupBox
    Friend WithEvents chkDtLavr As System.Windows.Forms.CheckBox
    Friend WithEvents chkDtInfr As System.Windows.Forms.CheckBox
    Friend WithEvents prDataFim As JalsaRia.prDataHora
    Friend WithEvents prDataInicio As JalsaRia.prDataHora
    Friend WithEvents grpCriterioCompl As System.Windows.Forms.GroupBox
    Friend WithEvents txtAgente As JalsaRia.prTextBox
    Friend WithEvents chkOperAnalise As System.Windows.Forms.CheckBox
    Friend WithEvents chkAgente As System.Windows.Forms.CheckBox
    Friend WithEvents txtOperador As JalsaRia.prTextBox
    Friend WithEvents grbSitLote As System.Windows.Forms.GroupBox
    Friend WithEvents chkConferencia As System.Windows.Forms.CheckBox
    Friend WithEvents chkBloqueado As System.Windows.Forms.CheckBox
    Friend WithEvents cboLocal As JalsaRia.prCombo
    Friend WithEvents pnlEquipto As System.Windows.Forms.Panel
    Friend WithEvents prLocEquipto As FENROREL.PrLocalizaEquipto
    Friend WithEvents pnlLote As System.Windows.Forms.Panel
    Protected Friend WithEvents txtLote As JalsaRia.prTextBox

End Class
