<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPassoValidacao
    Inherits PRInfraStr.Controls.Wizards.prBaseWizard

    'UserControl overrides dispose to clean up the component list.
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
        Dim prDgdValidacao_selecionar As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim prDgdValidacao_numSerie As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim prDgdValidacao_obs As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPassoValidacao))
        Me.prDgdValidacao = New PRInfraStr.Controls.Listas.prDataGrid
        Me.prgProgresso = New System.Windows.Forms.ProgressBar
        Me.prDthFim = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prDthInicio = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prOAT = New PRInfraStr.Controls.Gerais.prMask
        Me.prValidandoLabel = New PRInfraStr.Controls.Gerais.prMask
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.SuspendLayout()
        '
        'prDgdValidacao
        '
        Me.prDgdValidacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prDgdValidacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDgdValidacao.BarraCriteriosAltura = 88
        Me.prDgdValidacao.BarraCriteriosAtiva = False
        Me.prDgdValidacao.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDgdValidacao.BarraCriteriosInfoMsg = ""
        Me.prDgdValidacao.BarraCriteriosSSTab = Nothing
        Me.prDgdValidacao.BotaoDetalhesAlturaBotao = 23
        Me.prDgdValidacao.BotaoDetalhesGerarBotao = True
        Me.prDgdValidacao.BotaoDetalhesTitulo = "Detalhes..."
        Me.prDgdValidacao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prDgdValidacao.BotaoDetalhesToolTip = "Detalhes"
        Me.prDgdValidacao.BotaoDetalhesVisible = False
        Me.prDgdValidacao.BotaoEditarAlturaBotao = 23
        Me.prDgdValidacao.BotaoEditarGerarBotao = True
        Me.prDgdValidacao.BotaoEditarTitulo = "Editar..."
        Me.prDgdValidacao.BotaoEditarTituloBotao = "Editar..."
        Me.prDgdValidacao.BotaoEditarToolTip = "Editar"
        Me.prDgdValidacao.BotaoEditarVisible = False
        Me.prDgdValidacao.BotaoEliminar = False
        Me.prDgdValidacao.BotaoExcluirAlturaBotao = 23
        Me.prDgdValidacao.BotaoExcluirGerarBotao = True
        Me.prDgdValidacao.BotaoExcluirTitulo = "Excluir"
        Me.prDgdValidacao.BotaoExcluirTituloBotao = "Excluir"
        Me.prDgdValidacao.BotaoExcluirToolTip = "Excluir"
        Me.prDgdValidacao.BotaoExcluirVisible = False
        Me.prDgdValidacao.BotaoImprimirEnabled = False
        Me.prDgdValidacao.BotaoImprimirText = "Imprimir"
        Me.prDgdValidacao.BotaoImprimirVisible = False
        Me.prDgdValidacao.BotaoLimparVisible = True
        Me.prDgdValidacao.BotaoLocalizarDefault = True
        Me.prDgdValidacao.BotaoLocalizarEnabled = True
        Me.prDgdValidacao.BotaoLocalizarText = "Localizar"
        Me.prDgdValidacao.BotaoLocalizarVisible = True
        Me.prDgdValidacao.BotaoMovBaixo = True
        Me.prDgdValidacao.BotaoMovCima = True
        Me.prDgdValidacao.BotaoNovoAlturaBotao = 23
        Me.prDgdValidacao.BotaoNovoGerarBotao = True
        Me.prDgdValidacao.BotaoNovoTitulo = "Novo..."
        Me.prDgdValidacao.BotaoNovoTituloBotao = "Novo..."
        Me.prDgdValidacao.BotaoNovoToolTip = "Novo"
        Me.prDgdValidacao.BotaoNovoVisible = False
        Me.prDgdValidacao.BotaoOkEnabled = True
        Me.prDgdValidacao.BotaoOkTitulo = "OK"
        Me.prDgdValidacao.BotaoRecolherVisible = True
        Me.prDgdValidacao.BotaoRodapeEnabled = True
        Me.prDgdValidacao.BotaoRodapeText = "Mais"
        Me.prDgdValidacao.BotaoRodapeVisible = False
        Me.prDgdValidacao.BotoesAlinharAoTopoDoGrid = True
        Me.prDgdValidacao.BotoesFecharAjuda = True
        Me.prDgdValidacao.BotoesLaterais = False
        Me.prDgdValidacao.BotoesMovimentoItens = CType(0, PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.prDgdValidacao.CabecalhoMultiLinha = False
        Me.prDgdValidacao.CancelaImpressao = False
        Me.prDgdValidacao.CheckBoxes = False
        Me.prDgdValidacao.ColumnHeadersVisible = True
        prDgdValidacao_selecionar.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prDgdValidacao_selecionar.ColunaFinal = -1
        prDgdValidacao_selecionar.ColunaInicial = -1
        prDgdValidacao_selecionar.ColunaPai = ""
        prDgdValidacao_selecionar.DataPropertyName = ""
        prDgdValidacao_selecionar.HeaderText = ""
        prDgdValidacao_selecionar.Historico_PRCombos = ""
        prDgdValidacao_selecionar.Mascara = ""
        prDgdValidacao_selecionar.Mostrar_Codigo_Dominio = False
        prDgdValidacao_selecionar.Name = "selecionar"
        prDgdValidacao_selecionar.Nivel = 0
        prDgdValidacao_selecionar.Ordenavel = True
        prDgdValidacao_selecionar.ReadOnly = True
        prDgdValidacao_selecionar.Somatorio = False
        prDgdValidacao_selecionar.Tabela_Dominio = ""
        prDgdValidacao_selecionar.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.etNenhum
        prDgdValidacao_selecionar.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.etCheckBox
        prDgdValidacao_selecionar.Visible = False
        prDgdValidacao_selecionar.Width = 25
        prDgdValidacao_numSerie.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prDgdValidacao_numSerie.ColunaFinal = -1
        prDgdValidacao_numSerie.ColunaInicial = -1
        prDgdValidacao_numSerie.ColunaPai = ""
        prDgdValidacao_numSerie.DataPropertyName = "NsuAinfr"
        prDgdValidacao_numSerie.HeaderText = "Número de Série"
        prDgdValidacao_numSerie.Historico_PRCombos = ""
        prDgdValidacao_numSerie.Mascara = ""
        prDgdValidacao_numSerie.Mostrar_Codigo_Dominio = False
        prDgdValidacao_numSerie.Name = "numSerie"
        prDgdValidacao_numSerie.Nivel = 0
        prDgdValidacao_numSerie.Ordenavel = True
        prDgdValidacao_numSerie.ReadOnly = True
        prDgdValidacao_numSerie.Somatorio = False
        prDgdValidacao_numSerie.Tabela_Dominio = ""
        prDgdValidacao_numSerie.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.etNenhum
        prDgdValidacao_numSerie.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.etString
        prDgdValidacao_numSerie.Visible = True
        prDgdValidacao_numSerie.Width = 150
        prDgdValidacao_obs.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prDgdValidacao_obs.ColunaFinal = -1
        prDgdValidacao_obs.ColunaInicial = -1
        prDgdValidacao_obs.ColunaPai = ""
        prDgdValidacao_obs.DataPropertyName = ""
        prDgdValidacao_obs.HeaderText = "Observação"
        prDgdValidacao_obs.Historico_PRCombos = ""
        prDgdValidacao_obs.Mascara = ""
        prDgdValidacao_obs.Mostrar_Codigo_Dominio = False
        prDgdValidacao_obs.Name = "obs"
        prDgdValidacao_obs.Nivel = 0
        prDgdValidacao_obs.Ordenavel = True
        prDgdValidacao_obs.ReadOnly = True
        prDgdValidacao_obs.Somatorio = False
        prDgdValidacao_obs.Tabela_Dominio = ""
        prDgdValidacao_obs.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.etNenhum
        prDgdValidacao_obs.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.etString
        prDgdValidacao_obs.Visible = True
        prDgdValidacao_obs.Width = 380
        Me.prDgdValidacao.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {prDgdValidacao_selecionar, prDgdValidacao_numSerie, prDgdValidacao_obs})
        Me.prDgdValidacao.ContadorPlural = "itens listados"
        Me.prDgdValidacao.ContadorSingular = "item listado"
        Me.prDgdValidacao.Dialogo = False
        Me.prDgdValidacao.GridLines = False
        Me.prDgdValidacao.InfoStatus = ""
        Me.prDgdValidacao.LaguraBotoesLaterais = CType(75, PRInfraStr.Controls.Listas.enLarguraBotoesLaterais)
        Me.prDgdValidacao.LinhaColunaBaseZERO = True
        Me.prDgdValidacao.ListaDragImage = Nothing
        Me.prDgdValidacao.Location = New System.Drawing.Point(3, 96)
        Me.prDgdValidacao.MargemLateralExterna = 7
        Me.prDgdValidacao.MargemVerticalExterna = 3
        Me.prDgdValidacao.MultiSelect = True
        Me.prDgdValidacao.Name = "prDgdValidacao"
        Me.prDgdValidacao.NaoSelecionar = False
        Me.prDgdValidacao.NiveisTreeView = ""
        Me.prDgdValidacao.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.vdoRetrato
        Me.prDgdValidacao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prDgdValidacao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prDgdValidacao.PermitirOrdenacaoPorColuna = True
        Me.prDgdValidacao.PodeCopiar = True
        Me.prDgdValidacao.ReadOnly = False
        Me.prDgdValidacao.Size = New System.Drawing.Size(582, 280)
        Me.prDgdValidacao.SmallIcons = Nothing
        Me.prDgdValidacao.StatusBarVisible = True
        Me.prDgdValidacao.TabIndex = 0
        Me.prDgdValidacao.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.vsCompleta
        Me.prDgdValidacao.TituloItemTreeView = ""
        Me.prDgdValidacao.ToolTipText = ""
        Me.prDgdValidacao.TotalizacaoAtiva = False
        Me.prDgdValidacao.VisualizacaoListaArvore = False
        '
        'prgProgresso
        '
        Me.prgProgresso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgProgresso.Location = New System.Drawing.Point(6, 67)
        Me.prgProgresso.Name = "prgProgresso"
        Me.prgProgresso.Size = New System.Drawing.Size(573, 23)
        Me.prgProgresso.TabIndex = 1
        '
        'prDthFim
        '
        Me.prDthFim.AutoTab = False
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDthFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthFim.LabelText = "até"
        Me.prDthFim.LeftControl = 25
        Me.prDthFim.Location = New System.Drawing.Point(173, 29)
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = True
        Me.prDthFim.Obrigatorio = False
        Me.prDthFim.ReadOnly = True
        Me.prDthFim.SelTextNoFoco = False
        Me.prDthFim.Size = New System.Drawing.Size(79, 20)
        Me.prDthFim.TabIndex = 11
        Me.prDthFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthFim.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.tpData
        Me.prDthFim.ToolTipText = ""
        '
        'prDthInicio
        '
        Me.prDthInicio.AutoTab = False
        Me.prDthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prDthInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthInicio.LabelText = "Data da Infração: de"
        Me.prDthInicio.LeftControl = 110
        Me.prDthInicio.Location = New System.Drawing.Point(3, 29)
        Me.prDthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicio.Name = "prDthInicio"
        Me.prDthInicio.NoBorderReadOnly = True
        Me.prDthInicio.Obrigatorio = False
        Me.prDthInicio.ReadOnly = True
        Me.prDthInicio.SelTextNoFoco = False
        Me.prDthInicio.Size = New System.Drawing.Size(164, 20)
        Me.prDthInicio.TabIndex = 10
        Me.prDthInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthInicio.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.tpData
        Me.prDthInicio.ToolTipText = ""
        '
        'prOAT
        '
        Me.prOAT.AcceptsReturn = False
        Me.prOAT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOAT.CaracteresAceitos = ""
        Me.prOAT.CaracteresNaoAceitos = ""
        Me.prOAT.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prOAT.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prOAT.LabelText = "Órgão Autuador:"
        Me.prOAT.LeftControl = 110
        Me.prOAT.Location = New System.Drawing.Point(3, 3)
        Me.prOAT.Mask = ""
        Me.prOAT.MaxLength = 0
        Me.prOAT.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOAT.Multiline = False
        Me.prOAT.Name = "prOAT"
        Me.prOAT.NoBorderReadOnly = True
        Me.prOAT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prOAT.ReadOnly = True
        Me.prOAT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOAT.SelTextNoFoco = False
        Me.prOAT.Size = New System.Drawing.Size(579, 20)
        Me.prOAT.SomenteMaiusculas = True
        Me.prOAT.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.tabMaiusculas
        Me.prOAT.TabIndex = 9
        Me.prOAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prOAT.TextMask = ""
        Me.prOAT.Tipo = PRInfraStr.Controls.TipoDigitacao.psAlfaNumericoMaiusculo
        Me.prOAT.ToolTipText = ""
        '
        'prValidandoLabel
        '
        Me.prValidandoLabel.AcceptsReturn = False
        Me.prValidandoLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prValidandoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValidandoLabel.CaracteresAceitos = ""
        Me.prValidandoLabel.CaracteresNaoAceitos = ""
        Me.prValidandoLabel.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prValidandoLabel.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.prValidandoLabel.LabelText = ""
        Me.prValidandoLabel.LeftControl = 0
        Me.prValidandoLabel.Location = New System.Drawing.Point(379, 42)
        Me.prValidandoLabel.Mask = ""
        Me.prValidandoLabel.MaxLength = 0
        Me.prValidandoLabel.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prValidandoLabel.Multiline = False
        Me.prValidandoLabel.Name = "prValidandoLabel"
        Me.prValidandoLabel.NoBorderReadOnly = True
        Me.prValidandoLabel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prValidandoLabel.ReadOnly = True
        Me.prValidandoLabel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prValidandoLabel.SelTextNoFoco = False
        Me.prValidandoLabel.Size = New System.Drawing.Size(200, 20)
        Me.prValidandoLabel.SomenteMaiusculas = True
        Me.prValidandoLabel.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.tabMaiusculas
        Me.prValidandoLabel.TabIndex = 12
        Me.prValidandoLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prValidandoLabel.TextMask = ""
        Me.prValidandoLabel.Tipo = PRInfraStr.Controls.TipoDigitacao.psAlfaNumericoMaiusculo
        Me.prValidandoLabel.ToolTipText = ""
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "certo")
        Me.ImageList1.Images.SetKeyName(1, "errado")
        '
        'BackgroundWorker1
        '
        '
        'UCPassoValidacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prValidandoLabel)
        Me.Controls.Add(Me.prDthFim)
        Me.Controls.Add(Me.prDthInicio)
        Me.Controls.Add(Me.prOAT)
        Me.Controls.Add(Me.prgProgresso)
        Me.Controls.Add(Me.prDgdValidacao)
        Me.Name = "UCPassoValidacao"
        Me.Size = New System.Drawing.Size(585, 379)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDgdValidacao As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents prgProgresso As System.Windows.Forms.ProgressBar
    Friend WithEvents prDthFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prDthInicio As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prOAT As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prValidandoLabel As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

End Class
