<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLancamentoNotificacaoPessoal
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NumeroNotificacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Condutor As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataNotificacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim tipoLancamento As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim observacao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim CNH As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Processo As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Sistema As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLancamentoNotificacaoPessoal))
        Me.prDataNotificacao = New JalsaRia.prDataHora
        Me.txtNumeroNotificacao = New JalsaRia.prTextBox
        Me.btnOkCancelarNotificacao = New JalsaRia.prOkCancelarAjuda
        Me.gbLoteNotificacoes = New System.Windows.Forms.GroupBox
        Me.btnRemover = New JalsaRia.prButton
        Me.btnInserir = New JalsaRia.prButton
        Me.PrListaLancNotificacao = New JalsaRia.prLista
        Me.cmbTipoLancamento = New JalsaRia.prCombo
        Me.txtObs = New JalsaRia.prTextBox
        Me.gbLoteNotificacoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'prDataNotificacao
        '
        Me.prDataNotificacao.AccessibleRole = Nothing
        Me.prDataNotificacao.AceitaAcentos = True
        Me.prDataNotificacao.AutoScrollMargin = Nothing
        Me.prDataNotificacao.AutoScrollMinSize = Nothing
        Me.prDataNotificacao.BackgroundImage = Nothing
        Me.prDataNotificacao.BackgroundImageLayout = Nothing
        Me.prDataNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataNotificacao.BorderStyle = Nothing
        Me.prDataNotificacao.CausesValidation = Nothing
        Me.prDataNotificacao.ComMascara = True
        Me.prDataNotificacao.DataMaxima = ""
        Me.prDataNotificacao.DataMinima = ""
        Me.prDataNotificacao.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataNotificacao.ExibeCalendario = False
        Me.prDataNotificacao.HM = "0000"
        Me.prDataNotificacao.HMS = "000000"
        Me.prDataNotificacao.LabelText = "Data da Notificação:"
        Me.prDataNotificacao.LeftControl = 110
        Me.prDataNotificacao.Location = New System.Drawing.Point(24, 39)
        Me.prDataNotificacao.Mask = "00/00/0000"
        Me.prDataNotificacao.MaxLenght = 0
        Me.prDataNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataNotificacao.Multiline = False
        Me.prDataNotificacao.Name = "prDataNotificacao"
        Me.prDataNotificacao.NoBorderReadOnly = False
        Me.prDataNotificacao.ReadOnly = False
        Me.prDataNotificacao.ReadOnly_ = False
        Me.prDataNotificacao.SAMD = "00000000"
        Me.prDataNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataNotificacao.SelectedText = ""
        Me.prDataNotificacao.SelectionLength = 0
        Me.prDataNotificacao.SelectionStart = 0
        Me.prDataNotificacao.Size = New System.Drawing.Size(180, 20)
        Me.prDataNotificacao.SomenteMaiusculas = False
        Me.prDataNotificacao.TabelaAceitos = ""
        Me.prDataNotificacao.TabelaNaoAceitos = ""
        Me.prDataNotificacao.TabIndex = 1
        Me.prDataNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataNotificacao.UsarAceitosNaoAceitos = False
        Me.prDataNotificacao.UseWaitCursor = Nothing
        Me.prDataNotificacao.ValorObrigatorio = False
        '
        'txtNumeroNotificacao
        '
        Me.txtNumeroNotificacao.AccessibleRole = Nothing
        Me.txtNumeroNotificacao.AceitaAcentos = True
        Me.txtNumeroNotificacao.AutoScrollMargin = Nothing
        Me.txtNumeroNotificacao.AutoScrollMinSize = Nothing
        Me.txtNumeroNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroNotificacao.BackgroundImage = Nothing
        Me.txtNumeroNotificacao.BackgroundImageLayout = Nothing
        Me.txtNumeroNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNotificacao.BorderStyle = Nothing
        Me.txtNumeroNotificacao.CausesValidation = Nothing
        Me.txtNumeroNotificacao.ComMascara = False
        Me.txtNumeroNotificacao.LabelText = "Número da Notificação:"
        Me.txtNumeroNotificacao.LeftControl = 125
        Me.txtNumeroNotificacao.Location = New System.Drawing.Point(6, 19)
        Me.txtNumeroNotificacao.Mask = ""
        Me.txtNumeroNotificacao.MaxLenght = 5
        Me.txtNumeroNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroNotificacao.Multiline = False
        Me.txtNumeroNotificacao.Name = "txtNumeroNotificacao"
        Me.txtNumeroNotificacao.NoBorderReadOnly = False
        Me.txtNumeroNotificacao.ReadOnly = False
        Me.txtNumeroNotificacao.ReadOnly_ = False
        Me.txtNumeroNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNotificacao.SelectedText = ""
        Me.txtNumeroNotificacao.SelectionLength = 0
        Me.txtNumeroNotificacao.SelectionStart = 0
        Me.txtNumeroNotificacao.Size = New System.Drawing.Size(174, 20)
        Me.txtNumeroNotificacao.SomenteMaiusculas = False
        Me.txtNumeroNotificacao.TabelaAceitos = ""
        Me.txtNumeroNotificacao.TabelaNaoAceitos = ""
        Me.txtNumeroNotificacao.TabIndex = 0
        Me.txtNumeroNotificacao.TextValor = CType(0, Double)
        Me.txtNumeroNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtNumeroNotificacao.UsarAceitosNaoAceitos = False
        Me.txtNumeroNotificacao.UseWaitCursor = Nothing
        Me.txtNumeroNotificacao.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroNotificacao.VlrMaxTamanho = CType(0, Short)
        '
        'btnOkCancelarNotificacao
        '
        Me.btnOkCancelarNotificacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOkCancelarNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.btnOkCancelarNotificacao.CancelarEnabled = True
        Me.btnOkCancelarNotificacao.CancelarText = "Cancelar"
        Me.btnOkCancelarNotificacao.Location = New System.Drawing.Point(606, 12)
        Me.btnOkCancelarNotificacao.Name = "btnOkCancelarNotificacao"
        Me.btnOkCancelarNotificacao.OKEnabled = True
        Me.btnOkCancelarNotificacao.OKText = "OK"
        Me.btnOkCancelarNotificacao.ReadOnly = False
        Me.btnOkCancelarNotificacao.Size = New System.Drawing.Size(81, 81)
        Me.btnOkCancelarNotificacao.TabIndex = 4
        '
        'gbLoteNotificacoes
        '
        Me.gbLoteNotificacoes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbLoteNotificacoes.Controls.Add(Me.btnRemover)
        Me.gbLoteNotificacoes.Controls.Add(Me.btnInserir)
        Me.gbLoteNotificacoes.Controls.Add(Me.txtNumeroNotificacao)
        Me.gbLoteNotificacoes.Controls.Add(Me.PrListaLancNotificacao)
        Me.gbLoteNotificacoes.Location = New System.Drawing.Point(18, 119)
        Me.gbLoteNotificacoes.Name = "gbLoteNotificacoes"
        Me.gbLoteNotificacoes.Size = New System.Drawing.Size(586, 284)
        Me.gbLoteNotificacoes.TabIndex = 3
        Me.gbLoteNotificacoes.TabStop = False
        Me.gbLoteNotificacoes.Text = "Lote de Notificações"
        '
        'btnRemover
        '
        Me.btnRemover.Location = New System.Drawing.Point(499, 19)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 2
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'btnInserir
        '
        Me.btnInserir.Location = New System.Drawing.Point(418, 19)
        Me.btnInserir.Name = "btnInserir"
        Me.btnInserir.Size = New System.Drawing.Size(75, 23)
        Me.btnInserir.TabIndex = 1
        Me.btnInserir.Text = "Inserir"
        Me.btnInserir.UseVisualStyleBackColor = True
        '
        'PrListaLancNotificacao
        '
        Me.PrListaLancNotificacao.AccessibleRole = Nothing
        Me.PrListaLancNotificacao.AlturaCriterio = 88
        Me.PrListaLancNotificacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrListaLancNotificacao.AutoScrollMargin = Nothing
        Me.PrListaLancNotificacao.AutoScrollMinSize = Nothing
        Me.PrListaLancNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrListaLancNotificacao.BackgroundImage = Nothing
        Me.PrListaLancNotificacao.BackgroundImageLayout = Nothing
        Me.PrListaLancNotificacao.BarraCriteriosInfoMsg = Nothing
        Me.PrListaLancNotificacao.BarraCriteriosSSTab = Nothing
        Me.PrListaLancNotificacao.BarraStatus = False
        Me.PrListaLancNotificacao.BorderStyle = Nothing
        Me.PrListaLancNotificacao.BotaoDetalhesAlturaBotao = 23
        Me.PrListaLancNotificacao.BotaoDetalhesGerarBotao = True
        Me.PrListaLancNotificacao.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrListaLancNotificacao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrListaLancNotificacao.BotaoDetalhesToolTip = "Detalhes"
        Me.PrListaLancNotificacao.BotaoDetalhesVisible = False
        Me.PrListaLancNotificacao.BotaoEditarAlturaBotao = 23
        Me.PrListaLancNotificacao.BotaoEditarGerarBotao = True
        Me.PrListaLancNotificacao.BotaoEditarTitulo = "Editar..."
        Me.PrListaLancNotificacao.BotaoEditarTituloBotao = "Editar..."
        Me.PrListaLancNotificacao.BotaoEditarToolTip = "Editar"
        Me.PrListaLancNotificacao.BotaoEditarVisible = True
        Me.PrListaLancNotificacao.BotaoExcluirAlturaBotao = 23
        Me.PrListaLancNotificacao.BotaoExcluirGerarBotao = True
        Me.PrListaLancNotificacao.BotaoExcluirTitulo = "Excluir"
        Me.PrListaLancNotificacao.BotaoExcluirTituloBotao = "Excluir"
        Me.PrListaLancNotificacao.BotaoExcluirToolTip = "Excluir"
        Me.PrListaLancNotificacao.BotaoExcluirVisible = True
        Me.PrListaLancNotificacao.BotaoImprimirEnable = False
        Me.PrListaLancNotificacao.BotaoImprimirText = "Imprimir"
        Me.PrListaLancNotificacao.BotaoImprimirVisible = False
        Me.PrListaLancNotificacao.BotaoLimparVisible = False
        Me.PrListaLancNotificacao.BotaoLocalizarDefault = False
        Me.PrListaLancNotificacao.BotaoLocalizarEnable = True
        Me.PrListaLancNotificacao.BotaoLocalizarText = "Localizar"
        Me.PrListaLancNotificacao.BotaoLocalizarVisible = False
        Me.PrListaLancNotificacao.BotaoMovBaixo = True
        Me.PrListaLancNotificacao.BotaoMovCima = True
        Me.PrListaLancNotificacao.BotaoNovoAlturaBotao = 23
        Me.PrListaLancNotificacao.BotaoNovoGerarBotao = True
        Me.PrListaLancNotificacao.BotaoNovoTitulo = "Novo..."
        Me.PrListaLancNotificacao.BotaoNovoTituloBotao = "Novo..."
        Me.PrListaLancNotificacao.BotaoNovoToolTip = "Novo"
        Me.PrListaLancNotificacao.BotaoNovoVisible = True
        Me.PrListaLancNotificacao.BotaoOkEnabled = True
        Me.PrListaLancNotificacao.BotaoOkTitulo = "OK"
        Me.PrListaLancNotificacao.BotaoRodapeEnable = True
        Me.PrListaLancNotificacao.BotaoRodapeText = "Mais"
        Me.PrListaLancNotificacao.BotaoRodapeVisible = False
        Me.PrListaLancNotificacao.BotoesAlinharAoTopoDoGrid = True
        Me.PrListaLancNotificacao.BotoesFecharAjuda = False
        Me.PrListaLancNotificacao.BotoesLaterais = False
        Me.PrListaLancNotificacao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrListaLancNotificacao.CabecalhoMultiLinha = False
        Me.PrListaLancNotificacao.CabecalhoTituloImpressao = Nothing
        Me.PrListaLancNotificacao.CausesValidation = Nothing
        NumeroNotificacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        NumeroNotificacao.ColunaFinal = -1
        NumeroNotificacao.ColunaInicial = -1
        NumeroNotificacao.ColunaPai = ""
        NumeroNotificacao.DataPropertyName = "nroNotificacao"
        NumeroNotificacao.HeaderText = "Número da Notificação"
        NumeroNotificacao.Historico_PRCombos = ""
        NumeroNotificacao.Mascara = ""
        NumeroNotificacao.Mostrar_Codigo_Dominio = False
        NumeroNotificacao.Name = "NumeroNotificacao"
        NumeroNotificacao.Nivel = 0
        NumeroNotificacao.Ordenavel = True
        NumeroNotificacao.ReadOnly = True
        NumeroNotificacao.ReadOnly_ = True
        NumeroNotificacao.Somatorio = False
        NumeroNotificacao.Tabela_Dominio = ""
        NumeroNotificacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        NumeroNotificacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        NumeroNotificacao.Visible = True
        NumeroNotificacao.Width = 140
        Condutor.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Condutor.ColunaFinal = -1
        Condutor.ColunaInicial = -1
        Condutor.ColunaPai = ""
        Condutor.DataPropertyName = "condutor"
        Condutor.HeaderText = "Condutor"
        Condutor.Historico_PRCombos = ""
        Condutor.Mascara = ""
        Condutor.Mostrar_Codigo_Dominio = False
        Condutor.Name = "Condutor"
        Condutor.Nivel = 0
        Condutor.Ordenavel = True
        Condutor.ReadOnly = True
        Condutor.ReadOnly_ = True
        Condutor.Somatorio = False
        Condutor.Tabela_Dominio = ""
        Condutor.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Condutor.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Condutor.Visible = True
        Condutor.Width = 100
        DataNotificacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataNotificacao.ColunaFinal = -1
        DataNotificacao.ColunaInicial = -1
        DataNotificacao.ColunaPai = ""
        DataNotificacao.DataPropertyName = ""
        DataNotificacao.HeaderText = "Data Notificação"
        DataNotificacao.Historico_PRCombos = ""
        DataNotificacao.Mascara = ""
        DataNotificacao.Mostrar_Codigo_Dominio = False
        DataNotificacao.Name = "DataNotificacao"
        DataNotificacao.Nivel = 0
        DataNotificacao.Ordenavel = True
        DataNotificacao.ReadOnly = True
        DataNotificacao.ReadOnly_ = True
        DataNotificacao.Somatorio = False
        DataNotificacao.Tabela_Dominio = ""
        DataNotificacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataNotificacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataNotificacao.Visible = True
        DataNotificacao.Width = 130
        tipoLancamento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        tipoLancamento.ColunaFinal = -1
        tipoLancamento.ColunaInicial = -1
        tipoLancamento.ColunaPai = ""
        tipoLancamento.DataPropertyName = ""
        tipoLancamento.HeaderText = "Tipo Lançamento"
        tipoLancamento.Historico_PRCombos = ""
        tipoLancamento.Mascara = ""
        tipoLancamento.Mostrar_Codigo_Dominio = False
        tipoLancamento.Name = "tipoLancamento"
        tipoLancamento.Nivel = 0
        tipoLancamento.Ordenavel = True
        tipoLancamento.ReadOnly = True
        tipoLancamento.ReadOnly_ = True
        tipoLancamento.Somatorio = False
        tipoLancamento.Tabela_Dominio = ""
        tipoLancamento.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        tipoLancamento.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        tipoLancamento.Visible = True
        tipoLancamento.Width = 100
        observacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        observacao.ColunaFinal = -1
        observacao.ColunaInicial = -1
        observacao.ColunaPai = ""
        observacao.DataPropertyName = ""
        observacao.HeaderText = "Observação"
        observacao.Historico_PRCombos = ""
        observacao.Mascara = ""
        observacao.Mostrar_Codigo_Dominio = False
        observacao.Name = "observacao"
        observacao.Nivel = 0
        observacao.Ordenavel = True
        observacao.ReadOnly = True
        observacao.ReadOnly_ = True
        observacao.Somatorio = False
        observacao.Tabela_Dominio = ""
        observacao.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        observacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        observacao.Visible = True
        observacao.Width = 100
        CNH.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CNH.ColunaFinal = -1
        CNH.ColunaInicial = -1
        CNH.ColunaPai = ""
        CNH.DataPropertyName = "cnh"
        CNH.HeaderText = "CNH"
        CNH.Historico_PRCombos = ""
        CNH.Mascara = ""
        CNH.Mostrar_Codigo_Dominio = False
        CNH.Name = "CNH"
        CNH.Nivel = 0
        CNH.Ordenavel = True
        CNH.ReadOnly = True
        CNH.ReadOnly_ = True
        CNH.Somatorio = False
        CNH.Tabela_Dominio = ""
        CNH.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        CNH.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        CNH.Visible = True
        CNH.Width = 100
        Processo.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Processo.ColunaFinal = -1
        Processo.ColunaInicial = -1
        Processo.ColunaPai = ""
        Processo.DataPropertyName = ""
        Processo.HeaderText = "Processo"
        Processo.Historico_PRCombos = ""
        Processo.Mascara = ""
        Processo.Mostrar_Codigo_Dominio = False
        Processo.Name = "Processo"
        Processo.Nivel = 0
        Processo.Ordenavel = True
        Processo.ReadOnly = True
        Processo.ReadOnly_ = True
        Processo.Somatorio = False
        Processo.Tabela_Dominio = ""
        Processo.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Processo.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Processo.Visible = True
        Processo.Width = 100
        Sistema.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Sistema.ColunaFinal = -1
        Sistema.ColunaInicial = -1
        Sistema.ColunaPai = ""
        Sistema.DataPropertyName = "sistema"
        Sistema.HeaderText = "Sistema"
        Sistema.Historico_PRCombos = ""
        Sistema.Mascara = ""
        Sistema.Mostrar_Codigo_Dominio = False
        Sistema.Name = "Sistema"
        Sistema.Nivel = 0
        Sistema.Ordenavel = True
        Sistema.ReadOnly = True
        Sistema.ReadOnly_ = True
        Sistema.Somatorio = False
        Sistema.Tabela_Dominio = ""
        Sistema.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Sistema.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Sistema.Visible = False
        Sistema.Width = 100
        Me.PrListaLancNotificacao.Colunas.AddRange(New JalsaRia.ColunaED() {NumeroNotificacao, Condutor, DataNotificacao, tipoLancamento, observacao, CNH, Processo, Sistema})
        Me.PrListaLancNotificacao.ContadorPlural = "itens listados"
        Me.PrListaLancNotificacao.ContadorSingular = "item listado"
        Me.PrListaLancNotificacao.Dialogo = False
        Me.PrListaLancNotificacao.ExecutaEventoMenuClick = True
        Me.PrListaLancNotificacao.GridLines = True
        Me.PrListaLancNotificacao.InfoStatus = ""
        Me.PrListaLancNotificacao.ItemEDSelecionado = Nothing
        Me.PrListaLancNotificacao.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrListaLancNotificacao.LinhaColunaBaseZERO = True
        Me.PrListaLancNotificacao.Location = New System.Drawing.Point(6, 61)
        Me.PrListaLancNotificacao.MultiSelect = True
        Me.PrListaLancNotificacao.Name = "PrListaLancNotificacao"
        Me.PrListaLancNotificacao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.PrListaLancNotificacao.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrListaLancNotificacao.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrListaLancNotificacao.Size = New System.Drawing.Size(574, 220)
        Me.PrListaLancNotificacao.TabIndex = 3
        Me.PrListaLancNotificacao.TemCriterios = False
        Me.PrListaLancNotificacao.TotalizacaoAtiva = False
        Me.PrListaLancNotificacao.UseWaitCursor = Nothing
        '
        'cmbTipoLancamento
        '
        Me.cmbTipoLancamento.AceitaAcentos = True
        Me.cmbTipoLancamento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoLancamento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoLancamento.ChaveHistorico = ""
        Me.cmbTipoLancamento.ColDelim = "|"
        Me.cmbTipoLancamento.DisplayMember = ""
        Me.cmbTipoLancamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoLancamento.LabelText = "Tipo de Lançamento:"
        Me.cmbTipoLancamento.LeftControl = 110
        Me.cmbTipoLancamento.ListIndex = -1
        Me.cmbTipoLancamento.Location = New System.Drawing.Point(24, 12)
        Me.cmbTipoLancamento.MaxLength = 0
        Me.cmbTipoLancamento.Name = "cmbTipoLancamento"
        Me.cmbTipoLancamento.ReadOnly = False
        Me.cmbTipoLancamento.ReadOnly_ = False
        Me.cmbTipoLancamento.SelectedIndex = -1
        Me.cmbTipoLancamento.SelectedItem = Nothing
        Me.cmbTipoLancamento.SelectionLength = -1
        Me.cmbTipoLancamento.SelectionStart = -1
        Me.cmbTipoLancamento.Size = New System.Drawing.Size(412, 21)
        Me.cmbTipoLancamento.Sorted = False
        Me.cmbTipoLancamento.TabIndex = 0
        Me.cmbTipoLancamento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbTipoLancamento.UsarHistorico = False
        Me.cmbTipoLancamento.Value = Nothing
        Me.cmbTipoLancamento.ValueCol = 1
        Me.cmbTipoLancamento.ValueMember = ""
        '
        'txtObs
        '
        Me.txtObs.AccessibleRole = Nothing
        Me.txtObs.AceitaAcentos = True
        Me.txtObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.AutoScrollMargin = Nothing
        Me.txtObs.AutoScrollMinSize = Nothing
        Me.txtObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtObs.BackColor = System.Drawing.Color.Transparent
        Me.txtObs.BackgroundImage = Nothing
        Me.txtObs.BackgroundImageLayout = Nothing
        Me.txtObs.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.BorderStyle = Nothing
        Me.txtObs.CausesValidation = Nothing
        Me.txtObs.ComMascara = False
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 110
        Me.txtObs.Location = New System.Drawing.Point(24, 65)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 100
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.ReadOnly = False
        Me.txtObs.ReadOnly_ = False
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(568, 48)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = ""
        Me.txtObs.TabIndex = 2
        Me.txtObs.TextValor = CType(0, Double)
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = False
        Me.txtObs.UseWaitCursor = Nothing
        Me.txtObs.VlrMaxDecimais = CType(0, Short)
        Me.txtObs.VlrMaxTamanho = CType(0, Short)
        '
        'frmLancamentoNotificacaoPessoal
        '
        Me.AcceptButton = Me.btnInserir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 415)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.cmbTipoLancamento)
        Me.Controls.Add(Me.gbLoteNotificacoes)
        Me.Controls.Add(Me.btnOkCancelarNotificacao)
        Me.Controls.Add(Me.prDataNotificacao)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(704, 451)
        Me.Name = "frmLancamentoNotificacaoPessoal"
        Me.Text = "Lançamento Notificação Pessoal - 48 Horas"
        Me.gbLoteNotificacoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDataNotificacao As JalsaRia.prDataHora
    Friend WithEvents txtNumeroNotificacao As JalsaRia.prTextBox
    Friend WithEvents btnOkCancelarNotificacao As JalsaRia.prOkCancelarAjuda
    Friend WithEvents gbLoteNotificacoes As System.Windows.Forms.GroupBox
    Friend WithEvents PrListaLancNotificacao As JalsaRia.prLista
    Friend WithEvents btnRemover As JalsaRia.prButton
    Friend WithEvents btnInserir As JalsaRia.prButton
    Friend WithEvents cmbTipoLancamento As JalsaRia.prCombo
    Friend WithEvents txtObs As JalsaRia.prTextBox
End Class
