<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaMaioresDevedores
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ColunaEDWS1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaEDWS12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prLista = New JalsaRia.prLista
        Me.lblCriterio = New System.Windows.Forms.Label
        Me.lblQuantidade = New System.Windows.Forms.Label
        Me.chkLeilao = New System.Windows.Forms.CheckBox
        Me.chkMultas = New System.Windows.Forms.CheckBox
        Me.chkDeposito = New System.Windows.Forms.CheckBox
        Me.txtQuantDevedores = New JalsaRia.prTextBox
        Me.prLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 80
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
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLista.CabecalhoColunasVisivel = True
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Me.prLista.CheckBoxes = False
        '
        'ColunaEDWS1
        '
        ColunaEDWS1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS1.ColunaFinal = -1
        ColunaEDWS1.ColunaInicial = -1
        ColunaEDWS1.ColunaPai = ""
        ColunaEDWS1.DataPropertyName = ""
        ColunaEDWS1.HeaderText = "Ordem"
        ColunaEDWS1.Historico_PRCombos = ""
        ColunaEDWS1.Mascara = ""
        ColunaEDWS1.Mostrar_Codigo_Dominio = False
        ColunaEDWS1.Name = "ordem"
        ColunaEDWS1.Nivel = 0
        ColunaEDWS1.Ordenavel = True
        ColunaEDWS1.ReadOnly = True
        ColunaEDWS1.ReadOnly_ = True
        ColunaEDWS1.Somatorio = False
        ColunaEDWS1.Tabela_Dominio = ""
        ColunaEDWS1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaEDWS1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS1.Visible = True
        ColunaEDWS1.Width = 100
        '
        'ColunaEDWS2
        '
        ColunaEDWS2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS2.ColunaFinal = -1
        ColunaEDWS2.ColunaInicial = -1
        ColunaEDWS2.ColunaPai = ""
        ColunaEDWS2.DataPropertyName = ""
        ColunaEDWS2.HeaderText = "CPF/CGC"
        ColunaEDWS2.Historico_PRCombos = ""
        ColunaEDWS2.Mascara = ""
        ColunaEDWS2.Mostrar_Codigo_Dominio = False
        ColunaEDWS2.Name = "documento"
        ColunaEDWS2.Nivel = 0
        ColunaEDWS2.Ordenavel = True
        ColunaEDWS2.ReadOnly = True
        ColunaEDWS2.ReadOnly_ = True
        ColunaEDWS2.Somatorio = False
        ColunaEDWS2.Tabela_Dominio = ""
        ColunaEDWS2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaEDWS2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS2.Visible = True
        ColunaEDWS2.Width = 100
        '
        'ColunaEDWS3
        '
        ColunaEDWS3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS3.ColunaFinal = -1
        ColunaEDWS3.ColunaInicial = -1
        ColunaEDWS3.ColunaPai = ""
        ColunaEDWS3.DataPropertyName = "nome"
        ColunaEDWS3.HeaderText = "Nome"
        ColunaEDWS3.Historico_PRCombos = ""
        ColunaEDWS3.Mascara = ""
        ColunaEDWS3.Mostrar_Codigo_Dominio = False
        ColunaEDWS3.Name = "nome"
        ColunaEDWS3.Nivel = 0
        ColunaEDWS3.Ordenavel = True
        ColunaEDWS3.ReadOnly = True
        ColunaEDWS3.ReadOnly_ = True
        ColunaEDWS3.Somatorio = False
        ColunaEDWS3.Tabela_Dominio = ""
        ColunaEDWS3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaEDWS3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS3.Visible = True
        ColunaEDWS3.Width = 100
        '
        'ColunaEDWS4
        '
        ColunaEDWS4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS4.ColunaFinal = -1
        ColunaEDWS4.ColunaInicial = -1
        ColunaEDWS4.ColunaPai = ""
        ColunaEDWS4.DataPropertyName = "multasCalmetec"
        ColunaEDWS4.HeaderText = "Multas CALMETEC"
        ColunaEDWS4.Historico_PRCombos = ""
        ColunaEDWS4.Mascara = ""
        ColunaEDWS4.Mostrar_Codigo_Dominio = False
        ColunaEDWS4.Name = "multasdetran"
        ColunaEDWS4.Nivel = 0
        ColunaEDWS4.Ordenavel = True
        ColunaEDWS4.ReadOnly = True
        ColunaEDWS4.ReadOnly_ = True
        ColunaEDWS4.Somatorio = False
        ColunaEDWS4.Tabela_Dominio = ""
        ColunaEDWS4.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS4.Visible = True
        ColunaEDWS4.Width = 100
        '
        'ColunaEDWS5
        '
        ColunaEDWS5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS5.ColunaFinal = -1
        ColunaEDWS5.ColunaInicial = -1
        ColunaEDWS5.ColunaPai = ""
        ColunaEDWS5.DataPropertyName = "remocao"
        ColunaEDWS5.HeaderText = "Remoção"
        ColunaEDWS5.Historico_PRCombos = ""
        ColunaEDWS5.Mascara = ""
        ColunaEDWS5.Mostrar_Codigo_Dominio = False
        ColunaEDWS5.Name = "remocao"
        ColunaEDWS5.Nivel = 0
        ColunaEDWS5.Ordenavel = True
        ColunaEDWS5.ReadOnly = True
        ColunaEDWS5.ReadOnly_ = True
        ColunaEDWS5.Somatorio = False
        ColunaEDWS5.Tabela_Dominio = ""
        ColunaEDWS5.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS5.Visible = True
        ColunaEDWS5.Width = 100
        '
        'ColunaEDWS6
        '
        ColunaEDWS6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS6.ColunaFinal = -1
        ColunaEDWS6.ColunaInicial = -1
        ColunaEDWS6.ColunaPai = ""
        ColunaEDWS6.DataPropertyName = "diariasDevedor"
        ColunaEDWS6.HeaderText = "Diárias Devedor"
        ColunaEDWS6.Historico_PRCombos = ""
        ColunaEDWS6.Mascara = ""
        ColunaEDWS6.Mostrar_Codigo_Dominio = False
        ColunaEDWS6.Name = "diariasdevedor"
        ColunaEDWS6.Nivel = 0
        ColunaEDWS6.Ordenavel = True
        ColunaEDWS6.ReadOnly = True
        ColunaEDWS6.ReadOnly_ = True
        ColunaEDWS6.Somatorio = False
        ColunaEDWS6.Tabela_Dominio = ""
        ColunaEDWS6.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS6.Visible = True
        ColunaEDWS6.Width = 100
        '
        'ColunaEDWS7
        '
        ColunaEDWS7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS7.ColunaFinal = -1
        ColunaEDWS7.ColunaInicial = -1
        ColunaEDWS7.ColunaPai = ""
        ColunaEDWS7.DataPropertyName = "dividaLeilao"
        ColunaEDWS7.HeaderText = "Dívida Leilão"
        ColunaEDWS7.Historico_PRCombos = ""
        ColunaEDWS7.Mascara = ""
        ColunaEDWS7.Mostrar_Codigo_Dominio = False
        ColunaEDWS7.Name = "leilao"
        ColunaEDWS7.Nivel = 0
        ColunaEDWS7.Ordenavel = True
        ColunaEDWS7.ReadOnly = True
        ColunaEDWS7.ReadOnly_ = True
        ColunaEDWS7.Somatorio = False
        ColunaEDWS7.Tabela_Dominio = ""
        ColunaEDWS7.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS7.Visible = True
        ColunaEDWS7.Width = 100
        '
        'ColunaEDWS8
        '
        ColunaEDWS8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS8.ColunaFinal = -1
        ColunaEDWS8.ColunaInicial = -1
        ColunaEDWS8.ColunaPai = ""
        ColunaEDWS8.DataPropertyName = "total"
        ColunaEDWS8.HeaderText = "TOTAL"
        ColunaEDWS8.Historico_PRCombos = ""
        ColunaEDWS8.Mascara = ""
        ColunaEDWS8.Mostrar_Codigo_Dominio = False
        ColunaEDWS8.Name = "total"
        ColunaEDWS8.Nivel = 0
        ColunaEDWS8.Ordenavel = True
        ColunaEDWS8.ReadOnly = True
        ColunaEDWS8.ReadOnly_ = True
        ColunaEDWS8.Somatorio = False
        ColunaEDWS8.Tabela_Dominio = ""
        ColunaEDWS8.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS8.Visible = True
        ColunaEDWS8.Width = 100
        '
        'ColunaEDWS9
        '
        ColunaEDWS9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS9.ColunaFinal = -1
        ColunaEDWS9.ColunaInicial = -1
        ColunaEDWS9.ColunaPai = ""
        ColunaEDWS9.DataPropertyName = "multasCalmetecPrescritas"
        ColunaEDWS9.HeaderText = "Multas CALMETEC prescritas"
        ColunaEDWS9.Historico_PRCombos = ""
        ColunaEDWS9.Mascara = ""
        ColunaEDWS9.Mostrar_Codigo_Dominio = False
        ColunaEDWS9.Name = "multasdetranpresc"
        ColunaEDWS9.Nivel = 0
        ColunaEDWS9.Ordenavel = True
        ColunaEDWS9.ReadOnly = True
        ColunaEDWS9.ReadOnly_ = True
        ColunaEDWS9.Somatorio = False
        ColunaEDWS9.Tabela_Dominio = ""
        ColunaEDWS9.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS9.Visible = True
        ColunaEDWS9.Width = 100
        '
        'ColunaEDWS10
        '
        ColunaEDWS10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS10.ColunaFinal = -1
        ColunaEDWS10.ColunaInicial = -1
        ColunaEDWS10.ColunaPai = ""
        ColunaEDWS10.DataPropertyName = "diarisCalmetec"
        ColunaEDWS10.HeaderText = "Diárias CALMETEC"
        ColunaEDWS10.Historico_PRCombos = ""
        ColunaEDWS10.Mascara = ""
        ColunaEDWS10.Mostrar_Codigo_Dominio = False
        ColunaEDWS10.Name = "diariasdetran"
        ColunaEDWS10.Nivel = 0
        ColunaEDWS10.Ordenavel = True
        ColunaEDWS10.ReadOnly = True
        ColunaEDWS10.ReadOnly_ = True
        ColunaEDWS10.Somatorio = False
        ColunaEDWS10.Tabela_Dominio = ""
        ColunaEDWS10.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS10.Visible = True
        ColunaEDWS10.Width = 100
        '
        'ColunaEDWS11
        '
        ColunaEDWS11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS11.ColunaFinal = -1
        ColunaEDWS11.ColunaInicial = -1
        ColunaEDWS11.ColunaPai = ""
        ColunaEDWS11.DataPropertyName = "multasOutros"
        ColunaEDWS11.HeaderText = "Multas Outros"
        ColunaEDWS11.Historico_PRCombos = ""
        ColunaEDWS11.Mascara = ""
        ColunaEDWS11.Mostrar_Codigo_Dominio = False
        ColunaEDWS11.Name = "multasoutros"
        ColunaEDWS11.Nivel = 0
        ColunaEDWS11.Ordenavel = True
        ColunaEDWS11.ReadOnly = True
        ColunaEDWS11.ReadOnly_ = True
        ColunaEDWS11.Somatorio = False
        ColunaEDWS11.Tabela_Dominio = ""
        ColunaEDWS11.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS11.Visible = True
        ColunaEDWS11.Width = 100
        '
        'ColunaEDWS12
        '
        ColunaEDWS12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaEDWS12.ColunaFinal = -1
        ColunaEDWS12.ColunaInicial = -1
        ColunaEDWS12.ColunaPai = ""
        ColunaEDWS12.DataPropertyName = "multasOutrosPrescritas"
        ColunaEDWS12.HeaderText = "Multas Outros prescritas"
        ColunaEDWS12.Historico_PRCombos = ""
        ColunaEDWS12.Mascara = ""
        ColunaEDWS12.Mostrar_Codigo_Dominio = False
        ColunaEDWS12.Name = "multasoutrospresc"
        ColunaEDWS12.Nivel = 0
        ColunaEDWS12.Ordenavel = True
        ColunaEDWS12.ReadOnly = True
        ColunaEDWS12.ReadOnly_ = True
        ColunaEDWS12.Somatorio = False
        ColunaEDWS12.Tabela_Dominio = ""
        ColunaEDWS12.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaEDWS12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaEDWS12.Visible = True
        ColunaEDWS12.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaEDWS1, ColunaEDWS2, ColunaEDWS3, ColunaEDWS4, ColunaEDWS5, ColunaEDWS6, ColunaEDWS7, ColunaEDWS8, ColunaEDWS9, ColunaEDWS10, ColunaEDWS11, ColunaEDWS12})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Controls.Add(Me.lblCriterio)
        Me.prLista.Controls.Add(Me.lblQuantidade)
        Me.prLista.Controls.Add(Me.chkLeilao)
        Me.prLista.Controls.Add(Me.chkMultas)
        Me.prLista.Controls.Add(Me.chkDeposito)
        Me.prLista.Controls.Add(Me.txtQuantDevedores)
        Me.prLista.Dialogo = False
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.SelecaoDesabilitada = False
        Me.prLista.Size = New System.Drawing.Size(1276, 475)
        Me.prLista.TabIndex = 0
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'lblCriterio
        '
        Me.lblCriterio.AutoSize = True
        Me.lblCriterio.Location = New System.Drawing.Point(23, 22)
        Me.lblCriterio.Name = "lblCriterio"
        Me.lblCriterio.Size = New System.Drawing.Size(84, 13)
        Me.lblCriterio.TabIndex = 39
        Me.lblCriterio.Text = "Combinação de:"
        '
        'lblQuantidade
        '
        Me.lblQuantidade.AutoSize = True
        Me.lblQuantidade.Location = New System.Drawing.Point(23, 54)
        Me.lblQuantidade.Name = "lblQuantidade"
        Me.lblQuantidade.Size = New System.Drawing.Size(98, 13)
        Me.lblQuantidade.TabIndex = 43
        Me.lblQuantidade.Text = "Quantidade a listar:"
        '
        'chkLeilao
        '
        Me.chkLeilao.AutoSize = True
        Me.chkLeilao.Location = New System.Drawing.Point(264, 21)
        Me.chkLeilao.Name = "chkLeilao"
        Me.chkLeilao.Size = New System.Drawing.Size(54, 17)
        Me.chkLeilao.TabIndex = 42
        Me.chkLeilao.Text = "Leilão"
        Me.chkLeilao.UseVisualStyleBackColor = True
        '
        'chkMultas
        '
        Me.chkMultas.AutoSize = True
        Me.chkMultas.Location = New System.Drawing.Point(127, 21)
        Me.chkMultas.Name = "chkMultas"
        Me.chkMultas.Size = New System.Drawing.Size(57, 17)
        Me.chkMultas.TabIndex = 40
        Me.chkMultas.Text = "Multas"
        Me.chkMultas.UseVisualStyleBackColor = True
        '
        'chkDeposito
        '
        Me.chkDeposito.AutoSize = True
        Me.chkDeposito.Location = New System.Drawing.Point(190, 21)
        Me.chkDeposito.Name = "chkDeposito"
        Me.chkDeposito.Size = New System.Drawing.Size(68, 17)
        Me.chkDeposito.TabIndex = 41
        Me.chkDeposito.Text = "Depósito"
        Me.chkDeposito.UseVisualStyleBackColor = True
        '
        'txtQuantDevedores
        '
        Me.txtQuantDevedores.AccessibleRole = Nothing
        Me.txtQuantDevedores.AceitaAcentos = True
        Me.txtQuantDevedores.AutoCompleteMask = False
        Me.txtQuantDevedores.AutoScrollMargin = Nothing
        Me.txtQuantDevedores.AutoScrollMinSize = Nothing
        Me.txtQuantDevedores.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtQuantDevedores.BackColor = System.Drawing.Color.Transparent
        Me.txtQuantDevedores.BackgroundImage = Nothing
        Me.txtQuantDevedores.BackgroundImageLayout = Nothing
        Me.txtQuantDevedores.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQuantDevedores.BorderStyle = Nothing
        Me.txtQuantDevedores.CausesValidation = Nothing
        Me.txtQuantDevedores.ComMascara = False
        Me.txtQuantDevedores.LabelText = Nothing
        Me.txtQuantDevedores.LeftControl = 0
        Me.txtQuantDevedores.LimpaQuandoZero = True
        Me.txtQuantDevedores.Location = New System.Drawing.Point(127, 54)
        Me.txtQuantDevedores.Mask = ""
        Me.txtQuantDevedores.MaxLenght = 0
        Me.txtQuantDevedores.MaxLength = 0
        Me.txtQuantDevedores.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQuantDevedores.Multiline = False
        Me.txtQuantDevedores.Name = "txtQuantDevedores"
        Me.txtQuantDevedores.NoBorderReadOnly = False
        Me.txtQuantDevedores.ReadOnly = False
        Me.txtQuantDevedores.ReadOnly_ = False
        Me.txtQuantDevedores.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQuantDevedores.SelectedText = ""
        Me.txtQuantDevedores.SelectionLength = 0
        Me.txtQuantDevedores.SelectionStart = 0
        Me.txtQuantDevedores.Size = New System.Drawing.Size(57, 20)
        Me.txtQuantDevedores.SomenteMaiusculas = False
        Me.txtQuantDevedores.TabelaAceitos = ""
        Me.txtQuantDevedores.TabelaNaoAceitos = ""
        Me.txtQuantDevedores.TabIndex = 44
        Me.txtQuantDevedores.TextValor = 0
        Me.txtQuantDevedores.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtQuantDevedores.UsarAceitosNaoAceitos = False
        Me.txtQuantDevedores.UseWaitCursor = Nothing
        Me.txtQuantDevedores.VlrMaxDecimais = 0
        Me.txtQuantDevedores.VlrMaxTamanho = 0
        '
        'frmPesquisaMaioresDevedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1276, 475)
        Me.Controls.Add(Me.prLista)
        Me.MinimumSize = New System.Drawing.Size(636, 336)
        Me.Name = "frmPesquisaMaioresDevedores"
        Me.Text = "Relação dos maiores devedores"
        Me.prLista.ResumeLayout(False)
        Me.prLista.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents lblCriterio As System.Windows.Forms.Label
    Friend WithEvents chkDeposito As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeilao As System.Windows.Forms.CheckBox
    Friend WithEvents lblQuantidade As System.Windows.Forms.Label
    Friend WithEvents txtQuantDevedores As JalsaRia.prTextBox
    Friend WithEvents chkMultas As System.Windows.Forms.CheckBox
#End Region 

    End Class
