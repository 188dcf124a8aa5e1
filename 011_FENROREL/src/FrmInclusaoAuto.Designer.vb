<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInclusaoAuto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInclusaoAuto))
        Dim ItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ItemMenu3 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim PrColuna1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrColuna2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrColuna3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim PrColuna4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.imglstCertoErrado = New System.Windows.Forms.ImageList(Me.components)
        Me.bgwInclusao = New System.ComponentModel.BackgroundWorker()
        Me.prgInclusao = New System.Windows.Forms.ProgressBar()
        Me.prValidandoLabel = New JalsaRia.prTextBox()
        Me.dtgAutos = New JalsaRia.prLista()
        Me.SuspendLayout()
        '
        'imglstCertoErrado
        '
        Me.imglstCertoErrado.ImageStream = CType(resources.GetObject("imglstCertoErrado.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imglstCertoErrado.TransparentColor = System.Drawing.Color.Transparent
        '
        'prgInclusao
        '
        Me.prgInclusao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgInclusao.Location = New System.Drawing.Point(7, 25)
        Me.prgInclusao.Name = "prgInclusao"
        Me.prgInclusao.Size = New System.Drawing.Size(664, 23)
        Me.prgInclusao.TabIndex = 1
        '
        'prValidandoLabel
        '
        Me.prValidandoLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prValidandoLabel.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValidandoLabel.TabelaAceitos = ""
        Me.prValidandoLabel.TabelaNaoAceitos = ""
        Me.prValidandoLabel.LabelText = ""
        Me.prValidandoLabel.LeftControl = 0
        Me.prValidandoLabel.Location = New System.Drawing.Point(472, 8)
        Me.prValidandoLabel.Mask = ""
        Me.prValidandoLabel.MaxLength = 0
        Me.prValidandoLabel.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prValidandoLabel.Multiline = False
        Me.prValidandoLabel.Name = "prValidandoLabel"
        Me.prValidandoLabel.NoBorderReadOnly = True
        Me.prValidandoLabel.ReadOnly = True
        Me.prValidandoLabel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prValidandoLabel.Size = New System.Drawing.Size(199, 20)
        Me.prValidandoLabel.SomenteMaiusculas = True
        Me.prValidandoLabel.UsarAceitosNaoAceitos = False
        Me.prValidandoLabel.TabIndex = 13
        Me.prValidandoLabel.Tipo = JalsaRia.prTextBase.enTipo.Alfabetico
        '
        'dtgAutos
        '
        Me.dtgAutos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgAutos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgAutos.AlturaCriterio = 88
        Me.dtgAutos.TemCriterios = False
        Me.dtgAutos.BarraCriteriosInfoMsg = ""
        Me.dtgAutos.BarraCriteriosSSTab = Nothing
        Me.dtgAutos.BotaoDetalhesAlturaBotao = 23
        Me.dtgAutos.BotaoDetalhesGerarBotao = True
        Me.dtgAutos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgAutos.BotaoDetalhesVisible = True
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
        Me.dtgAutos.BotaoImprimirVisible = True
        Me.dtgAutos.BotaoLimparVisible = True
        Me.dtgAutos.BotaoLocalizarDefault = True
        Me.dtgAutos.BotaoLocalizarEnable = True
        Me.dtgAutos.BotaoLocalizarText = "Localizar"
        Me.dtgAutos.BotaoLocalizarVisible = True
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
        Me.dtgAutos.BotoesFecharAjuda = False
        Me.dtgAutos.BotoesLaterais = True
        Me.dtgAutos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgAutos.CabecalhoMultiLinha = False
        Me.dtgAutos.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuPRLObjIniciar"
        ItemMenu1.Nome = "mnuPRLObjIniciar"
        ItemMenu1.TemPermissao = True
        ItemMenu1.Titulo = "Iniciar"
        ItemMenu1.TituloBotao = "Iniciar"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 40
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "mnuPRLObjAutorizarConsistente"
        ItemMenu2.Nome = "mnuPRLObjAutorizarConsistente"
        ItemMenu2.TemPermissao = True
        ItemMenu2.Titulo = "Incluir Consistente"
        ItemMenu2.TituloBotao = "Incluir<br>Consistente"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        ItemMenu3.AlturaBotao = 40
        ItemMenu3.BeginGroup = False
        ItemMenu3.Checked = False
        ItemMenu3.DefaultDblClick = False
        ItemMenu3.Enabled = True
        ItemMenu3.GerarBotao = True
        ItemMenu3.Icone = Nothing
        ItemMenu3.ItemMenuPai = ""
        ItemMenu3.Name = "mnuPRLObjAnular"
        ItemMenu3.Nome = "mnuPRLObjAnular"
        ItemMenu3.TemPermissao = True
        ItemMenu3.Titulo = "Incluir Anulado"
        ItemMenu3.TituloBotao = "Incluir<br>Anulado"
        ItemMenu3.ToolTip = ""
        ItemMenu3.TransacoesAssociadas = ""
        ItemMenu3.Visible = True
        Me.dtgAutos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {ItemMenu1, ItemMenu2, ItemMenu3})
        Me.dtgAutos.CabecalhoColunasVisivel = True
        PrColuna1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrColuna1.ColunaFinal = -1
        PrColuna1.ColunaInicial = -1
        PrColuna1.ColunaPai = ""
        PrColuna1.DataPropertyName = "nsuAinfr"
        PrColuna1.HeaderText = "Nº de Série"
        PrColuna1.Historico_PRCombos = ""
        PrColuna1.Mascara = ""
        PrColuna1.Mostrar_Codigo_Dominio = False
        PrColuna1.Name = "nsuAinfr"
        PrColuna1.Nivel = 0
        PrColuna1.Ordenavel = True
        PrColuna1.ReadOnly = True
        PrColuna1.Somatorio = False
        PrColuna1.Tabela_Dominio = ""
        PrColuna1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrColuna1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrColuna1.Visible = True
        PrColuna1.Width = 150
        PrColuna2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrColuna2.ColunaFinal = -1
        PrColuna2.ColunaInicial = -1
        PrColuna2.ColunaPai = ""
        PrColuna2.DataPropertyName = ""
        PrColuna2.HeaderText = "Resultado"
        PrColuna2.Historico_PRCombos = ""
        PrColuna2.Mascara = ""
        PrColuna2.Mostrar_Codigo_Dominio = False
        PrColuna2.Name = "resultado"
        PrColuna2.Nivel = 0
        PrColuna2.Ordenavel = True
        PrColuna2.ReadOnly = True
        PrColuna2.Somatorio = False
        PrColuna2.Tabela_Dominio = ""
        PrColuna2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrColuna2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrColuna2.Visible = True
        PrColuna2.Width = 300
        PrColuna3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrColuna3.ColunaFinal = -1
        PrColuna3.ColunaInicial = -1
        PrColuna3.ColunaPai = ""
        PrColuna3.DataPropertyName = ""
        PrColuna3.HeaderText = "indAviso"
        PrColuna3.Historico_PRCombos = ""
        PrColuna3.Mascara = ""
        PrColuna3.Mostrar_Codigo_Dominio = False
        PrColuna3.Name = "indAviso"
        PrColuna3.Nivel = 0
        PrColuna3.Ordenavel = True
        PrColuna3.ReadOnly = True
        PrColuna3.Somatorio = False
        PrColuna3.Tabela_Dominio = ""
        PrColuna3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrColuna3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrColuna3.Visible = False
        PrColuna3.Width = 100
        PrColuna4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrColuna4.ColunaFinal = -1
        PrColuna4.ColunaInicial = -1
        PrColuna4.ColunaPai = ""
        PrColuna4.DataPropertyName = ""
        PrColuna4.HeaderText = "motivoAnu"
        PrColuna4.Historico_PRCombos = ""
        PrColuna4.Mascara = ""
        PrColuna4.Mostrar_Codigo_Dominio = False
        PrColuna4.Name = "motivoAnu"
        PrColuna4.Nivel = 0
        PrColuna4.Ordenavel = True
        PrColuna4.ReadOnly = True
        PrColuna4.Somatorio = False
        PrColuna4.Tabela_Dominio = ""
        PrColuna4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PrColuna4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PrColuna4.Visible = False
        PrColuna4.Width = 100
        Me.dtgAutos.Colunas.AddRange(New JalsaRia.ColunaED() {PrColuna1, PrColuna2, PrColuna3, PrColuna4})
        Me.dtgAutos.ContadorPlural = "itens listados"
        Me.dtgAutos.ContadorSingular = "item listado"
        Me.dtgAutos.Dialogo = False
        Me.dtgAutos.GridLines = False
        Me.dtgAutos.InfoStatus = ""
        Me.dtgAutos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgAutos.LinhaColunaBaseZERO = True
        Me.dtgAutos.ListaDragImage = Nothing
        Me.dtgAutos.Location = New System.Drawing.Point(0, 54)
        Me.dtgAutos.MultiSelect = True
        Me.dtgAutos.Name = "dtgAutos"
        Me.dtgAutos.SelecaoDesabilitada = False
        Me.dtgAutos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.dtgAutos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgAutos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgAutos.Size = New System.Drawing.Size(759, 305)
        Me.dtgAutos.BarraStatus = True
        Me.dtgAutos.TabIndex = 0
        Me.dtgAutos.TotalizacaoAtiva = False
        '
        'FrmInclusaoAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 359)
        Me.Controls.Add(Me.prValidandoLabel)
        Me.Controls.Add(Me.prgInclusao)
        Me.Controls.Add(Me.dtgAutos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(639, 336)
        Me.Name = "FrmInclusaoAuto"
        Me.Text = "Inclusão de Autos de Infração de Trânsito"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgAutos As JalsaRia.prLista
    Friend WithEvents imglstCertoErrado As System.Windows.Forms.ImageList
    Friend WithEvents bgwInclusao As System.ComponentModel.BackgroundWorker
    Friend WithEvents prgInclusao As System.Windows.Forms.ProgressBar
    Friend WithEvents prValidandoLabel As JalsaRia.prTextBox
End Class
