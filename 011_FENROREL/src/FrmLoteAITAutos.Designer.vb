<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoteAITAutos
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
    'Deve ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim dtgAutos_Coluna_nroIntAuto As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_nsuAinfr As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_dthInfracao As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_idAgente As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_placaVeic As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_codInfr As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_indSituacao As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtgAutos_Coluna_indImagem As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim mnuPRLObjAnalisar As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim mnuPRLObjDetalhesTEM As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim mnuPRLObjDetalhesSIT As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim mnuPRLObjReavaliar As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoteAITAutos))
        Me.imgAutos = New System.Windows.Forms.ImageList(Me.components)
        Me.tabLote = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pnLote = New System.Windows.Forms.Panel()
        Me.lblObs = New System.Windows.Forms.Label()
        Me.txtObs = New System.Windows.Forms.TextBox()
        Me.lblOperUltFinal = New System.Windows.Forms.Label()
        Me.lblFinPor = New System.Windows.Forms.Label()
        Me.lblOperUltAbert = New System.Windows.Forms.Label()
        Me.lblAbrPor = New System.Windows.Forms.Label()
        Me.lblOperIniAval = New System.Windows.Forms.Label()
        Me.lblIniAval = New System.Windows.Forms.Label()
        Me.lblQtdAitAval = New System.Windows.Forms.Label()
        Me.lblQtdAit = New System.Windows.Forms.Label()
        Me.lblBloqueio = New System.Windows.Forms.Label()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.lblNroEquip = New System.Windows.Forms.Label()
        Me.lblSitLote = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dtgAutos = New JalsaRia.prLista()
        Me.cmdSalvar = New System.Windows.Forms.Button()
        Me.cmdFechar = New System.Windows.Forms.Button()
        Me.tabLote.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnLote.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgAutos
        '
        Me.imgAutos.ImageStream = CType(resources.GetObject("imgAutos.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAutos.TransparentColor = System.Drawing.Color.Transparent
        '
        'tabLote
        '
        Me.tabLote.AllowDrop = True
        Me.tabLote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabLote.Controls.Add(Me.TabPage1)
        Me.tabLote.Controls.Add(Me.TabPage2)
        Me.tabLote.Location = New System.Drawing.Point(3, 2)
        Me.tabLote.Name = "tabLote"
        Me.tabLote.SelectedIndex = 0
        Me.tabLote.Size = New System.Drawing.Size(894, 463)
        Me.tabLote.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnLote)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(886, 437)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Geral"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pnLote
        '
        Me.pnLote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnLote.AutoScroll = True
        Me.pnLote.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnLote.Controls.Add(Me.cmdFechar)
        Me.pnLote.Controls.Add(Me.cmdSalvar)
        Me.pnLote.Controls.Add(Me.lblObs)
        Me.pnLote.Controls.Add(Me.txtObs)
        Me.pnLote.Controls.Add(Me.lblOperUltFinal)
        Me.pnLote.Controls.Add(Me.lblFinPor)
        Me.pnLote.Controls.Add(Me.lblOperUltAbert)
        Me.pnLote.Controls.Add(Me.lblAbrPor)
        Me.pnLote.Controls.Add(Me.lblOperIniAval)
        Me.pnLote.Controls.Add(Me.lblIniAval)
        Me.pnLote.Controls.Add(Me.lblQtdAitAval)
        Me.pnLote.Controls.Add(Me.lblQtdAit)
        Me.pnLote.Controls.Add(Me.lblBloqueio)
        Me.pnLote.Controls.Add(Me.lblEstado)
        Me.pnLote.Controls.Add(Me.lblNroEquip)
        Me.pnLote.Controls.Add(Me.lblSitLote)
        Me.pnLote.Controls.Add(Me.Label6)
        Me.pnLote.Controls.Add(Me.Label5)
        Me.pnLote.Controls.Add(Me.Label4)
        Me.pnLote.Controls.Add(Me.Label3)
        Me.pnLote.Controls.Add(Me.Label2)
        Me.pnLote.Controls.Add(Me.Label1)
        Me.pnLote.Location = New System.Drawing.Point(5, 6)
        Me.pnLote.Name = "pnLote"
        Me.pnLote.Size = New System.Drawing.Size(875, 353)
        Me.pnLote.TabIndex = 2
        '
        'lblObs
        '
        Me.lblObs.AutoSize = True
        Me.lblObs.Location = New System.Drawing.Point(8, 83)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Size = New System.Drawing.Size(68, 13)
        Me.lblObs.TabIndex = 20
        Me.lblObs.Text = "Observação:"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(11, 110)
        Me.txtObs.MaxLength = 1000
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ReadOnly = True
        Me.txtObs.Size = New System.Drawing.Size(604, 136)
        Me.txtObs.TabIndex = 0
        '
        'lblOperUltFinal
        '
        Me.lblOperUltFinal.AutoSize = True
        Me.lblOperUltFinal.Location = New System.Drawing.Point(547, 53)
        Me.lblOperUltFinal.Name = "lblOperUltFinal"
        Me.lblOperUltFinal.Size = New System.Drawing.Size(67, 13)
        Me.lblOperUltFinal.TabIndex = 18
        Me.lblOperUltFinal.Text = "9999999999"
        '
        'lblFinPor
        '
        Me.lblFinPor.AutoSize = True
        Me.lblFinPor.Location = New System.Drawing.Point(417, 53)
        Me.lblFinPor.Name = "lblFinPor"
        Me.lblFinPor.Size = New System.Drawing.Size(75, 13)
        Me.lblFinPor.TabIndex = 15
        Me.lblFinPor.Text = "Finalizado por:"
        '
        'lblOperUltAbert
        '
        Me.lblOperUltAbert.AutoSize = True
        Me.lblOperUltAbert.Location = New System.Drawing.Point(547, 33)
        Me.lblOperUltAbert.Name = "lblOperUltAbert"
        Me.lblOperUltAbert.Size = New System.Drawing.Size(67, 13)
        Me.lblOperUltAbert.TabIndex = 17
        Me.lblOperUltAbert.Text = "9999999999"
        '
        'lblAbrPor
        '
        Me.lblAbrPor.AutoSize = True
        Me.lblAbrPor.Location = New System.Drawing.Point(417, 33)
        Me.lblAbrPor.Name = "lblAbrPor"
        Me.lblAbrPor.Size = New System.Drawing.Size(59, 13)
        Me.lblAbrPor.TabIndex = 14
        Me.lblAbrPor.Text = "Aberto por:"
        '
        'lblOperIniAval
        '
        Me.lblOperIniAval.AutoSize = True
        Me.lblOperIniAval.Location = New System.Drawing.Point(547, 14)
        Me.lblOperIniAval.Name = "lblOperIniAval"
        Me.lblOperIniAval.Size = New System.Drawing.Size(67, 13)
        Me.lblOperIniAval.TabIndex = 16
        Me.lblOperIniAval.Text = "9999999999"
        '
        'lblIniAval
        '
        Me.lblIniAval.AutoSize = True
        Me.lblIniAval.Location = New System.Drawing.Point(417, 14)
        Me.lblIniAval.Name = "lblIniAval"
        Me.lblIniAval.Size = New System.Drawing.Size(124, 13)
        Me.lblIniAval.TabIndex = 13
        Me.lblIniAval.Text = "Iniciado a Avaliação por:"
        '
        'lblQtdAitAval
        '
        Me.lblQtdAitAval.AutoSize = True
        Me.lblQtdAitAval.Location = New System.Drawing.Point(301, 53)
        Me.lblQtdAitAval.Name = "lblQtdAitAval"
        Me.lblQtdAitAval.Size = New System.Drawing.Size(25, 13)
        Me.lblQtdAitAval.TabIndex = 12
        Me.lblQtdAitAval.Text = "999"
        '
        'lblQtdAit
        '
        Me.lblQtdAit.AutoSize = True
        Me.lblQtdAit.Location = New System.Drawing.Point(101, 53)
        Me.lblQtdAit.Name = "lblQtdAit"
        Me.lblQtdAit.Size = New System.Drawing.Size(25, 13)
        Me.lblQtdAit.TabIndex = 11
        Me.lblQtdAit.Text = "999"
        '
        'lblBloqueio
        '
        Me.lblBloqueio.AutoSize = True
        Me.lblBloqueio.Location = New System.Drawing.Point(301, 33)
        Me.lblBloqueio.Name = "lblBloqueio"
        Me.lblBloqueio.Size = New System.Drawing.Size(28, 13)
        Me.lblBloqueio.TabIndex = 10
        Me.lblBloqueio.Text = "XXX"
        '
        'lblEstado
        '
        Me.lblEstado.AutoSize = True
        Me.lblEstado.Location = New System.Drawing.Point(101, 33)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(56, 13)
        Me.lblEstado.TabIndex = 9
        Me.lblEstado.Text = "XXXXXXX"
        '
        'lblNroEquip
        '
        Me.lblNroEquip.AutoSize = True
        Me.lblNroEquip.Location = New System.Drawing.Point(101, 14)
        Me.lblNroEquip.Name = "lblNroEquip"
        Me.lblNroEquip.Size = New System.Drawing.Size(43, 13)
        Me.lblNroEquip.TabIndex = 8
        Me.lblNroEquip.Text = "999999"
        '
        'lblSitLote
        '
        Me.lblSitLote.AutoSize = True
        Me.lblSitLote.Location = New System.Drawing.Point(301, 14)
        Me.lblSitLote.Name = "lblSitLote"
        Me.lblSitLote.Size = New System.Drawing.Size(98, 13)
        Me.lblSitLote.TabIndex = 7
        Me.lblSitLote.Text = "XXXXXXXXXXXXX"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(190, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Qtde. AIT Avaliado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Qtde. AIT:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Bloqueado:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Estado:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Situação:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nº Equipamento:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dtgAutos)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(886, 437)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Autos"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dtgAutos
        '
        Me.dtgAutos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgAutos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgAutos.AlturaCriterio = 80
        Me.dtgAutos.TemCriterios = False
        Me.dtgAutos.BarraCriteriosInfoMsg = ""
        Me.dtgAutos.BarraCriteriosSSTab = Nothing
        Me.dtgAutos.BotaoDetalhesAlturaBotao = 23
        Me.dtgAutos.BotaoDetalhesGerarBotao = True
        Me.dtgAutos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgAutos.BotaoDetalhesVisible = False
        Me.dtgAutos.BotaoEditarAlturaBotao = 23
        Me.dtgAutos.BotaoEditarGerarBotao = True
        Me.dtgAutos.BotaoEditarTitulo = "Editar..."
        Me.dtgAutos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgAutos.BotaoEditarToolTip = "Editar"
        Me.dtgAutos.BotaoEditarVisible = False
        Me.dtgAutos.BotaoExcluirAlturaBotao = 23
        Me.dtgAutos.BotaoExcluirGerarBotao = True
        Me.dtgAutos.BotaoExcluirTitulo = "Excluir"
        Me.dtgAutos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgAutos.BotaoExcluirToolTip = "Excluir"
        Me.dtgAutos.BotaoExcluirVisible = False
        Me.dtgAutos.BotaoImprimirEnable = False
        Me.dtgAutos.BotaoImprimirText = "Imprimir"
        Me.dtgAutos.BotaoImprimirVisible = False
        Me.dtgAutos.BotaoLimparVisible = False
        Me.dtgAutos.BotaoLocalizarDefault = True
        Me.dtgAutos.BotaoLocalizarEnable = True
        Me.dtgAutos.BotaoLocalizarText = "Localizar"
        Me.dtgAutos.BotaoLocalizarVisible = False
        Me.dtgAutos.BotaoMovBaixo = True
        Me.dtgAutos.BotaoMovCima = True
        Me.dtgAutos.BotaoNovoAlturaBotao = 23
        Me.dtgAutos.BotaoNovoGerarBotao = True
        Me.dtgAutos.BotaoNovoTitulo = "Novo..."
        Me.dtgAutos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgAutos.BotaoNovoToolTip = "Novo"
        Me.dtgAutos.BotaoNovoVisible = False
        Me.dtgAutos.BotaoOkEnabled = True
        Me.dtgAutos.BotaoOkTitulo = "OK"
        Me.dtgAutos.BotaoRodapeEnable = True
        Me.dtgAutos.BotaoRodapeText = "Mais"
        Me.dtgAutos.BotaoRodapeVisible = False
        Me.dtgAutos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgAutos.BotoesFecharAjuda = True
        Me.dtgAutos.BotoesLaterais = True
        Me.dtgAutos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.MostrarNaDireita
        Me.dtgAutos.CabecalhoMultiLinha = False
        Me.dtgAutos.CheckBoxes = False
        mnuPRLObjAnalisar.AlturaBotao = 36
        mnuPRLObjAnalisar.BeginGroup = False
        mnuPRLObjAnalisar.Checked = False
        mnuPRLObjAnalisar.DefaultDblClick = False
        mnuPRLObjAnalisar.Enabled = True
        mnuPRLObjAnalisar.GerarBotao = True
        mnuPRLObjAnalisar.Icone = Nothing
        mnuPRLObjAnalisar.ItemMenuPai = ""
        mnuPRLObjAnalisar.Name = "mnuPRLObjAnalisar"
        mnuPRLObjAnalisar.Nome = "mnuPRLObjAnalisar"
        mnuPRLObjAnalisar.TemPermissao = True
        mnuPRLObjAnalisar.Titulo = "Analisar Auto"
        mnuPRLObjAnalisar.TituloBotao = "Analisar<br>Auto"
        mnuPRLObjAnalisar.ToolTip = ""
        mnuPRLObjAnalisar.TransacoesAssociadas = ""
        mnuPRLObjAnalisar.Visible = True
        mnuPRLObjDetalhesTEM.AlturaBotao = 36
        mnuPRLObjDetalhesTEM.BeginGroup = False
        mnuPRLObjDetalhesTEM.Checked = False
        mnuPRLObjDetalhesTEM.DefaultDblClick = False
        mnuPRLObjDetalhesTEM.Enabled = True
        mnuPRLObjDetalhesTEM.GerarBotao = True
        mnuPRLObjDetalhesTEM.Icone = Nothing
        mnuPRLObjDetalhesTEM.ItemMenuPai = ""
        mnuPRLObjDetalhesTEM.Name = "mnuPRLObjDetalhesTEM"
        mnuPRLObjDetalhesTEM.Nome = "mnuPRLObjDetalhesTEM"
        mnuPRLObjDetalhesTEM.TemPermissao = True
        mnuPRLObjDetalhesTEM.Titulo = "Detalhes Talonário"
        mnuPRLObjDetalhesTEM.TituloBotao = "Detalhes<br>Talonário"
        mnuPRLObjDetalhesTEM.ToolTip = ""
        mnuPRLObjDetalhesTEM.TransacoesAssociadas = ""
        mnuPRLObjDetalhesTEM.Visible = True
        mnuPRLObjDetalhesSIT.AlturaBotao = 36
        mnuPRLObjDetalhesSIT.BeginGroup = False
        mnuPRLObjDetalhesSIT.Checked = False
        mnuPRLObjDetalhesSIT.DefaultDblClick = False
        mnuPRLObjDetalhesSIT.Enabled = True
        mnuPRLObjDetalhesSIT.GerarBotao = True
        mnuPRLObjDetalhesSIT.Icone = Nothing
        mnuPRLObjDetalhesSIT.ItemMenuPai = ""
        mnuPRLObjDetalhesSIT.Name = "mnuPRLObjDetalhesSIT"
        mnuPRLObjDetalhesSIT.Nome = "mnuPRLObjDetalhesSIT"
        mnuPRLObjDetalhesSIT.TemPermissao = True
        mnuPRLObjDetalhesSIT.Titulo = "Detalhes AIT"
        mnuPRLObjDetalhesSIT.TituloBotao = "Detalhes<br>AIT"
        mnuPRLObjDetalhesSIT.ToolTip = ""
        mnuPRLObjDetalhesSIT.TransacoesAssociadas = ""
        mnuPRLObjDetalhesSIT.Visible = True
        mnuPRLObjReavaliar.AlturaBotao = 36
        mnuPRLObjReavaliar.BeginGroup = False
        mnuPRLObjReavaliar.Checked = False
        mnuPRLObjReavaliar.DefaultDblClick = False
        mnuPRLObjReavaliar.Enabled = True
        mnuPRLObjReavaliar.GerarBotao = True
        mnuPRLObjReavaliar.Icone = Nothing
        mnuPRLObjReavaliar.ItemMenuPai = ""
        mnuPRLObjReavaliar.Name = "mnuPRLObjReavaliar"
        mnuPRLObjReavaliar.Nome = "mnuPRLObjReavaliar"
        mnuPRLObjReavaliar.TemPermissao = True
        mnuPRLObjReavaliar.Titulo = "Reavaliar Auto"
        mnuPRLObjReavaliar.TituloBotao = "Reavaliar <br>Auto"
        mnuPRLObjReavaliar.ToolTip = ""
        mnuPRLObjReavaliar.TransacoesAssociadas = ""
        mnuPRLObjReavaliar.Visible = True
        Me.dtgAutos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {mnuPRLObjAnalisar, mnuPRLObjDetalhesTEM, mnuPRLObjDetalhesSIT, mnuPRLObjReavaliar})
        Me.dtgAutos.CabecalhoColunasVisivel = True
        dtgAutos_Coluna_nroIntAuto.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_nroIntAuto.ColunaFinal = -1
        dtgAutos_Coluna_nroIntAuto.ColunaInicial = -1
        dtgAutos_Coluna_nroIntAuto.ColunaPai = ""
        dtgAutos_Coluna_nroIntAuto.DataPropertyName = ""
        dtgAutos_Coluna_nroIntAuto.HeaderText = "nroIntAuto"
        dtgAutos_Coluna_nroIntAuto.Historico_PRCombos = ""
        dtgAutos_Coluna_nroIntAuto.Mascara = ""
        dtgAutos_Coluna_nroIntAuto.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_nroIntAuto.Name = "nroIntAuto"
        dtgAutos_Coluna_nroIntAuto.Nivel = 0
        dtgAutos_Coluna_nroIntAuto.Ordenavel = True
        dtgAutos_Coluna_nroIntAuto.ReadOnly = True
        dtgAutos_Coluna_nroIntAuto.Somatorio = False
        dtgAutos_Coluna_nroIntAuto.Tabela_Dominio = ""
        dtgAutos_Coluna_nroIntAuto.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_nroIntAuto.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_nroIntAuto.Visible = False
        dtgAutos_Coluna_nroIntAuto.Width = 100
        dtgAutos_Coluna_nsuAinfr.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_nsuAinfr.ColunaFinal = -1
        dtgAutos_Coluna_nsuAinfr.ColunaInicial = -1
        dtgAutos_Coluna_nsuAinfr.ColunaPai = ""
        dtgAutos_Coluna_nsuAinfr.DataPropertyName = ""
        dtgAutos_Coluna_nsuAinfr.HeaderText = "Série"
        dtgAutos_Coluna_nsuAinfr.Historico_PRCombos = ""
        dtgAutos_Coluna_nsuAinfr.Mascara = ""
        dtgAutos_Coluna_nsuAinfr.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_nsuAinfr.Name = "nsuAinfr"
        dtgAutos_Coluna_nsuAinfr.Nivel = 0
        dtgAutos_Coluna_nsuAinfr.Ordenavel = True
        dtgAutos_Coluna_nsuAinfr.ReadOnly = True
        dtgAutos_Coluna_nsuAinfr.Somatorio = False
        dtgAutos_Coluna_nsuAinfr.Tabela_Dominio = ""
        dtgAutos_Coluna_nsuAinfr.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_nsuAinfr.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_nsuAinfr.Visible = True
        dtgAutos_Coluna_nsuAinfr.Width = 110
        dtgAutos_Coluna_dthInfracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_dthInfracao.ColunaFinal = -1
        dtgAutos_Coluna_dthInfracao.ColunaInicial = -1
        dtgAutos_Coluna_dthInfracao.ColunaPai = ""
        dtgAutos_Coluna_dthInfracao.DataPropertyName = ""
        dtgAutos_Coluna_dthInfracao.HeaderText = "Data Infração"
        dtgAutos_Coluna_dthInfracao.Historico_PRCombos = ""
        dtgAutos_Coluna_dthInfracao.Mascara = ""
        dtgAutos_Coluna_dthInfracao.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_dthInfracao.Name = "dthInfracao"
        dtgAutos_Coluna_dthInfracao.Nivel = 0
        dtgAutos_Coluna_dthInfracao.Ordenavel = True
        dtgAutos_Coluna_dthInfracao.ReadOnly = True
        dtgAutos_Coluna_dthInfracao.Somatorio = False
        dtgAutos_Coluna_dthInfracao.Tabela_Dominio = ""
        dtgAutos_Coluna_dthInfracao.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        dtgAutos_Coluna_dthInfracao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_dthInfracao.Visible = True
        dtgAutos_Coluna_dthInfracao.Width = 110
        dtgAutos_Coluna_idAgente.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_idAgente.ColunaFinal = -1
        dtgAutos_Coluna_idAgente.ColunaInicial = -1
        dtgAutos_Coluna_idAgente.ColunaPai = ""
        dtgAutos_Coluna_idAgente.DataPropertyName = ""
        dtgAutos_Coluna_idAgente.HeaderText = "Agente"
        dtgAutos_Coluna_idAgente.Historico_PRCombos = ""
        dtgAutos_Coluna_idAgente.Mascara = ""
        dtgAutos_Coluna_idAgente.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_idAgente.Name = "idAgente"
        dtgAutos_Coluna_idAgente.Nivel = 0
        dtgAutos_Coluna_idAgente.Ordenavel = True
        dtgAutos_Coluna_idAgente.ReadOnly = True
        dtgAutos_Coluna_idAgente.Somatorio = False
        dtgAutos_Coluna_idAgente.Tabela_Dominio = ""
        dtgAutos_Coluna_idAgente.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_idAgente.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_idAgente.Visible = True
        dtgAutos_Coluna_idAgente.Width = 80
        dtgAutos_Coluna_placaVeic.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_placaVeic.ColunaFinal = -1
        dtgAutos_Coluna_placaVeic.ColunaInicial = -1
        dtgAutos_Coluna_placaVeic.ColunaPai = ""
        dtgAutos_Coluna_placaVeic.DataPropertyName = ""
        dtgAutos_Coluna_placaVeic.HeaderText = "Placa"
        dtgAutos_Coluna_placaVeic.Historico_PRCombos = ""
        dtgAutos_Coluna_placaVeic.Mascara = ""
        dtgAutos_Coluna_placaVeic.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_placaVeic.Name = "placaVeic"
        dtgAutos_Coluna_placaVeic.Nivel = 0
        dtgAutos_Coluna_placaVeic.Ordenavel = True
        dtgAutos_Coluna_placaVeic.ReadOnly = True
        dtgAutos_Coluna_placaVeic.Somatorio = False
        dtgAutos_Coluna_placaVeic.Tabela_Dominio = ""
        dtgAutos_Coluna_placaVeic.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_placaVeic.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_placaVeic.Visible = True
        dtgAutos_Coluna_placaVeic.Width = 100
        dtgAutos_Coluna_codInfr.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_codInfr.ColunaFinal = -1
        dtgAutos_Coluna_codInfr.ColunaInicial = -1
        dtgAutos_Coluna_codInfr.ColunaPai = ""
        dtgAutos_Coluna_codInfr.DataPropertyName = ""
        dtgAutos_Coluna_codInfr.HeaderText = "Infração"
        dtgAutos_Coluna_codInfr.Historico_PRCombos = ""
        dtgAutos_Coluna_codInfr.Mascara = ""
        dtgAutos_Coluna_codInfr.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_codInfr.Name = "codInfr"
        dtgAutos_Coluna_codInfr.Nivel = 0
        dtgAutos_Coluna_codInfr.Ordenavel = True
        dtgAutos_Coluna_codInfr.ReadOnly = True
        dtgAutos_Coluna_codInfr.Somatorio = False
        dtgAutos_Coluna_codInfr.Tabela_Dominio = ""
        dtgAutos_Coluna_codInfr.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_codInfr.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_codInfr.Visible = True
        dtgAutos_Coluna_codInfr.Width = 80
        dtgAutos_Coluna_indSituacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_indSituacao.ColunaFinal = -1
        dtgAutos_Coluna_indSituacao.ColunaInicial = -1
        dtgAutos_Coluna_indSituacao.ColunaPai = ""
        dtgAutos_Coluna_indSituacao.DataPropertyName = ""
        dtgAutos_Coluna_indSituacao.HeaderText = "Situação"
        dtgAutos_Coluna_indSituacao.Historico_PRCombos = ""
        dtgAutos_Coluna_indSituacao.Mascara = ""
        dtgAutos_Coluna_indSituacao.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_indSituacao.Name = "indSituacao"
        dtgAutos_Coluna_indSituacao.Nivel = 0
        dtgAutos_Coluna_indSituacao.Ordenavel = True
        dtgAutos_Coluna_indSituacao.ReadOnly = True
        dtgAutos_Coluna_indSituacao.Somatorio = False
        dtgAutos_Coluna_indSituacao.Tabela_Dominio = "1=Gerado|2=Distribuído|3=Lavrado|4=Incluído|5=Anulado|9=Cancelado"
        dtgAutos_Coluna_indSituacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_indSituacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_indSituacao.Visible = True
        dtgAutos_Coluna_indSituacao.Width = 100
        dtgAutos_Coluna_indImagem.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtgAutos_Coluna_indImagem.ColunaFinal = -1
        dtgAutos_Coluna_indImagem.ColunaInicial = -1
        dtgAutos_Coluna_indImagem.ColunaPai = ""
        dtgAutos_Coluna_indImagem.DataPropertyName = ""
        dtgAutos_Coluna_indImagem.HeaderText = "Fotos"
        dtgAutos_Coluna_indImagem.Historico_PRCombos = ""
        dtgAutos_Coluna_indImagem.Mascara = ""
        dtgAutos_Coluna_indImagem.Mostrar_Codigo_Dominio = False
        dtgAutos_Coluna_indImagem.Name = "indImagem"
        dtgAutos_Coluna_indImagem.Nivel = 0
        dtgAutos_Coluna_indImagem.Ordenavel = True
        dtgAutos_Coluna_indImagem.ReadOnly = True
        dtgAutos_Coluna_indImagem.Somatorio = False
        dtgAutos_Coluna_indImagem.Tabela_Dominio = ""
        dtgAutos_Coluna_indImagem.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        dtgAutos_Coluna_indImagem.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtgAutos_Coluna_indImagem.Visible = True
        dtgAutos_Coluna_indImagem.Width = 100
        Me.dtgAutos.Colunas.AddRange(New JalsaRia.ColunaED() {dtgAutos_Coluna_nroIntAuto, dtgAutos_Coluna_nsuAinfr, dtgAutos_Coluna_dthInfracao, dtgAutos_Coluna_idAgente, dtgAutos_Coluna_placaVeic, dtgAutos_Coluna_codInfr, dtgAutos_Coluna_indSituacao, dtgAutos_Coluna_indImagem})
        Me.dtgAutos.ContadorPlural = "itens listados"
        Me.dtgAutos.ContadorSingular = "item listado"
        Me.dtgAutos.Dialogo = False
        Me.dtgAutos.GridLines = False
        Me.dtgAutos.InfoStatus = ""
        Me.dtgAutos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgAutos.LinhaColunaBaseZERO = True
        Me.dtgAutos.ListaDragImage = Nothing
        Me.dtgAutos.Location = New System.Drawing.Point(0, 6)
        Me.dtgAutos.MultiSelect = False
        Me.dtgAutos.Name = "dtgAutos"
        Me.dtgAutos.SelecaoDesabilitada = False
        Me.dtgAutos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgAutos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgAutos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgAutos.Size = New System.Drawing.Size(879, 425)
        Me.dtgAutos.BarraStatus = True
        Me.dtgAutos.TabIndex = 4
        Me.dtgAutos.TotalizacaoAtiva = False
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Location = New System.Drawing.Point(459, 252)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(75, 25)
        Me.cmdSalvar.TabIndex = 21
        Me.cmdSalvar.Text = "Salvar"
        Me.cmdSalvar.UseVisualStyleBackColor = True
        '
        'cmdFechar
        '
        Me.cmdFechar.Location = New System.Drawing.Point(540, 252)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(75, 25)
        Me.cmdFechar.TabIndex = 22
        Me.cmdFechar.Text = "Fechar"
        Me.cmdFechar.UseVisualStyleBackColor = True
        '
        'FrmLoteAITAutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(900, 477)
        Me.Controls.Add(Me.tabLote)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(735, 430)
        Me.Name = "FrmLoteAITAutos"
        Me.Text = "Análise do Lote"
        Me.tabLote.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnLote.ResumeLayout(False)
        Me.pnLote.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgAutos As System.Windows.Forms.ImageList
    Friend WithEvents tabLote As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pnLote As System.Windows.Forms.Panel
    Friend WithEvents lblOperUltFinal As System.Windows.Forms.Label
    Friend WithEvents lblFinPor As System.Windows.Forms.Label
    Friend WithEvents lblOperUltAbert As System.Windows.Forms.Label
    Friend WithEvents lblAbrPor As System.Windows.Forms.Label
    Friend WithEvents lblOperIniAval As System.Windows.Forms.Label
    Friend WithEvents lblIniAval As System.Windows.Forms.Label
    Friend WithEvents lblQtdAitAval As System.Windows.Forms.Label
    Friend WithEvents lblQtdAit As System.Windows.Forms.Label
    Friend WithEvents lblBloqueio As System.Windows.Forms.Label
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents lblNroEquip As System.Windows.Forms.Label
    Friend WithEvents lblSitLote As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents dtgAutos As JalsaRia.prLista
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents lblObs As System.Windows.Forms.Label
    Friend WithEvents cmdSalvar As System.Windows.Forms.Button
    Friend WithEvents cmdFechar As System.Windows.Forms.Button
End Class
