<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelatoriosGPTLista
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
        Me.components = New System.ComponentModel.Container
        Dim btnRelatorio As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim btnRequerimentos As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED16 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED17 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED18 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED19 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED20 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.dgInstauracoesGPT = New JalsaRia.prLista
        Me.prDtFinal = New JalsaRia.prDataHora
        Me.prDtInicial = New JalsaRia.prDataHora
        Me.prTipoInstauracao = New JalsaRia.prCombo
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dgInstauracoesGPT.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgInstauracoesGPT
        '
        Me.dgInstauracoesGPT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgInstauracoesGPT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgInstauracoesGPT.AlturaCriterio = 100
        Me.dgInstauracoesGPT.TemCriterios = True
        Me.dgInstauracoesGPT.BarraCriteriosInfoMsg = ""
        Me.dgInstauracoesGPT.BarraCriteriosSSTab = Nothing
        Me.dgInstauracoesGPT.BotaoDetalhesAlturaBotao = 23
        Me.dgInstauracoesGPT.BotaoDetalhesGerarBotao = True
        Me.dgInstauracoesGPT.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgInstauracoesGPT.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgInstauracoesGPT.BotaoDetalhesToolTip = "Detalhes"
        Me.dgInstauracoesGPT.BotaoDetalhesVisible = False
        Me.dgInstauracoesGPT.BotaoEditarAlturaBotao = 23
        Me.dgInstauracoesGPT.BotaoEditarGerarBotao = True
        Me.dgInstauracoesGPT.BotaoEditarTitulo = "Editar..."
        Me.dgInstauracoesGPT.BotaoEditarTituloBotao = "Editar..."
        Me.dgInstauracoesGPT.BotaoEditarToolTip = "Editar"
        Me.dgInstauracoesGPT.BotaoEditarVisible = False
        Me.dgInstauracoesGPT.BotaoExcluirAlturaBotao = 23
        Me.dgInstauracoesGPT.BotaoExcluirGerarBotao = True
        Me.dgInstauracoesGPT.BotaoExcluirTitulo = "Excluir"
        Me.dgInstauracoesGPT.BotaoExcluirTituloBotao = "Excluir"
        Me.dgInstauracoesGPT.BotaoExcluirToolTip = "Excluir"
        Me.dgInstauracoesGPT.BotaoExcluirVisible = False
        Me.dgInstauracoesGPT.BotaoImprimirEnable = False
        Me.dgInstauracoesGPT.BotaoImprimirText = "Imprimir"
        Me.dgInstauracoesGPT.BotaoImprimirVisible = True
        Me.dgInstauracoesGPT.BotaoLimparVisible = True
        Me.dgInstauracoesGPT.BotaoLocalizarDefault = True
        Me.dgInstauracoesGPT.BotaoLocalizarEnable = True
        Me.dgInstauracoesGPT.BotaoLocalizarText = "Localizar"
        Me.dgInstauracoesGPT.BotaoLocalizarVisible = True
        Me.dgInstauracoesGPT.BotaoMovBaixo = True
        Me.dgInstauracoesGPT.BotaoMovCima = True
        Me.dgInstauracoesGPT.BotaoNovoAlturaBotao = 23
        Me.dgInstauracoesGPT.BotaoNovoGerarBotao = True
        Me.dgInstauracoesGPT.BotaoNovoTitulo = "Novo..."
        Me.dgInstauracoesGPT.BotaoNovoTituloBotao = "Novo..."
        Me.dgInstauracoesGPT.BotaoNovoToolTip = "Novo"
        Me.dgInstauracoesGPT.BotaoNovoVisible = False
        Me.dgInstauracoesGPT.BotaoOkEnabled = True
        Me.dgInstauracoesGPT.BotaoOkTitulo = "OK"
        Me.dgInstauracoesGPT.BotaoRodapeEnable = True
        Me.dgInstauracoesGPT.BotaoRodapeText = "Mais"
        Me.dgInstauracoesGPT.BotaoRodapeVisible = False
        Me.dgInstauracoesGPT.BotoesAlinharAoTopoDoGrid = True
        Me.dgInstauracoesGPT.BotoesFecharAjuda = True
        Me.dgInstauracoesGPT.BotoesLaterais = True
        Me.dgInstauracoesGPT.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgInstauracoesGPT.CabecalhoMultiLinha = False
        Me.dgInstauracoesGPT.CheckBoxes = False
        btnRelatorio.AlturaBotao = 23
        btnRelatorio.BeginGroup = True
        btnRelatorio.Checked = False
        btnRelatorio.DefaultDblClick = False
        btnRelatorio.Enabled = True
        btnRelatorio.GerarBotao = True
        btnRelatorio.Icone = Nothing
        btnRelatorio.ItemMenuPai = ""
        btnRelatorio.Name = "btnRelatorio"
        btnRelatorio.Nome = "btnRelatorio"
        btnRelatorio.TemPermissao = True
        btnRelatorio.Titulo = "Relatório"
        btnRelatorio.TituloBotao = "Relatório"
        btnRelatorio.ToolTip = ""
        btnRelatorio.TransacoesAssociadas = ""
        btnRelatorio.Visible = True
        btnRequerimentos.AlturaBotao = 23
        btnRequerimentos.BeginGroup = False
        btnRequerimentos.Checked = False
        btnRequerimentos.DefaultDblClick = False
        btnRequerimentos.Enabled = True
        btnRequerimentos.GerarBotao = True
        btnRequerimentos.Icone = Nothing
        btnRequerimentos.ItemMenuPai = ""
        btnRequerimentos.Name = "btnRequerimentos"
        btnRequerimentos.Nome = "btnRequerimentos"
        btnRequerimentos.TemPermissao = True
        btnRequerimentos.Titulo = "Requerimentos"
        btnRequerimentos.TituloBotao = "Requerimentos"
        btnRequerimentos.ToolTip = ""
        btnRequerimentos.TransacoesAssociadas = ""
        btnRequerimentos.Visible = True
        Me.dgInstauracoesGPT.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {btnRelatorio, btnRequerimentos})
        Me.dgInstauracoesGPT.CabecalhoColunasVisivel = True
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "dthInstauracao"
        ColunaED8.HeaderText = "Data Instauração"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "dthInstauracao"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "qtdAptoTotal"
        ColunaED10.HeaderText = "Aptos a Instaurar"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "qtdAptoTotal"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "nroPercentualPrevisto"
        ColunaED11.HeaderText = "Percentual"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "nroPercentualPrevisto"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED16.ColunaFinal = -1
        ColunaED16.ColunaInicial = -1
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = "qtdInstaurados"
        ColunaED16.HeaderText = "Quantidade Instaurada"
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "qtdInstaurados"
        ColunaED16.Nivel = 0
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.Somatorio = False
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED16.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED16.Visible = True
        ColunaED16.Width = 100
        ColunaED17.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED17.ColunaFinal = -1
        ColunaED17.ColunaInicial = -1
        ColunaED17.ColunaPai = ""
        ColunaED17.DataPropertyName = "mesAno"
        ColunaED17.HeaderText = "Mês/Ano"
        ColunaED17.Historico_PRCombos = ""
        ColunaED17.Mascara = ""
        ColunaED17.Mostrar_Codigo_Dominio = False
        ColunaED17.Name = "mesAno"
        ColunaED17.Nivel = 0
        ColunaED17.Ordenavel = True
        ColunaED17.ReadOnly = True
        ColunaED17.Somatorio = False
        ColunaED17.Tabela_Dominio = ""
        ColunaED17.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED17.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED17.Visible = False
        ColunaED17.Width = 100
        ColunaED18.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED18.ColunaFinal = -1
        ColunaED18.ColunaInicial = -1
        ColunaED18.ColunaPai = ""
        ColunaED18.DataPropertyName = "qtdRecolhimento"
        ColunaED18.HeaderText = "Qtd em Posse DSCC"
        ColunaED18.Historico_PRCombos = ""
        ColunaED18.Mascara = ""
        ColunaED18.Mostrar_Codigo_Dominio = False
        ColunaED18.Name = "qtdRecolhimento"
        ColunaED18.Nivel = 0
        ColunaED18.Ordenavel = True
        ColunaED18.ReadOnly = True
        ColunaED18.Somatorio = False
        ColunaED18.Tabela_Dominio = ""
        ColunaED18.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED18.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED18.Visible = False
        ColunaED18.Width = 100
        ColunaED19.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED19.ColunaFinal = -1
        ColunaED19.ColunaInicial = -1
        ColunaED19.ColunaPai = ""
        ColunaED19.DataPropertyName = "qtdHomologado"
        ColunaED19.HeaderText = "Qtd. Homologada"
        ColunaED19.Historico_PRCombos = ""
        ColunaED19.Mascara = ""
        ColunaED19.Mostrar_Codigo_Dominio = False
        ColunaED19.Name = "qtdHomologado"
        ColunaED19.Nivel = 0
        ColunaED19.Ordenavel = True
        ColunaED19.ReadOnly = True
        ColunaED19.Somatorio = False
        ColunaED19.Tabela_Dominio = ""
        ColunaED19.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED19.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED19.Visible = False
        ColunaED19.Width = 100
        ColunaED20.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED20.ColunaFinal = -1
        ColunaED20.ColunaInicial = -1
        ColunaED20.ColunaPai = ""
        ColunaED20.DataPropertyName = "percentual"
        ColunaED20.HeaderText = "Percentual"
        ColunaED20.Historico_PRCombos = ""
        ColunaED20.Mascara = ""
        ColunaED20.Mostrar_Codigo_Dominio = False
        ColunaED20.Name = "percentual"
        ColunaED20.Nivel = 0
        ColunaED20.Ordenavel = True
        ColunaED20.ReadOnly = True
        ColunaED20.Somatorio = False
        ColunaED20.Tabela_Dominio = ""
        ColunaED20.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED20.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED20.Visible = False
        ColunaED20.Width = 100
        Me.dgInstauracoesGPT.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED8, ColunaED10, ColunaED11, ColunaED16, ColunaED17, ColunaED18, ColunaED19, ColunaED20})
        Me.dgInstauracoesGPT.ContadorPlural = "itens listados"
        Me.dgInstauracoesGPT.ContadorSingular = "item listado"
        Me.dgInstauracoesGPT.Controls.Add(Me.prDtFinal)
        Me.dgInstauracoesGPT.Controls.Add(Me.prDtInicial)
        Me.dgInstauracoesGPT.Controls.Add(Me.prTipoInstauracao)
        Me.dgInstauracoesGPT.Dialogo = False
        Me.dgInstauracoesGPT.GridLines = False
        Me.dgInstauracoesGPT.InfoStatus = ""
        Me.dgInstauracoesGPT.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgInstauracoesGPT.LinhaColunaBaseZERO = True
        Me.dgInstauracoesGPT.ListaDragImage = Nothing
        Me.dgInstauracoesGPT.Location = New System.Drawing.Point(0, 0)
        Me.dgInstauracoesGPT.MultiSelect = True
        Me.dgInstauracoesGPT.Name = "dgInstauracoesGPT"
        Me.dgInstauracoesGPT.SelecaoDesabilitada = False
        Me.dgInstauracoesGPT.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgInstauracoesGPT.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgInstauracoesGPT.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgInstauracoesGPT.Size = New System.Drawing.Size(747, 534)
        Me.dgInstauracoesGPT.BarraStatus = True
        Me.dgInstauracoesGPT.TabIndex = 0
        Me.dgInstauracoesGPT.TotalizacaoAtiva = False
        '
        'prDtFinal
        '
        Me.prDtFinal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtFinal.DataMaxima = ""
        Me.prDtFinal.DataMinima = ""
        Me.prDtFinal.ExibeCalendario = False
        Me.prDtFinal.LabelText = "Data Final:"
        Me.prDtFinal.LeftControl = 100
        Me.prDtFinal.Location = New System.Drawing.Point(12, 65)
        Me.prDtFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtFinal.Name = "prDtFinal"
        Me.prDtFinal.NoBorderReadOnly = False
        Me.prDtFinal.ValorObrigatorio = False
        Me.prDtFinal.ReadOnly = False
        Me.prDtFinal.Size = New System.Drawing.Size(170, 20)
        Me.prDtFinal.TabIndex = 1147
        Me.prDtFinal.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDtInicial
        '
        Me.prDtInicial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtInicial.DataMaxima = ""
        Me.prDtInicial.DataMinima = ""
        Me.prDtInicial.ExibeCalendario = False
        Me.prDtInicial.LabelText = "Data Inicial:"
        Me.prDtInicial.LeftControl = 100
        Me.prDtInicial.Location = New System.Drawing.Point(12, 39)
        Me.prDtInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtInicial.Name = "prDtInicial"
        Me.prDtInicial.NoBorderReadOnly = False
        Me.prDtInicial.ValorObrigatorio = False
        Me.prDtInicial.ReadOnly = False
        Me.prDtInicial.Size = New System.Drawing.Size(170, 20)
        Me.prDtInicial.TabIndex = 1146
        Me.prDtInicial.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prTipoInstauracao
        '
        Me.prTipoInstauracao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoInstauracao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoInstauracao.ColDelim = "|"
        Me.prTipoInstauracao.DisplayMember = ""
        Me.prTipoInstauracao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoInstauracao.LabelText = "Tipo Relatório:"
        Me.prTipoInstauracao.LeftControl = 100
        Me.prTipoInstauracao.Location = New System.Drawing.Point(12, 12)
        Me.prTipoInstauracao.MaxLength = 0
        Me.prTipoInstauracao.Name = "prTipoInstauracao"
        Me.prTipoInstauracao.ChaveHistorico = ""
        Me.prTipoInstauracao.ReadOnly = False
        Me.prTipoInstauracao.Size = New System.Drawing.Size(285, 21)
        Me.prTipoInstauracao.SomenteMaiusculas = False
        Me.prTipoInstauracao.Sorted = False
        Me.prTipoInstauracao.TabIndex = 1143
        Me.prTipoInstauracao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoInstauracao.UsarHistorico = False
        Me.prTipoInstauracao.ValueCol = 1
        Me.prTipoInstauracao.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmRelatoriosGPTLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 535)
        Me.Controls.Add(Me.dgInstauracoesGPT)
        Me.MinimumSize = New System.Drawing.Size(637, 336)
        Me.Name = "frmRelatoriosGPTLista"
        Me.Text = "Relatórios GPT"
        Me.dgInstauracoesGPT.ResumeLayout(False)
        Me.dgInstauracoesGPT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgInstauracoesGPT As JalsaRia.prLista
    Friend WithEvents prTipoInstauracao As JalsaRia.prCombo
    Friend WithEvents prDtFinal As JalsaRia.prDataHora
    Friend WithEvents prDtInicial As JalsaRia.prDataHora
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
End Class
