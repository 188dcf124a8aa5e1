<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPassoSelecao
    Inherits PRInfraStr.Controls.Wizards.prBaseWizard

    'UserControl esta substituindo Dispose para limpar a lista de componentes.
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
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED6 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED7 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED8 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Me.prDtgSelecao = New PRInfraStr.Controls.Listas.prDataGrid()
        Me.prOAT = New PRInfraStr.Controls.Gerais.prMask()
        Me.prDthFim = New PRInfraStr.Controls.Gerais.prDataHora()
        Me.prDthInicio = New PRInfraStr.Controls.Gerais.prDataHora()
        Me.SuspendLayout()
        '
        'prDtgSelecao
        '
        Me.prDtgSelecao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prDtgSelecao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtgSelecao.BarraCriteriosAltura = 88
        Me.prDtgSelecao.BarraCriteriosAtiva = False
        Me.prDtgSelecao.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtgSelecao.BarraCriteriosInfoMsg = ""
        Me.prDtgSelecao.BarraCriteriosSSTab = Nothing
        Me.prDtgSelecao.BotaoDetalhesAlturaBotao = 23
        Me.prDtgSelecao.BotaoDetalhesGerarBotao = True
        Me.prDtgSelecao.BotaoDetalhesTitulo = "Detalhes..."
        Me.prDtgSelecao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prDtgSelecao.BotaoDetalhesToolTip = "Detalhes"
        Me.prDtgSelecao.BotaoDetalhesVisible = False
        Me.prDtgSelecao.BotaoEditarAlturaBotao = 23
        Me.prDtgSelecao.BotaoEditarGerarBotao = True
        Me.prDtgSelecao.BotaoEditarTitulo = "Editar..."
        Me.prDtgSelecao.BotaoEditarTituloBotao = "Editar..."
        Me.prDtgSelecao.BotaoEditarToolTip = "Editar"
        Me.prDtgSelecao.BotaoEditarVisible = False
        Me.prDtgSelecao.BotaoEliminar = False
        Me.prDtgSelecao.BotaoExcluirAlturaBotao = 23
        Me.prDtgSelecao.BotaoExcluirGerarBotao = True
        Me.prDtgSelecao.BotaoExcluirTitulo = "Excluir"
        Me.prDtgSelecao.BotaoExcluirTituloBotao = "Excluir"
        Me.prDtgSelecao.BotaoExcluirToolTip = "Excluir"
        Me.prDtgSelecao.BotaoExcluirVisible = False
        Me.prDtgSelecao.BotaoImprimirEnabled = False
        Me.prDtgSelecao.BotaoImprimirText = "Imprimir"
        Me.prDtgSelecao.BotaoImprimirVisible = False
        Me.prDtgSelecao.BotaoLimparVisible = True
        Me.prDtgSelecao.BotaoLocalizarDefault = True
        Me.prDtgSelecao.BotaoLocalizarEnabled = True
        Me.prDtgSelecao.BotaoLocalizarText = "Localizar"
        Me.prDtgSelecao.BotaoLocalizarVisible = True
        Me.prDtgSelecao.BotaoMovBaixo = True
        Me.prDtgSelecao.BotaoMovCima = True
        Me.prDtgSelecao.BotaoNovoAlturaBotao = 23
        Me.prDtgSelecao.BotaoNovoGerarBotao = True
        Me.prDtgSelecao.BotaoNovoTitulo = "Novo..."
        Me.prDtgSelecao.BotaoNovoTituloBotao = "Novo..."
        Me.prDtgSelecao.BotaoNovoToolTip = "Novo"
        Me.prDtgSelecao.BotaoNovoVisible = False
        Me.prDtgSelecao.BotaoOkEnabled = True
        Me.prDtgSelecao.BotaoOkTitulo = "OK"
        Me.prDtgSelecao.BotaoRecolherVisible = True
        Me.prDtgSelecao.BotaoRodapeEnabled = True
        Me.prDtgSelecao.BotaoRodapeText = "Mais"
        Me.prDtgSelecao.BotaoRodapeVisible = False
        Me.prDtgSelecao.BotoesAlinharAoTopoDoGrid = True
        Me.prDtgSelecao.BotoesFecharAjuda = True
        Me.prDtgSelecao.BotoesLaterais = False
        Me.prDtgSelecao.BotoesMovimentoItens = CType(0, PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.prDtgSelecao.CabecalhoMultiLinha = False
        Me.prDtgSelecao.CancelaImpressao = False
        Me.prDtgSelecao.CheckBoxes = False
        Me.prDtgSelecao.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = ""
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "selecionar"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = False
        ColunaED1.ReadOnly = False
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRCheck
        ColunaED1.Visible = True
        ColunaED1.Width = 40
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nsuAinfr"
        ColunaED2.HeaderText = "Nº de Série"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Coluna0"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthInfracao"
        ColunaED3.HeaderText = "Data da Infração"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Coluna1"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "codOtrMun"
        ColunaED4.HeaderText = "Órgão de Trânsito"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Coluna3"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "placaVeic"
        ColunaED5.HeaderText = "Veículo"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Coluna4"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "codInfr"
        ColunaED6.HeaderText = "Infração"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Coluna5"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED6.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "indSituacao"
        ColunaED7.HeaderText = "Situação"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Coluna6"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED7.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "nroIntAuto"
        ColunaED8.HeaderText = "nroIntAuto"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "nroIntAuto"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Tbt_texto
        ColunaED8.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.PRInteiro
        ColunaED8.Visible = False
        ColunaED8.Width = 100
        Me.prDtgSelecao.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8})
        Me.prDtgSelecao.ContadorPlural = "itens listados"
        Me.prDtgSelecao.ContadorSingular = "item listado"
        Me.prDtgSelecao.Dialogo = False
        Me.prDtgSelecao.GridLines = False
        Me.prDtgSelecao.InfoStatus = ""
        Me.prDtgSelecao.LaguraBotoesLaterais = CType(75, PRInfraStr.Controls.Listas.enLarguraBotoesLaterais)
        Me.prDtgSelecao.LinhaColunaBaseZERO = True
        Me.prDtgSelecao.ListaDragImage = Nothing
        Me.prDtgSelecao.Location = New System.Drawing.Point(0, 55)
        Me.prDtgSelecao.MargemLateralExterna = 7
        Me.prDtgSelecao.MargemVerticalExterna = 3
        Me.prDtgSelecao.MultiSelect = False
        Me.prDtgSelecao.Name = "prDtgSelecao"
        Me.prDtgSelecao.NaoSelecionar = False
        Me.prDtgSelecao.NiveisTreeView = ""
        Me.prDtgSelecao.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.prDtgSelecao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prDtgSelecao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prDtgSelecao.PermitirOrdenacaoPorColuna = False
        Me.prDtgSelecao.PodeCopiar = True
        Me.prDtgSelecao.ReadOnly = False
        Me.prDtgSelecao.Size = New System.Drawing.Size(676, 306)
        Me.prDtgSelecao.SmallIcons = Nothing
        Me.prDtgSelecao.StatusBarVisible = True
        Me.prDtgSelecao.TabIndex = 1
        Me.prDtgSelecao.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Grid
        Me.prDtgSelecao.TituloItemTreeView = ""
        Me.prDtgSelecao.ToolTipText = ""
        Me.prDtgSelecao.TotalizacaoAtiva = False
        Me.prDtgSelecao.VisualizacaoListaArvore = False
        '
        'prOAT
        '
        Me.prOAT.AcceptsReturn = False
        Me.prOAT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOAT.CaracteresAceitos = ""
        Me.prOAT.CaracteresNaoAceitos = ""
        Me.prOAT.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.prOAT.Size = New System.Drawing.Size(658, 20)
        Me.prOAT.SomenteMaiusculas = True
        Me.prOAT.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.DadosCF
        Me.prOAT.TabIndex = 2
        Me.prOAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prOAT.TextMask = ""
        Me.prOAT.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfa
        Me.prOAT.ToolTipText = ""
        '
        'prDthFim
        '
        Me.prDthFim.AutoTab = False
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = False
        Me.prDthFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.prDthFim.TabIndex = 8
        Me.prDthFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthFim.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDthFim.ToolTipText = ""
        '
        'prDthInicio
        '
        Me.prDthInicio.AutoTab = False
        Me.prDthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInicio.DataMaxima = ""
        Me.prDthInicio.DataMinima = ""
        Me.prDthInicio.ExibeCalendario = False
        Me.prDthInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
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
        Me.prDthInicio.TabIndex = 7
        Me.prDthInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDthInicio.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDthInicio.ToolTipText = ""
        '
        'UCPassoSelecao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prDthFim)
        Me.Controls.Add(Me.prDthInicio)
        Me.Controls.Add(Me.prOAT)
        Me.Controls.Add(Me.prDtgSelecao)
        Me.Name = "UCPassoSelecao"
        Me.Size = New System.Drawing.Size(676, 364)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDtgSelecao As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents prOAT As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDthFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prDthInicio As PRInfraStr.Controls.Gerais.prDataHora

End Class
