<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaCondutor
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisaCondutor))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrLista1 = New JalsaRia.prLista
        Me.lblAviso = New System.Windows.Forms.Label
        Me.tabCriterios = New System.Windows.Forms.TabControl
        Me.tabProcesso = New System.Windows.Forms.TabPage
        Me.cmbCodProcPen = New JalsaRia.prCombo
        Me.tabDocumento = New System.Windows.Forms.TabPage
        Me.ucDocumento = New PRILAREN.ucPesquisarIndividuoDocumento
        Me.tabInfPessoais = New System.Windows.Forms.TabPage
        Me.tbpProtocolo = New System.Windows.Forms.TabPage
        Me.prTxtNumeroProtocolo = New JalsaRia.prTextBox
        Me.ucInfoPessoais = New PRILAREN.ucPesquisarIndividuoInfoPessoais
        Me.PrLista1.SuspendLayout()
        Me.tabCriterios.SuspendLayout()
        Me.tabProcesso.SuspendLayout()
        Me.tabDocumento.SuspendLayout()
        Me.tabInfPessoais.SuspendLayout()
        Me.tbpProtocolo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 150
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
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
        Me.PrLista1.BotaoDetalhesVisible = True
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
        Me.PrLista1.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nome"
        ColunaED1.HeaderText = "Nome Condutor"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Coluna0"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 97
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "identidade"
        ColunaED2.HeaderText = "Nº Identidade"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Coluna1"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 89
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "ufIdent"
        ColunaED3.HeaderText = "UF"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Coluna2"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 46
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "registro"
        ColunaED4.HeaderText = "CNH"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Coluna3"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 55
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "cpf"
        ColunaED5.HeaderText = "CPF"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Coluna4"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 52
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "mae"
        ColunaED6.HeaderText = "Mãe"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Coluna5"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 53
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "pai"
        ColunaED7.HeaderText = "Pai"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Coluna6"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 47
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Controls.Add(Me.lblAviso)
        Me.PrLista1.Controls.Add(Me.tabCriterios)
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
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Paisagem
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = False
        Me.PrLista1.Size = New System.Drawing.Size(698, 521)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'lblAviso
        '
        Me.lblAviso.AutoSize = True
        Me.lblAviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.Red
        Me.lblAviso.Location = New System.Drawing.Point(22, 135)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(0, 13)
        Me.lblAviso.TabIndex = 43
        '
        'tabCriterios
        '
        Me.tabCriterios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCriterios.Controls.Add(Me.tabProcesso)
        Me.tabCriterios.Controls.Add(Me.tabDocumento)
        Me.tabCriterios.Controls.Add(Me.tabInfPessoais)
        Me.tabCriterios.Controls.Add(Me.tbpProtocolo)
        Me.tabCriterios.Location = New System.Drawing.Point(12, 12)
        Me.tabCriterios.Name = "tabCriterios"
        Me.tabCriterios.SelectedIndex = 0
        Me.tabCriterios.Size = New System.Drawing.Size(596, 116)
        Me.tabCriterios.TabIndex = 4
        '
        'tabProcesso
        '
        Me.tabProcesso.Controls.Add(Me.cmbCodProcPen)
        Me.tabProcesso.Location = New System.Drawing.Point(4, 22)
        Me.tabProcesso.Name = "tabProcesso"
        Me.tabProcesso.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProcesso.Size = New System.Drawing.Size(588, 90)
        Me.tabProcesso.TabIndex = 0
        Me.tabProcesso.Text = "Processo"
        Me.tabProcesso.UseVisualStyleBackColor = True
        '
        'cmbCodProcPen
        '
        Me.cmbCodProcPen.AceitaAcentos = True
        Me.cmbCodProcPen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbCodProcPen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbCodProcPen.ChaveHistorico = "GPNPesquisaProcesso"
        Me.cmbCodProcPen.ColDelim = "|"
        Me.cmbCodProcPen.DisplayMember = ""
        Me.cmbCodProcPen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cmbCodProcPen.LabelText = "Código Processo Penalidade: "
        Me.cmbCodProcPen.LeftControl = 150
        Me.cmbCodProcPen.ListIndex = -1
        Me.cmbCodProcPen.Location = New System.Drawing.Point(6, 6)
        Me.cmbCodProcPen.MaxLength = 12
        Me.cmbCodProcPen.Name = "cmbCodProcPen"
        Me.cmbCodProcPen.ReadOnly = False
        Me.cmbCodProcPen.ReadOnly_ = False
        Me.cmbCodProcPen.SelectedIndex = -1
        Me.cmbCodProcPen.SelectedItem = Nothing
        Me.cmbCodProcPen.SelectionLength = -1
        Me.cmbCodProcPen.SelectionStart = -1
        Me.cmbCodProcPen.Size = New System.Drawing.Size(259, 21)
        Me.cmbCodProcPen.SomenteMaiusculas = False
        Me.cmbCodProcPen.Sorted = False
        Me.cmbCodProcPen.TabIndex = 0
        Me.cmbCodProcPen.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbCodProcPen.UsarHistorico = True
        Me.cmbCodProcPen.Value = Nothing
        Me.cmbCodProcPen.ValueCol = 0
        Me.cmbCodProcPen.ValueMember = ""
        '
        'tabDocumento
        '
        Me.tabDocumento.Controls.Add(Me.ucDocumento)
        Me.tabDocumento.Location = New System.Drawing.Point(4, 22)
        Me.tabDocumento.Name = "tabDocumento"
        Me.tabDocumento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDocumento.Size = New System.Drawing.Size(588, 90)
        Me.tabDocumento.TabIndex = 1
        Me.tabDocumento.Text = "Documento"
        Me.tabDocumento.UseVisualStyleBackColor = True
        '
        'ucDocumento
        '
        Me.ucDocumento.Location = New System.Drawing.Point(3, 3)
        Me.ucDocumento.Name = "ucDocumento"
        Me.ucDocumento.Size = New System.Drawing.Size(484, 55)
        Me.ucDocumento.TabIndex = 6
        '
        'tabInfPessoais
        '
        Me.tabInfPessoais.Controls.Add(Me.ucInfoPessoais)
        Me.tabInfPessoais.Location = New System.Drawing.Point(4, 22)
        Me.tabInfPessoais.Name = "tabInfPessoais"
        Me.tabInfPessoais.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInfPessoais.Size = New System.Drawing.Size(588, 90)
        Me.tabInfPessoais.TabIndex = 2
        Me.tabInfPessoais.Text = "Informações Pessoais"
        Me.tabInfPessoais.UseVisualStyleBackColor = True
        '
        'tbpProtocolo
        '
        Me.tbpProtocolo.Controls.Add(Me.prTxtNumeroProtocolo)
        Me.tbpProtocolo.Location = New System.Drawing.Point(4, 22)
        Me.tbpProtocolo.Name = "tbpProtocolo"
        Me.tbpProtocolo.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpProtocolo.Size = New System.Drawing.Size(588, 90)
        Me.tbpProtocolo.TabIndex = 3
        Me.tbpProtocolo.Text = "Protocolo Defesa/Recurso"
        Me.tbpProtocolo.UseVisualStyleBackColor = True
        '
        'prTxtNumeroProtocolo
        '
        Me.prTxtNumeroProtocolo.AccessibleRole = Nothing
        Me.prTxtNumeroProtocolo.AceitaAcentos = False
        Me.prTxtNumeroProtocolo.AutoCompleteMask = False
        Me.prTxtNumeroProtocolo.AutoScrollMargin = Nothing
        Me.prTxtNumeroProtocolo.AutoScrollMinSize = Nothing
        Me.prTxtNumeroProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtNumeroProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.prTxtNumeroProtocolo.BackgroundImage = Nothing
        Me.prTxtNumeroProtocolo.BackgroundImageLayout = Nothing
        Me.prTxtNumeroProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtNumeroProtocolo.BorderStyle = Nothing
        Me.prTxtNumeroProtocolo.CausesValidation = Nothing
        Me.prTxtNumeroProtocolo.ComMascara = True
        Me.prTxtNumeroProtocolo.LabelText = "Nº Protocolo:"
        Me.prTxtNumeroProtocolo.LeftControl = 100
        Me.prTxtNumeroProtocolo.LimpaQuandoZero = True
        Me.prTxtNumeroProtocolo.Location = New System.Drawing.Point(6, 6)
        Me.prTxtNumeroProtocolo.Mask = "9999/9999999-9"
        Me.prTxtNumeroProtocolo.MaxLenght = 12
        Me.prTxtNumeroProtocolo.MaxLength = 12
        Me.prTxtNumeroProtocolo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtNumeroProtocolo.Multiline = False
        Me.prTxtNumeroProtocolo.Name = "prTxtNumeroProtocolo"
        Me.prTxtNumeroProtocolo.NoBorderReadOnly = False
        Me.prTxtNumeroProtocolo.ReadOnly = False
        Me.prTxtNumeroProtocolo.ReadOnly_ = False
        Me.prTxtNumeroProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtNumeroProtocolo.SelectedText = ""
        Me.prTxtNumeroProtocolo.SelectionLength = 0
        Me.prTxtNumeroProtocolo.SelectionStart = 0
        Me.prTxtNumeroProtocolo.Size = New System.Drawing.Size(188, 20)
        Me.prTxtNumeroProtocolo.SomenteMaiusculas = False
        Me.prTxtNumeroProtocolo.TabelaAceitos = ""
        Me.prTxtNumeroProtocolo.TabelaNaoAceitos = ""
        Me.prTxtNumeroProtocolo.TabIndex = 0
        Me.prTxtNumeroProtocolo.TextValor = 0
        Me.prTxtNumeroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtNumeroProtocolo.UsarAceitosNaoAceitos = False
        Me.prTxtNumeroProtocolo.UseWaitCursor = Nothing
        Me.prTxtNumeroProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.prTxtNumeroProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'ucInfoPessoais
        '
        Me.ucInfoPessoais.Location = New System.Drawing.Point(3, 3)
        Me.ucInfoPessoais.Name = "ucInfoPessoais"
        Me.ucInfoPessoais.Size = New System.Drawing.Size(553, 79)
        Me.ucInfoPessoais.TabIndex = 0
        '
        'frmPesquisaCondutor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(698, 521)
        Me.Controls.Add(Me.PrLista1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(714, 557)
        Me.Name = "frmPesquisaCondutor"
        Me.Text = "Pesquisar Condutor"
        Me.PrLista1.ResumeLayout(False)
        Me.PrLista1.PerformLayout()
        Me.tabCriterios.ResumeLayout(False)
        Me.tabProcesso.ResumeLayout(False)
        Me.tabDocumento.ResumeLayout(False)
        Me.tabInfPessoais.ResumeLayout(False)
        Me.tbpProtocolo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents tabCriterios As System.Windows.Forms.TabControl
    Friend WithEvents tabProcesso As System.Windows.Forms.TabPage
    Friend WithEvents tabDocumento As System.Windows.Forms.TabPage
    Friend WithEvents tabInfPessoais As System.Windows.Forms.TabPage
    Friend WithEvents tbpProtocolo As System.Windows.Forms.TabPage
    Friend WithEvents prTxtNumeroProtocolo As JalsaRia.prTextBox
    Friend WithEvents cmbCodProcPen As JalsaRia.prCombo
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ucDocumento As ucPesquisarIndividuoDocumento
    Friend WithEvents ucInfoPessoais As ucPesquisarIndividuoInfoPessoais

End Class
