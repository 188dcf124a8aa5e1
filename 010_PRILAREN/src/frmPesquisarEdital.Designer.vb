<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisarEdital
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
        Dim CItemMenu4 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu5 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu6 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim Colunaed3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisarEdital))
        Me.PrButton1 = New JalsaRia.prButton
        Me.txtPena = New JalsaRia.prTextBox
        Me.txtPeriodoFinal = New JalsaRia.prTextBox
        Me.txtPeriodoInicial = New JalsaRia.prTextBox
        Me.cmbSituacao = New JalsaRia.prCombo
        Me.cmbTipoDocumento = New JalsaRia.prCombo
        Me.txtNroEdital = New JalsaRia.prTextBox
        Me.PrLista1 = New JalsaRia.prLista
        Me.cmbSistemaOrigem = New JalsaRia.prCombo
        Me.rbtnPeriodo = New System.Windows.Forms.RadioButton
        Me.rbtnAtual = New System.Windows.Forms.RadioButton
        Me.PrLista1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrButton1
        '
        Me.PrButton1.Enabled = False
        Me.PrButton1.Location = New System.Drawing.Point(344, 143)
        Me.PrButton1.Name = "PrButton1"
        Me.PrButton1.Size = New System.Drawing.Size(30, 20)
        Me.PrButton1.TabIndex = 8
        Me.PrButton1.Text = "..."
        Me.PrButton1.UseVisualStyleBackColor = True
        '
        'txtPena
        '
        Me.txtPena.AccessibleRole = Nothing
        Me.txtPena.AceitaAcentos = False
        Me.txtPena.AutoCompleteMask = False
        Me.txtPena.AutoScrollMargin = Nothing
        Me.txtPena.AutoScrollMinSize = Nothing
        Me.txtPena.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPena.BackColor = System.Drawing.Color.Transparent
        Me.txtPena.BackgroundImage = Nothing
        Me.txtPena.BackgroundImageLayout = Nothing
        Me.txtPena.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPena.BorderStyle = Nothing
        Me.txtPena.CausesValidation = Nothing
        Me.txtPena.ComMascara = False
        Me.txtPena.Enabled = False
        Me.txtPena.LabelText = "Pena: "
        Me.txtPena.LeftControl = 60
        Me.txtPena.LimpaQuandoZero = True
        Me.txtPena.Location = New System.Drawing.Point(12, 143)
        Me.txtPena.Mask = ""
        Me.txtPena.MaxLenght = 0
        Me.txtPena.MaxLength = 0
        Me.txtPena.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtPena.Multiline = False
        Me.txtPena.Name = "txtPena"
        Me.txtPena.NoBorderReadOnly = False
        Me.txtPena.ReadOnly = False
        Me.txtPena.ReadOnly_ = False
        Me.txtPena.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPena.SelectedText = ""
        Me.txtPena.SelectionLength = 0
        Me.txtPena.SelectionStart = 0
        Me.txtPena.Size = New System.Drawing.Size(326, 20)
        Me.txtPena.SomenteMaiusculas = False
        Me.txtPena.TabelaAceitos = ""
        Me.txtPena.TabelaNaoAceitos = ""
        Me.txtPena.TabIndex = 7
        Me.txtPena.TextValor = 0
        Me.txtPena.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtPena.UsarAceitosNaoAceitos = False
        Me.txtPena.UseWaitCursor = Nothing
        Me.txtPena.VlrMaxDecimais = CType(0, Short)
        Me.txtPena.VlrMaxTamanho = CType(0, Short)
        '
        'txtPeriodoFinal
        '
        Me.txtPeriodoFinal.AccessibleRole = Nothing
        Me.txtPeriodoFinal.AceitaAcentos = False
        Me.txtPeriodoFinal.AutoCompleteMask = False
        Me.txtPeriodoFinal.AutoScrollMargin = Nothing
        Me.txtPeriodoFinal.AutoScrollMinSize = Nothing
        Me.txtPeriodoFinal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPeriodoFinal.BackColor = System.Drawing.Color.Transparent
        Me.txtPeriodoFinal.BackgroundImage = Nothing
        Me.txtPeriodoFinal.BackgroundImageLayout = Nothing
        Me.txtPeriodoFinal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPeriodoFinal.BorderStyle = Nothing
        Me.txtPeriodoFinal.CausesValidation = Nothing
        Me.txtPeriodoFinal.ComMascara = True
        Me.txtPeriodoFinal.LabelText = "a"
        Me.txtPeriodoFinal.LeftControl = 18
        Me.txtPeriodoFinal.LimpaQuandoZero = True
        Me.txtPeriodoFinal.Location = New System.Drawing.Point(235, 117)
        Me.txtPeriodoFinal.Mask = "##/##/####"
        Me.txtPeriodoFinal.MaxLenght = 0
        Me.txtPeriodoFinal.MaxLength = 0
        Me.txtPeriodoFinal.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtPeriodoFinal.Multiline = False
        Me.txtPeriodoFinal.Name = "txtPeriodoFinal"
        Me.txtPeriodoFinal.NoBorderReadOnly = False
        Me.txtPeriodoFinal.ReadOnly = False
        Me.txtPeriodoFinal.ReadOnly_ = False
        Me.txtPeriodoFinal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPeriodoFinal.SelectedText = ""
        Me.txtPeriodoFinal.SelectionLength = 0
        Me.txtPeriodoFinal.SelectionStart = 0
        Me.txtPeriodoFinal.Size = New System.Drawing.Size(100, 20)
        Me.txtPeriodoFinal.SomenteMaiusculas = False
        Me.txtPeriodoFinal.TabelaAceitos = ""
        Me.txtPeriodoFinal.TabelaNaoAceitos = ""
        Me.txtPeriodoFinal.TabIndex = 6
        Me.txtPeriodoFinal.TextValor = 0
        Me.txtPeriodoFinal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtPeriodoFinal.UsarAceitosNaoAceitos = False
        Me.txtPeriodoFinal.UseWaitCursor = Nothing
        Me.txtPeriodoFinal.VlrMaxDecimais = CType(0, Short)
        Me.txtPeriodoFinal.VlrMaxTamanho = CType(0, Short)
        '
        'txtPeriodoInicial
        '
        Me.txtPeriodoInicial.AccessibleRole = Nothing
        Me.txtPeriodoInicial.AceitaAcentos = False
        Me.txtPeriodoInicial.AutoCompleteMask = False
        Me.txtPeriodoInicial.AutoScrollMargin = Nothing
        Me.txtPeriodoInicial.AutoScrollMinSize = Nothing
        Me.txtPeriodoInicial.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPeriodoInicial.BackColor = System.Drawing.Color.Transparent
        Me.txtPeriodoInicial.BackgroundImage = Nothing
        Me.txtPeriodoInicial.BackgroundImageLayout = Nothing
        Me.txtPeriodoInicial.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPeriodoInicial.BorderStyle = Nothing
        Me.txtPeriodoInicial.CausesValidation = Nothing
        Me.txtPeriodoInicial.ComMascara = True
        Me.txtPeriodoInicial.LabelText = "Período:"
        Me.txtPeriodoInicial.LeftControl = 60
        Me.txtPeriodoInicial.LimpaQuandoZero = True
        Me.txtPeriodoInicial.Location = New System.Drawing.Point(100, 117)
        Me.txtPeriodoInicial.Mask = "##/##/####"
        Me.txtPeriodoInicial.MaxLenght = 0
        Me.txtPeriodoInicial.MaxLength = 0
        Me.txtPeriodoInicial.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtPeriodoInicial.Multiline = False
        Me.txtPeriodoInicial.Name = "txtPeriodoInicial"
        Me.txtPeriodoInicial.NoBorderReadOnly = False
        Me.txtPeriodoInicial.ReadOnly = False
        Me.txtPeriodoInicial.ReadOnly_ = False
        Me.txtPeriodoInicial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPeriodoInicial.SelectedText = ""
        Me.txtPeriodoInicial.SelectionLength = 0
        Me.txtPeriodoInicial.SelectionStart = 0
        Me.txtPeriodoInicial.Size = New System.Drawing.Size(129, 20)
        Me.txtPeriodoInicial.SomenteMaiusculas = False
        Me.txtPeriodoInicial.TabelaAceitos = ""
        Me.txtPeriodoInicial.TabelaNaoAceitos = ""
        Me.txtPeriodoInicial.TabIndex = 5
        Me.txtPeriodoInicial.TextValor = 0
        Me.txtPeriodoInicial.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtPeriodoInicial.UsarAceitosNaoAceitos = False
        Me.txtPeriodoInicial.UseWaitCursor = Nothing
        Me.txtPeriodoInicial.VlrMaxDecimais = CType(0, Short)
        Me.txtPeriodoInicial.VlrMaxTamanho = CType(0, Short)
        '
        'cmbSituacao
        '
        Me.cmbSituacao.AceitaAcentos = True
        Me.cmbSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbSituacao.ChaveHistorico = ""
        Me.cmbSituacao.ColDelim = "|"
        Me.cmbSituacao.DisplayMember = ""
        Me.cmbSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSituacao.LabelText = "Situação Atual: "
        Me.cmbSituacao.LeftControl = 110
        Me.cmbSituacao.ListIndex = -1
        Me.cmbSituacao.Location = New System.Drawing.Point(12, 90)
        Me.cmbSituacao.MaxLength = 0
        Me.cmbSituacao.Name = "cmbSituacao"
        Me.cmbSituacao.ReadOnly = False
        Me.cmbSituacao.ReadOnly_ = False
        Me.cmbSituacao.SelectedIndex = -1
        Me.cmbSituacao.SelectedItem = Nothing
        Me.cmbSituacao.SelectionLength = -1
        Me.cmbSituacao.SelectionStart = -1
        Me.cmbSituacao.Size = New System.Drawing.Size(230, 21)
        Me.cmbSituacao.SomenteMaiusculas = False
        Me.cmbSituacao.Sorted = False
        Me.cmbSituacao.TabIndex = 4
        Me.cmbSituacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbSituacao.UsarHistorico = False
        Me.cmbSituacao.Value = Nothing
        Me.cmbSituacao.ValueCol = 1
        Me.cmbSituacao.ValueMember = ""
        '
        'cmbTipoDocumento
        '
        Me.cmbTipoDocumento.AceitaAcentos = True
        Me.cmbTipoDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoDocumento.ChaveHistorico = ""
        Me.cmbTipoDocumento.ColDelim = "|"
        Me.cmbTipoDocumento.DisplayMember = ""
        Me.cmbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDocumento.LabelText = "Tipo Documento: "
        Me.cmbTipoDocumento.LeftControl = 110
        Me.cmbTipoDocumento.ListIndex = -1
        Me.cmbTipoDocumento.Location = New System.Drawing.Point(12, 63)
        Me.cmbTipoDocumento.MaxLength = 0
        Me.cmbTipoDocumento.Name = "cmbTipoDocumento"
        Me.cmbTipoDocumento.ReadOnly = False
        Me.cmbTipoDocumento.ReadOnly_ = False
        Me.cmbTipoDocumento.SelectedIndex = -1
        Me.cmbTipoDocumento.SelectedItem = Nothing
        Me.cmbTipoDocumento.SelectionLength = -1
        Me.cmbTipoDocumento.SelectionStart = -1
        Me.cmbTipoDocumento.Size = New System.Drawing.Size(428, 21)
        Me.cmbTipoDocumento.SomenteMaiusculas = False
        Me.cmbTipoDocumento.Sorted = False
        Me.cmbTipoDocumento.TabIndex = 2
        Me.cmbTipoDocumento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbTipoDocumento.UsarHistorico = False
        Me.cmbTipoDocumento.Value = Nothing
        Me.cmbTipoDocumento.ValueCol = 0
        Me.cmbTipoDocumento.ValueMember = ""
        '
        'txtNroEdital
        '
        Me.txtNroEdital.AccessibleRole = Nothing
        Me.txtNroEdital.AceitaAcentos = False
        Me.txtNroEdital.AutoCompleteMask = False
        Me.txtNroEdital.AutoScrollMargin = Nothing
        Me.txtNroEdital.AutoScrollMinSize = Nothing
        Me.txtNroEdital.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroEdital.BackColor = System.Drawing.Color.Transparent
        Me.txtNroEdital.BackgroundImage = Nothing
        Me.txtNroEdital.BackgroundImageLayout = Nothing
        Me.txtNroEdital.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroEdital.BorderStyle = Nothing
        Me.txtNroEdital.CausesValidation = Nothing
        Me.txtNroEdital.ComMascara = True
        Me.txtNroEdital.LabelText = "Nº Edital: "
        Me.txtNroEdital.LeftControl = 60
        Me.txtNroEdital.LimpaQuandoZero = True
        Me.txtNroEdital.Location = New System.Drawing.Point(12, 37)
        Me.txtNroEdital.Mask = "####/######"
        Me.txtNroEdital.MaxLenght = 0
        Me.txtNroEdital.MaxLength = 0
        Me.txtNroEdital.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtNroEdital.Multiline = False
        Me.txtNroEdital.Name = "txtNroEdital"
        Me.txtNroEdital.NoBorderReadOnly = False
        Me.txtNroEdital.ReadOnly = False
        Me.txtNroEdital.ReadOnly_ = False
        Me.txtNroEdital.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroEdital.SelectedText = ""
        Me.txtNroEdital.SelectionLength = 0
        Me.txtNroEdital.SelectionStart = 0
        Me.txtNroEdital.Size = New System.Drawing.Size(150, 20)
        Me.txtNroEdital.SomenteMaiusculas = False
        Me.txtNroEdital.TabelaAceitos = ""
        Me.txtNroEdital.TabelaNaoAceitos = ""
        Me.txtNroEdital.TabIndex = 1
        Me.txtNroEdital.TextValor = 0
        Me.txtNroEdital.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroEdital.UsarAceitosNaoAceitos = False
        Me.txtNroEdital.UseWaitCursor = Nothing
        Me.txtNroEdital.VlrMaxDecimais = CType(0, Short)
        Me.txtNroEdital.VlrMaxTamanho = CType(0, Short)
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 260
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
        Me.PrLista1.AutoSize = True
        Me.PrLista1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista1.BackgroundImage = Nothing
        Me.PrLista1.BackgroundImageLayout = Nothing
        Me.PrLista1.BarraCriteriosInfoMsg = Nothing
        Me.PrLista1.BarraCriteriosSSTab = Nothing
        Me.PrLista1.BarraStatus = True
        Me.PrLista1.BorderStyle = Nothing
        Me.PrLista1.BotaoDetalhesAlturaBotao = 23
        Me.PrLista1.BotaoDetalhesGerarBotao = True
        Me.PrLista1.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista1.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = False
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = True
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = False
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = True
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
        Me.PrLista1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista1.BotaoExcluirToolTip = "Excluir"
        Me.PrLista1.BotaoExcluirVisible = False
        Me.PrLista1.BotaoImprimirEnable = False
        Me.PrLista1.BotaoImprimirText = "Imprimir"
        Me.PrLista1.BotaoImprimirVisible = True
        Me.PrLista1.BotaoLimparVisible = True
        Me.PrLista1.BotaoLocalizarDefault = True
        Me.PrLista1.BotaoLocalizarEnable = True
        Me.PrLista1.BotaoLocalizarText = "Localizar"
        Me.PrLista1.BotaoLocalizarVisible = True
        Me.PrLista1.BotaoMovBaixo = True
        Me.PrLista1.BotaoMovCima = True
        Me.PrLista1.BotaoNovoAlturaBotao = 23
        Me.PrLista1.BotaoNovoGerarBotao = True
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = False
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = True
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = True
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = True
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista1.CabecalhoColunasVisivel = True
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        Me.PrLista1.CheckBoxes = True
        '
        'CItemMenu1
        '
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnConfirmar"
        CItemMenu1.Nome = "btnConfirmar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Confirmar"
        CItemMenu1.TituloBotao = "Confirmar"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = "PossuiPerm('GPN','EDITAL','CON')"
        CItemMenu1.Visible = True
        '
        'CItemMenu2
        '
        CItemMenu2.AlturaBotao = 46
        CItemMenu2.BeginGroup = False
        CItemMenu2.Checked = False
        CItemMenu2.DefaultDblClick = False
        CItemMenu2.Enabled = True
        CItemMenu2.GerarBotao = True
        CItemMenu2.Icone = Nothing
        CItemMenu2.ItemMenuPai = ""
        CItemMenu2.Name = "btnEnviarPublicacao"
        CItemMenu2.Nome = "btnEnviarPublicacao"
        CItemMenu2.TemPermissao = True
        CItemMenu2.Titulo = "Enviar para Publicação"
        CItemMenu2.TituloBotao = "Enviar para Publicação"
        CItemMenu2.ToolTip = "Enviar Arquivo para Publicação"
        CItemMenu2.TransacoesAssociadas = "PossuiPerm('GPN','EDITAL','EAP')"
        CItemMenu2.Visible = True
        '
        'CItemMenu3
        '
        CItemMenu3.AlturaBotao = 23
        CItemMenu3.BeginGroup = False
        CItemMenu3.Checked = False
        CItemMenu3.DefaultDblClick = False
        CItemMenu3.Enabled = True
        CItemMenu3.GerarBotao = True
        CItemMenu3.Icone = Nothing
        CItemMenu3.ItemMenuPai = ""
        CItemMenu3.Name = "btnPublicar"
        CItemMenu3.Nome = "btnPublicar"
        CItemMenu3.TemPermissao = True
        CItemMenu3.Titulo = "Publicar"
        CItemMenu3.TituloBotao = "Publicar"
        CItemMenu3.ToolTip = ""
        CItemMenu3.TransacoesAssociadas = "PossuiPerm('GPN','EDITAL','PUB')"
        CItemMenu3.Visible = True
        '
        'CItemMenu4
        '
        CItemMenu4.AlturaBotao = 23
        CItemMenu4.BeginGroup = False
        CItemMenu4.Checked = False
        CItemMenu4.DefaultDblClick = False
        CItemMenu4.Enabled = True
        CItemMenu4.GerarBotao = True
        CItemMenu4.Icone = Nothing
        CItemMenu4.ItemMenuPai = ""
        CItemMenu4.Name = "btnCancelar"
        CItemMenu4.Nome = "btnCancelar"
        CItemMenu4.TemPermissao = True
        CItemMenu4.Titulo = "Cancelar"
        CItemMenu4.TituloBotao = "Cancelar"
        CItemMenu4.ToolTip = ""
        CItemMenu4.TransacoesAssociadas = "PossuiPerm('GPN','EDITAL','CAN')"
        CItemMenu4.Visible = True
        '
        'CItemMenu5
        '
        CItemMenu5.AlturaBotao = 23
        CItemMenu5.BeginGroup = False
        CItemMenu5.Checked = False
        CItemMenu5.DefaultDblClick = False
        CItemMenu5.Enabled = True
        CItemMenu5.GerarBotao = True
        CItemMenu5.Icone = Nothing
        CItemMenu5.ItemMenuPai = ""
        CItemMenu5.Name = "btnDetalhesPers"
        CItemMenu5.Nome = "btnDetalhesPers"
        CItemMenu5.TemPermissao = True
        CItemMenu5.Titulo = "Detalhes"
        CItemMenu5.TituloBotao = "Detalhes"
        CItemMenu5.ToolTip = ""
        CItemMenu5.TransacoesAssociadas = "PossuiPerm('GPN','EDITAL','C')"
        CItemMenu5.Visible = True
        '
        'CItemMenu6
        '
        CItemMenu6.AlturaBotao = 23
        CItemMenu6.BeginGroup = False
        CItemMenu6.Checked = False
        CItemMenu6.DefaultDblClick = False
        CItemMenu6.Enabled = True
        CItemMenu6.GerarBotao = True
        CItemMenu6.Icone = Nothing
        CItemMenu6.ItemMenuPai = ""
        CItemMenu6.Name = "btnDocumento"
        CItemMenu6.Nome = "btnDocumento"
        CItemMenu6.TemPermissao = True
        CItemMenu6.Titulo = "Documento"
        CItemMenu6.TituloBotao = "Documento"
        CItemMenu6.ToolTip = ""
        CItemMenu6.TransacoesAssociadas = ""
        CItemMenu6.Visible = True
        Me.PrLista1.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1, CItemMenu2, CItemMenu3, CItemMenu4, CItemMenu5, CItemMenu6})
        '
        'Colunaed3
        '
        Colunaed3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed3.ColunaFinal = -1
        Colunaed3.ColunaInicial = -1
        Colunaed3.ColunaPai = ""
        Colunaed3.DataPropertyName = ""
        Colunaed3.HeaderText = ""
        Colunaed3.Historico_PRCombos = ""
        Colunaed3.Mascara = ""
        Colunaed3.Mostrar_Codigo_Dominio = False
        Colunaed3.Name = "chkBoxCol"
        Colunaed3.Nivel = 0
        Colunaed3.Ordenavel = False
        Colunaed3.ReadOnly = True
        Colunaed3.ReadOnly_ = True
        Colunaed3.Somatorio = False
        Colunaed3.Tabela_Dominio = ""
        Colunaed3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed3.Visible = True
        Colunaed3.Width = 20
        '
        'Colunaed4
        '
        Colunaed4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed4.ColunaFinal = -1
        Colunaed4.ColunaInicial = -1
        Colunaed4.ColunaPai = ""
        Colunaed4.DataPropertyName = "siglaSistema"
        Colunaed4.HeaderText = "Sistema Origem"
        Colunaed4.Historico_PRCombos = ""
        Colunaed4.Mascara = ""
        Colunaed4.Mostrar_Codigo_Dominio = False
        Colunaed4.Name = "sistemaOrigem"
        Colunaed4.Nivel = 0
        Colunaed4.Ordenavel = True
        Colunaed4.ReadOnly = True
        Colunaed4.ReadOnly_ = True
        Colunaed4.Somatorio = False
        Colunaed4.Tabela_Dominio = ""
        Colunaed4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed4.Visible = True
        Colunaed4.Width = 97
        '
        'Colunaed5
        '
        Colunaed5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed5.ColunaFinal = -1
        Colunaed5.ColunaInicial = -1
        Colunaed5.ColunaPai = ""
        Colunaed5.DataPropertyName = "codEditalFormatado"
        Colunaed5.HeaderText = "Nº Edital"
        Colunaed5.Historico_PRCombos = ""
        Colunaed5.Mascara = ""
        Colunaed5.Mostrar_Codigo_Dominio = False
        Colunaed5.Name = "nroEdital"
        Colunaed5.Nivel = 0
        Colunaed5.Ordenavel = True
        Colunaed5.ReadOnly = True
        Colunaed5.ReadOnly_ = True
        Colunaed5.Somatorio = False
        Colunaed5.Tabela_Dominio = ""
        Colunaed5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed5.Visible = True
        Colunaed5.Width = 68
        '
        'Colunaed6
        '
        Colunaed6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed6.ColunaFinal = -1
        Colunaed6.ColunaInicial = -1
        Colunaed6.ColunaPai = ""
        Colunaed6.DataPropertyName = "tipoDocumentoED.descricao"
        Colunaed6.HeaderText = "Tipo Documento"
        Colunaed6.Historico_PRCombos = ""
        Colunaed6.Mascara = ""
        Colunaed6.Mostrar_Codigo_Dominio = False
        Colunaed6.Name = "tipoDocumento"
        Colunaed6.Nivel = 0
        Colunaed6.Ordenavel = True
        Colunaed6.ReadOnly = True
        Colunaed6.ReadOnly_ = True
        Colunaed6.Somatorio = False
        Colunaed6.Tabela_Dominio = ""
        Colunaed6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed6.Visible = True
        Colunaed6.Width = 102
        '
        'Colunaed7
        '
        Colunaed7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed7.ColunaFinal = -1
        Colunaed7.ColunaInicial = -1
        Colunaed7.ColunaPai = ""
        Colunaed7.DataPropertyName = "codGddSituacEdital"
        Colunaed7.HeaderText = "Situação"
        Colunaed7.Historico_PRCombos = ""
        Colunaed7.Mascara = ""
        Colunaed7.Mostrar_Codigo_Dominio = False
        Colunaed7.Name = "situacao"
        Colunaed7.Nivel = 0
        Colunaed7.Ordenavel = True
        Colunaed7.ReadOnly = True
        Colunaed7.ReadOnly_ = True
        Colunaed7.Somatorio = False
        Colunaed7.Tabela_Dominio = "GPNSITUACAOEDITAL"
        Colunaed7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed7.Visible = True
        Colunaed7.Width = 74
        '
        'Colunaed8
        '
        Colunaed8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed8.ColunaFinal = -1
        Colunaed8.ColunaInicial = -1
        Colunaed8.ColunaPai = ""
        Colunaed8.DataPropertyName = "dthGeracao"
        Colunaed8.HeaderText = "Data Geração"
        Colunaed8.Historico_PRCombos = ""
        Colunaed8.Mascara = ""
        Colunaed8.Mostrar_Codigo_Dominio = False
        Colunaed8.Name = "dtGeracao"
        Colunaed8.Nivel = 0
        Colunaed8.Ordenavel = True
        Colunaed8.ReadOnly = True
        Colunaed8.ReadOnly_ = True
        Colunaed8.Somatorio = False
        Colunaed8.Tabela_Dominio = ""
        Colunaed8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed8.Visible = True
        Colunaed8.Width = 91
        '
        'Colunaed9
        '
        Colunaed9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed9.ColunaFinal = -1
        Colunaed9.ColunaInicial = -1
        Colunaed9.ColunaPai = ""
        Colunaed9.DataPropertyName = "dthConfirmacao"
        Colunaed9.HeaderText = "Data Confirmação"
        Colunaed9.Historico_PRCombos = ""
        Colunaed9.Mascara = ""
        Colunaed9.Mostrar_Codigo_Dominio = False
        Colunaed9.Name = "dthConfirmacao"
        Colunaed9.Nivel = 0
        Colunaed9.Ordenavel = True
        Colunaed9.ReadOnly = True
        Colunaed9.ReadOnly_ = True
        Colunaed9.Somatorio = False
        Colunaed9.Tabela_Dominio = ""
        Colunaed9.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed9.Visible = True
        Colunaed9.Width = 107
        '
        'Colunaed10
        '
        Colunaed10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed10.ColunaFinal = -1
        Colunaed10.ColunaInicial = -1
        Colunaed10.ColunaPai = ""
        Colunaed10.DataPropertyName = "dthEnvioPublicacao"
        Colunaed10.HeaderText = "Data Envio"
        Colunaed10.Historico_PRCombos = ""
        Colunaed10.Mascara = ""
        Colunaed10.Mostrar_Codigo_Dominio = False
        Colunaed10.Name = "dthEnvioPublicacao"
        Colunaed10.Nivel = 0
        Colunaed10.Ordenavel = True
        Colunaed10.ReadOnly = True
        Colunaed10.ReadOnly_ = True
        Colunaed10.Somatorio = False
        Colunaed10.Tabela_Dominio = ""
        Colunaed10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed10.Visible = True
        Colunaed10.Width = 79
        '
        'Colunaed11
        '
        Colunaed11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed11.ColunaFinal = -1
        Colunaed11.ColunaInicial = -1
        Colunaed11.ColunaPai = ""
        Colunaed11.DataPropertyName = "dthPublicacao"
        Colunaed11.HeaderText = "Data Publicação"
        Colunaed11.Historico_PRCombos = ""
        Colunaed11.Mascara = ""
        Colunaed11.Mostrar_Codigo_Dominio = False
        Colunaed11.Name = "dtPublicacao"
        Colunaed11.Nivel = 0
        Colunaed11.Ordenavel = True
        Colunaed11.ReadOnly = True
        Colunaed11.ReadOnly_ = True
        Colunaed11.Somatorio = False
        Colunaed11.Tabela_Dominio = ""
        Colunaed11.Tag = JalsaRia.BaseColunaED.enTypeTag.data_hms
        Colunaed11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed11.Visible = True
        Colunaed11.Width = 102
        '
        'Colunaed12
        '
        Colunaed12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed12.ColunaFinal = -1
        Colunaed12.ColunaInicial = -1
        Colunaed12.ColunaPai = ""
        Colunaed12.DataPropertyName = "dthCancelamento"
        Colunaed12.HeaderText = "Data Cancelamento"
        Colunaed12.Historico_PRCombos = ""
        Colunaed12.Mascara = ""
        Colunaed12.Mostrar_Codigo_Dominio = False
        Colunaed12.Name = "dtCancelamento"
        Colunaed12.Nivel = 0
        Colunaed12.Ordenavel = True
        Colunaed12.ReadOnly = True
        Colunaed12.ReadOnly_ = True
        Colunaed12.Somatorio = False
        Colunaed12.Tabela_Dominio = ""
        Colunaed12.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed12.Visible = True
        Colunaed12.Width = 115
        '
        'Colunaed1
        '
        Colunaed1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed1.ColunaFinal = -1
        Colunaed1.ColunaInicial = -1
        Colunaed1.ColunaPai = ""
        Colunaed1.DataPropertyName = "qtdGerada"
        Colunaed1.HeaderText = "Qtd. Processos Notificados"
        Colunaed1.Historico_PRCombos = ""
        Colunaed1.Mascara = ""
        Colunaed1.Mostrar_Codigo_Dominio = False
        Colunaed1.Name = "qtdProcessosNotif"
        Colunaed1.Nivel = 0
        Colunaed1.Ordenavel = True
        Colunaed1.ReadOnly = True
        Colunaed1.ReadOnly_ = True
        Colunaed1.Somatorio = False
        Colunaed1.Tabela_Dominio = ""
        Colunaed1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed1.Visible = True
        Colunaed1.Width = 146
        '
        'Colunaed2
        '
        Colunaed2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed2.ColunaFinal = -1
        Colunaed2.ColunaInicial = -1
        Colunaed2.ColunaPai = ""
        Colunaed2.DataPropertyName = "clientePublicacao"
        Colunaed2.HeaderText = "ClientePublicacao"
        Colunaed2.Historico_PRCombos = ""
        Colunaed2.Mascara = ""
        Colunaed2.Mostrar_Codigo_Dominio = False
        Colunaed2.Name = "clientePublicacao"
        Colunaed2.Nivel = 0
        Colunaed2.Ordenavel = True
        Colunaed2.ReadOnly = True
        Colunaed2.ReadOnly_ = True
        Colunaed2.Somatorio = False
        Colunaed2.Tabela_Dominio = ""
        Colunaed2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed2.Visible = False
        Colunaed2.Width = 117
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {Colunaed3, Colunaed4, Colunaed5, Colunaed6, Colunaed7, Colunaed8, Colunaed9, Colunaed10, Colunaed11, Colunaed12, Colunaed1, Colunaed2})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Controls.Add(Me.txtNroEdital)
        Me.PrLista1.Controls.Add(Me.cmbSistemaOrigem)
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = True
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.ListaDragImage = Nothing
        Me.PrLista1.Location = New System.Drawing.Point(0, 0)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = True
        Me.PrLista1.Size = New System.Drawing.Size(693, 549)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'cmbSistemaOrigem
        '
        Me.cmbSistemaOrigem.AceitaAcentos = True
        Me.cmbSistemaOrigem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbSistemaOrigem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbSistemaOrigem.ChaveHistorico = ""
        Me.cmbSistemaOrigem.ColDelim = "|"
        Me.cmbSistemaOrigem.DisplayMember = ""
        Me.cmbSistemaOrigem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSistemaOrigem.Itens.Add("GPN")
        Me.cmbSistemaOrigem.Itens.Add("HAB")
        Me.cmbSistemaOrigem.Itens.Add("SIT")
        Me.cmbSistemaOrigem.LabelText = "Sistema de Origem:"
        Me.cmbSistemaOrigem.LeftControl = 110
        Me.cmbSistemaOrigem.ListIndex = -1
        Me.cmbSistemaOrigem.Location = New System.Drawing.Point(12, 12)
        Me.cmbSistemaOrigem.MaxLength = 0
        Me.cmbSistemaOrigem.Name = "cmbSistemaOrigem"
        Me.cmbSistemaOrigem.ReadOnly = False
        Me.cmbSistemaOrigem.ReadOnly_ = False
        Me.cmbSistemaOrigem.SelectedIndex = -1
        Me.cmbSistemaOrigem.SelectedItem = Nothing
        Me.cmbSistemaOrigem.SelectionLength = -1
        Me.cmbSistemaOrigem.SelectionStart = -1
        Me.cmbSistemaOrigem.Size = New System.Drawing.Size(202, 21)
        Me.cmbSistemaOrigem.SomenteMaiusculas = False
        Me.cmbSistemaOrigem.Sorted = False
        Me.cmbSistemaOrigem.TabIndex = 45
        Me.cmbSistemaOrigem.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbSistemaOrigem.UsarHistorico = False
        Me.cmbSistemaOrigem.Value = Nothing
        Me.cmbSistemaOrigem.ValueCol = 0
        Me.cmbSistemaOrigem.ValueMember = ""
        '
        'rbtnPeriodo
        '
        Me.rbtnPeriodo.AutoSize = True
        Me.rbtnPeriodo.Location = New System.Drawing.Point(80, 120)
        Me.rbtnPeriodo.Name = "rbtnPeriodo"
        Me.rbtnPeriodo.Size = New System.Drawing.Size(14, 13)
        Me.rbtnPeriodo.TabIndex = 10
        Me.rbtnPeriodo.UseVisualStyleBackColor = True
        '
        'rbtnAtual
        '
        Me.rbtnAtual.AutoSize = True
        Me.rbtnAtual.Checked = True
        Me.rbtnAtual.Location = New System.Drawing.Point(12, 117)
        Me.rbtnAtual.Name = "rbtnAtual"
        Me.rbtnAtual.Size = New System.Drawing.Size(49, 17)
        Me.rbtnAtual.TabIndex = 11
        Me.rbtnAtual.TabStop = True
        Me.rbtnAtual.Text = "Atual"
        Me.rbtnAtual.UseVisualStyleBackColor = True
        '
        'frmPesquisarEdital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(693, 549)
        Me.Controls.Add(Me.rbtnAtual)
        Me.Controls.Add(Me.rbtnPeriodo)
        Me.Controls.Add(Me.PrButton1)
        Me.Controls.Add(Me.txtPena)
        Me.Controls.Add(Me.txtPeriodoFinal)
        Me.Controls.Add(Me.txtPeriodoInicial)
        Me.Controls.Add(Me.cmbSituacao)
        Me.Controls.Add(Me.cmbTipoDocumento)
        Me.Controls.Add(Me.PrLista1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(709, 494)
        Me.Name = "frmPesquisarEdital"
        Me.Text = "Pesquisar Edital"
        Me.PrLista1.ResumeLayout(False)
        Me.PrLista1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents txtNroEdital As JalsaRia.prTextBox
    Friend WithEvents cmbTipoDocumento As JalsaRia.prCombo
    Friend WithEvents cmbSituacao As JalsaRia.prCombo
    Friend WithEvents txtPeriodoInicial As JalsaRia.prTextBox
    Friend WithEvents txtPeriodoFinal As JalsaRia.prTextBox
    Friend WithEvents txtPena As JalsaRia.prTextBox
    Friend WithEvents PrButton1 As JalsaRia.prButton
    Friend WithEvents rbtnPeriodo As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnAtual As System.Windows.Forms.RadioButton
    Friend WithEvents cmbSistemaOrigem As JalsaRia.prCombo
End Class
