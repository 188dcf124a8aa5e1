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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.prDtgSelecao = New JalsaRia.prLista()
        Me.prOAT = New JalsaRia.prTextBox()
        Me.prDthFim = New JalsaRia.prDataHora()
        Me.prDthInicio = New JalsaRia.prDataHora()
        Me.SuspendLayout()
        '
        'prDtgSelecao
        '
        Me.prDtgSelecao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prDtgSelecao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtgSelecao.AlturaCriterio = 88
        Me.prDtgSelecao.TemCriterios = False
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
        Me.prDtgSelecao.BotaoExcluirAlturaBotao = 23
        Me.prDtgSelecao.BotaoExcluirGerarBotao = True
        Me.prDtgSelecao.BotaoExcluirTitulo = "Excluir"
        Me.prDtgSelecao.BotaoExcluirTituloBotao = "Excluir"
        Me.prDtgSelecao.BotaoExcluirToolTip = "Excluir"
        Me.prDtgSelecao.BotaoExcluirVisible = False
        Me.prDtgSelecao.BotaoImprimirEnable = False
        Me.prDtgSelecao.BotaoImprimirText = "Imprimir"
        Me.prDtgSelecao.BotaoImprimirVisible = False
        Me.prDtgSelecao.BotaoLimparVisible = True
        Me.prDtgSelecao.BotaoLocalizarDefault = True
        Me.prDtgSelecao.BotaoLocalizarEnable = True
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
        Me.prDtgSelecao.BotaoRodapeEnable = True
        Me.prDtgSelecao.BotaoRodapeText = "Mais"
        Me.prDtgSelecao.BotaoRodapeVisible = False
        Me.prDtgSelecao.BotoesAlinharAoTopoDoGrid = True
        Me.prDtgSelecao.BotoesFecharAjuda = True
        Me.prDtgSelecao.BotoesLaterais = False
        Me.prDtgSelecao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prDtgSelecao.CabecalhoMultiLinha = False
        Me.prDtgSelecao.CheckBoxes = False
        Me.prDtgSelecao.CabecalhoColunasVisivel = True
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
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.CheckBox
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
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = False
        ColunaED8.Width = 100
        Me.prDtgSelecao.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8})
        Me.prDtgSelecao.ContadorPlural = "itens listados"
        Me.prDtgSelecao.ContadorSingular = "item listado"
        Me.prDtgSelecao.Dialogo = False
        Me.prDtgSelecao.GridLines = False
        Me.prDtgSelecao.InfoStatus = ""
        Me.prDtgSelecao.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prDtgSelecao.LinhaColunaBaseZERO = True
        Me.prDtgSelecao.ListaDragImage = Nothing
        Me.prDtgSelecao.Location = New System.Drawing.Point(0, 55)
        Me.prDtgSelecao.MultiSelect = False
        Me.prDtgSelecao.Name = "prDtgSelecao"
        Me.prDtgSelecao.SelecaoDesabilitada = False
        Me.prDtgSelecao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prDtgSelecao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prDtgSelecao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prDtgSelecao.Size = New System.Drawing.Size(676, 306)
        Me.prDtgSelecao.BarraStatus = True
        Me.prDtgSelecao.TabIndex = 1
        Me.prDtgSelecao.TotalizacaoAtiva = False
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
        Me.prOAT.Size = New System.Drawing.Size(658, 20)
        Me.prOAT.SomenteMaiusculas = True
        Me.prOAT.UsarAceitosNaoAceitos = False
        Me.prOAT.TabIndex = 2
        Me.prOAT.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.prDthFim.TabIndex = 8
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
        Me.prDthInicio.TabIndex = 7
        Me.prDthInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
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
    Friend WithEvents prDtgSelecao As JalsaRia.prLista
    Friend WithEvents prOAT As JalsaRia.prTextBox
    Friend WithEvents prDthFim As JalsaRia.prDataHora
    Friend WithEvents prDthInicio As JalsaRia.prDataHora

End Class
