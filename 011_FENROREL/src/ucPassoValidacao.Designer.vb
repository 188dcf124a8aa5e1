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
        Dim prDgdValidacao_selecionar As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prDgdValidacao_numSerie As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prDgdValidacao_obs As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPassoValidacao))
        Me.prDgdValidacao = New JalsaRia.prLista
        Me.prgProgresso = New System.Windows.Forms.ProgressBar
        Me.prDthFim = New JalsaRia.prDataHora
        Me.prDthInicio = New JalsaRia.prDataHora
        Me.prOAT = New JalsaRia.prTextBox
        Me.prValidandoLabel = New JalsaRia.prTextBox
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
        Me.prDgdValidacao.AlturaCriterio = 88
        Me.prDgdValidacao.TemCriterios = False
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
        Me.prDgdValidacao.BotaoExcluirAlturaBotao = 23
        Me.prDgdValidacao.BotaoExcluirGerarBotao = True
        Me.prDgdValidacao.BotaoExcluirTitulo = "Excluir"
        Me.prDgdValidacao.BotaoExcluirTituloBotao = "Excluir"
        Me.prDgdValidacao.BotaoExcluirToolTip = "Excluir"
        Me.prDgdValidacao.BotaoExcluirVisible = False
        Me.prDgdValidacao.BotaoImprimirEnable = False
        Me.prDgdValidacao.BotaoImprimirText = "Imprimir"
        Me.prDgdValidacao.BotaoImprimirVisible = False
        Me.prDgdValidacao.BotaoLimparVisible = True
        Me.prDgdValidacao.BotaoLocalizarDefault = True
        Me.prDgdValidacao.BotaoLocalizarEnable = True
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
        Me.prDgdValidacao.BotaoRodapeEnable = True
        Me.prDgdValidacao.BotaoRodapeText = "Mais"
        Me.prDgdValidacao.BotaoRodapeVisible = False
        Me.prDgdValidacao.BotoesAlinharAoTopoDoGrid = True
        Me.prDgdValidacao.BotoesFecharAjuda = True
        Me.prDgdValidacao.BotoesLaterais = False
        Me.prDgdValidacao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prDgdValidacao.CabecalhoMultiLinha = False
        Me.prDgdValidacao.CheckBoxes = False
        Me.prDgdValidacao.CabecalhoColunasVisivel = True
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
        prDgdValidacao_selecionar.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prDgdValidacao_selecionar.Type = JalsaRia.BaseColunaED.enTypeColunm.CheckBox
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
        prDgdValidacao_numSerie.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prDgdValidacao_numSerie.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        prDgdValidacao_obs.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prDgdValidacao_obs.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prDgdValidacao_obs.Visible = True
        prDgdValidacao_obs.Width = 380
        Me.prDgdValidacao.Colunas.AddRange(New JalsaRia.ColunaED() {prDgdValidacao_selecionar, prDgdValidacao_numSerie, prDgdValidacao_obs})
        Me.prDgdValidacao.ContadorPlural = "itens listados"
        Me.prDgdValidacao.ContadorSingular = "item listado"
        Me.prDgdValidacao.Dialogo = False
        Me.prDgdValidacao.GridLines = False
        Me.prDgdValidacao.InfoStatus = ""
        Me.prDgdValidacao.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prDgdValidacao.LinhaColunaBaseZERO = True
        Me.prDgdValidacao.ListaDragImage = Nothing
        Me.prDgdValidacao.Location = New System.Drawing.Point(3, 96)
        Me.prDgdValidacao.MultiSelect = True
        Me.prDgdValidacao.Name = "prDgdValidacao"
        Me.prDgdValidacao.SelecaoDesabilitada = False
        Me.prDgdValidacao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prDgdValidacao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prDgdValidacao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prDgdValidacao.Size = New System.Drawing.Size(582, 280)
        Me.prDgdValidacao.BarraStatus = True
        Me.prDgdValidacao.TabIndex = 0
        Me.prDgdValidacao.TotalizacaoAtiva = False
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
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.LabelText = "até"
        Me.prDthFim.LeftControl = 25
        Me.prDthFim.Location = New System.Drawing.Point(173, 29)
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = True
        Me.prDthFim.ValorObrigatorio = False
        Me.prDthFim.ReadOnly = True
        Me.prDthFim.Size = New System.Drawing.Size(79, 20)
        Me.prDthFim.TabIndex = 11
        Me.prDthFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDthInicio
        '
        Me.prDthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.LabelText = "Data da Infração: de"
        Me.prDthInicio.LeftControl = 110
        Me.prDthInicio.Location = New System.Drawing.Point(3, 29)
        Me.prDthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInicio.Name = "prDthInicio"
        Me.prDthInicio.NoBorderReadOnly = True
        Me.prDthInicio.ValorObrigatorio = False
        Me.prDthInicio.ReadOnly = True
        Me.prDthInicio.Size = New System.Drawing.Size(164, 20)
        Me.prDthInicio.TabIndex = 10
        Me.prDthInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prOAT
        '
        Me.prOAT.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOAT.TabelaAceitos = ""
        Me.prOAT.TabelaNaoAceitos = ""
        Me.prOAT.LabelText = "Órgão Autuador:"
        Me.prOAT.LeftControl = 110
        Me.prOAT.Location = New System.Drawing.Point(3, 3)
        Me.prOAT.Mask = ""
        Me.prOAT.MaxLength = 0
        Me.prOAT.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOAT.Multiline = False
        Me.prOAT.Name = "prOAT"
        Me.prOAT.NoBorderReadOnly = True
        Me.prOAT.ReadOnly = True
        Me.prOAT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOAT.Size = New System.Drawing.Size(579, 20)
        Me.prOAT.SomenteMaiusculas = True
        Me.prOAT.UsarAceitosNaoAceitos = False
        Me.prOAT.TabIndex = 9
        Me.prOAT.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prValidandoLabel
        '
        Me.prValidandoLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prValidandoLabel.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prValidandoLabel.TabelaAceitos = ""
        Me.prValidandoLabel.TabelaNaoAceitos = ""
        Me.prValidandoLabel.LabelText = ""
        Me.prValidandoLabel.LeftControl = 0
        Me.prValidandoLabel.Location = New System.Drawing.Point(379, 42)
        Me.prValidandoLabel.Mask = ""
        Me.prValidandoLabel.MaxLength = 0
        Me.prValidandoLabel.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prValidandoLabel.Multiline = False
        Me.prValidandoLabel.Name = "prValidandoLabel"
        Me.prValidandoLabel.NoBorderReadOnly = True
        Me.prValidandoLabel.ReadOnly = True
        Me.prValidandoLabel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prValidandoLabel.Size = New System.Drawing.Size(200, 20)
        Me.prValidandoLabel.SomenteMaiusculas = True
        Me.prValidandoLabel.UsarAceitosNaoAceitos = False
        Me.prValidandoLabel.TabIndex = 12
        Me.prValidandoLabel.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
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
    Friend WithEvents prDgdValidacao As JalsaRia.prLista
    Friend WithEvents prgProgresso As System.Windows.Forms.ProgressBar
    Friend WithEvents prDthFim As JalsaRia.prDataHora
    Friend WithEvents prDthInicio As JalsaRia.prDataHora
    Friend WithEvents prOAT As JalsaRia.prTextBox
    Friend WithEvents prValidandoLabel As JalsaRia.prTextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

End Class
