Partial Class frmOficio
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOficio))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblPeriodoInclusao = New System.Windows.Forms.Label
        Me.txtInclusaoFinal = New System.Windows.Forms.MaskedTextBox
        Me.txtInclusaoInicial = New System.Windows.Forms.MaskedTextBox
        Me.txtNroExpediente = New System.Windows.Forms.MaskedTextBox
        Me.lblNroExpediente = New System.Windows.Forms.Label
        Me.gbxOficio = New System.Windows.Forms.GroupBox
        Me.PrTipoOficio = New JalsaRia.prCombo
        Me.tabCriterios = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.prAssunto = New JalsaRia.prTextBox
        Me.prInicialDR = New JalsaRia.prTextBox
        Me.prUFIdentidade = New JalsaRia.prUF
        Me.prAssinatura = New JalsaRia.prCombo
        Me.PrUFCondutor = New JalsaRia.prUF
        Me.PrRG = New JalsaRia.prTextBox
        Me.PrUFDestino = New JalsaRia.prUF
        Me.prMunicipio = New JalsaRia.prCombo
        Me.prTipoOrgao = New JalsaRia.prCombo
        Me.txtCondutor = New JalsaRia.prTextBox
        Me.prOrgaoOficial = New JalsaRia.prCombo
        Me.btnPesqCondutor = New JalsaRia.prButton
        Me.prUf = New JalsaRia.prUF
        Me.prEndereco = New JalsaRia.prTextBox
        Me.prDestVocativo = New JalsaRia.prCombo
        Me.prDestinatario = New JalsaRia.prCombo
        Me.prCep = New JalsaRia.prTextBox
        Me.tabParametros = New System.Windows.Forms.TabPage
        Me.prPEC = New JalsaRia.prTextBox
        Me.prSedex = New JalsaRia.prTextBox
        Me.prDataSolicitada = New JalsaRia.prDataHora
        Me.prSpd = New JalsaRia.prTextBox
        Me.prNroDI = New JalsaRia.prTextBox
        Me.prOficioReq = New JalsaRia.prTextBox
        Me.prNroTC = New JalsaRia.prTextBox
        Me.prAutosProc = New JalsaRia.prTextBox
        Me.tabProcesso = New System.Windows.Forms.TabPage
        Me.prNroProcesso = New JalsaRia.prTextBox
        Me.prNroBO = New JalsaRia.prTextBox
        Me.prSolicitacao = New JalsaRia.prCombo
        Me.chkManterTela = New System.Windows.Forms.CheckBox
        Me.gbxEdicaoOficio = New System.Windows.Forms.GroupBox
        Me.prEditorRTF = New JalsaRia.prEditorRTF
        Me.btnAjuda = New JalsaRia.prButton
        Me.btnFechar = New JalsaRia.prButton
        Me.btnGerarOficio = New JalsaRia.prButton
        Me.btnPreview = New JalsaRia.prButton
        Me.btnPreparaOficio = New JalsaRia.prButton
        Me.PrButton1 = New JalsaRia.prButton
        Me.btnLimpar = New JalsaRia.prButton
        Me.btnVisualizar = New JalsaRia.prButton
        Me.btnEnviar = New JalsaRia.prButton
        Me.btnEditar = New JalsaRia.prButton
        Me.prCPFCondutor = New JalsaRia.prCPFCNPJ
        Me.gbxOficio.SuspendLayout()
        Me.tabCriterios.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.tabParametros.SuspendLayout()
        Me.tabProcesso.SuspendLayout()
        Me.gbxEdicaoOficio.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Motivo Cancelamento:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(155, 186)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox2.TabIndex = 45
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Motivo Encerramento: "
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(155, 159)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox4.TabIndex = 43
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Status do Processo:"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(175, 107)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(227, 21)
        Me.ComboBox5.TabIndex = 41
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(93, 47)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(348, 20)
        Me.TextBox1.TabIndex = 40
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Condutor: "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Tipo Processo Penalidade: "
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(157, 79)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(289, 21)
        Me.ComboBox6.TabIndex = 36
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(232, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "a"
        '
        'lblPeriodoInclusao
        '
        Me.lblPeriodoInclusao.AutoSize = True
        Me.lblPeriodoInclusao.Location = New System.Drawing.Point(14, 137)
        Me.lblPeriodoInclusao.Name = "lblPeriodoInclusao"
        Me.lblPeriodoInclusao.Size = New System.Drawing.Size(51, 13)
        Me.lblPeriodoInclusao.TabIndex = 34
        Me.lblPeriodoInclusao.Text = "Período: "
        '
        'txtInclusaoFinal
        '
        Me.txtInclusaoFinal.Location = New System.Drawing.Point(257, 134)
        Me.txtInclusaoFinal.Mask = "99/99/9999"
        Me.txtInclusaoFinal.Name = "txtInclusaoFinal"
        Me.txtInclusaoFinal.Size = New System.Drawing.Size(58, 20)
        Me.txtInclusaoFinal.TabIndex = 33
        '
        'txtInclusaoInicial
        '
        Me.txtInclusaoInicial.Location = New System.Drawing.Point(155, 134)
        Me.txtInclusaoInicial.Mask = "99/99/9999"
        Me.txtInclusaoInicial.Name = "txtInclusaoInicial"
        Me.txtInclusaoInicial.Size = New System.Drawing.Size(58, 20)
        Me.txtInclusaoInicial.TabIndex = 32
        '
        'txtNroExpediente
        '
        Me.txtNroExpediente.Location = New System.Drawing.Point(169, 21)
        Me.txtNroExpediente.Mask = "9999/9999999-9"
        Me.txtNroExpediente.Name = "txtNroExpediente"
        Me.txtNroExpediente.Size = New System.Drawing.Size(95, 20)
        Me.txtNroExpediente.TabIndex = 31
        '
        'lblNroExpediente
        '
        Me.lblNroExpediente.AutoSize = True
        Me.lblNroExpediente.Location = New System.Drawing.Point(14, 21)
        Me.lblNroExpediente.Name = "lblNroExpediente"
        Me.lblNroExpediente.Size = New System.Drawing.Size(149, 13)
        Me.lblNroExpediente.TabIndex = 30
        Me.lblNroExpediente.Text = "Código Processo Penalidade: "
        '
        'gbxOficio
        '
        Me.gbxOficio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxOficio.Controls.Add(Me.PrTipoOficio)
        Me.gbxOficio.Controls.Add(Me.tabCriterios)
        Me.gbxOficio.Controls.Add(Me.chkManterTela)
        Me.gbxOficio.Location = New System.Drawing.Point(12, 12)
        Me.gbxOficio.Name = "gbxOficio"
        Me.gbxOficio.Size = New System.Drawing.Size(785, 349)
        Me.gbxOficio.TabIndex = 0
        Me.gbxOficio.TabStop = False
        Me.gbxOficio.Text = "Montagem do Ofício:"
        '
        'PrTipoOficio
        '
        Me.PrTipoOficio.AceitaAcentos = True
        Me.PrTipoOficio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrTipoOficio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrTipoOficio.ChaveHistorico = ""
        Me.PrTipoOficio.ColDelim = "|"
        Me.PrTipoOficio.DisplayMember = "descricao"
        Me.PrTipoOficio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrTipoOficio.LabelText = "Tipo Ofício:"
        Me.PrTipoOficio.LeftControl = 70
        Me.PrTipoOficio.ListIndex = -1
        Me.PrTipoOficio.Location = New System.Drawing.Point(5, 15)
        Me.PrTipoOficio.MaxLength = 0
        Me.PrTipoOficio.Name = "PrTipoOficio"
        Me.PrTipoOficio.ReadOnly = False
        Me.PrTipoOficio.ReadOnly_ = False
        Me.PrTipoOficio.SelectedIndex = -1
        Me.PrTipoOficio.SelectedItem = Nothing
        Me.PrTipoOficio.SelectionLength = -1
        Me.PrTipoOficio.SelectionStart = -1
        Me.PrTipoOficio.Size = New System.Drawing.Size(575, 21)
        Me.PrTipoOficio.SomenteMaiusculas = False
        Me.PrTipoOficio.Sorted = False
        Me.PrTipoOficio.TabIndex = 0
        Me.PrTipoOficio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrTipoOficio.UsarHistorico = False
        Me.PrTipoOficio.Value = Nothing
        Me.PrTipoOficio.ValueCol = 0
        Me.PrTipoOficio.ValueMember = "nroIntTipoOrgaoOficial"
        '
        'tabCriterios
        '
        Me.tabCriterios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCriterios.Controls.Add(Me.tabGeral)
        Me.tabCriterios.Controls.Add(Me.tabParametros)
        Me.tabCriterios.Controls.Add(Me.tabProcesso)
        Me.tabCriterios.Location = New System.Drawing.Point(6, 42)
        Me.tabCriterios.Name = "tabCriterios"
        Me.tabCriterios.SelectedIndex = 0
        Me.tabCriterios.Size = New System.Drawing.Size(773, 301)
        Me.tabCriterios.TabIndex = 2
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.prCPFCondutor)
        Me.tabGeral.Controls.Add(Me.prAssunto)
        Me.tabGeral.Controls.Add(Me.prInicialDR)
        Me.tabGeral.Controls.Add(Me.prUFIdentidade)
        Me.tabGeral.Controls.Add(Me.prAssinatura)
        Me.tabGeral.Controls.Add(Me.PrUFCondutor)
        Me.tabGeral.Controls.Add(Me.PrRG)
        Me.tabGeral.Controls.Add(Me.PrUFDestino)
        Me.tabGeral.Controls.Add(Me.prMunicipio)
        Me.tabGeral.Controls.Add(Me.prTipoOrgao)
        Me.tabGeral.Controls.Add(Me.txtCondutor)
        Me.tabGeral.Controls.Add(Me.prOrgaoOficial)
        Me.tabGeral.Controls.Add(Me.btnPesqCondutor)
        Me.tabGeral.Controls.Add(Me.prUf)
        Me.tabGeral.Controls.Add(Me.prEndereco)
        Me.tabGeral.Controls.Add(Me.prDestVocativo)
        Me.tabGeral.Controls.Add(Me.prDestinatario)
        Me.tabGeral.Controls.Add(Me.prCep)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Size = New System.Drawing.Size(765, 275)
        Me.tabGeral.TabIndex = 3
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'prAssunto
        '
        Me.prAssunto.AccessibleRole = Nothing
        Me.prAssunto.AceitaAcentos = True
        Me.prAssunto.AutoCompleteMask = False
        Me.prAssunto.AutoScrollMargin = Nothing
        Me.prAssunto.AutoScrollMinSize = Nothing
        Me.prAssunto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAssunto.BackColor = System.Drawing.Color.Transparent
        Me.prAssunto.BackgroundImage = Nothing
        Me.prAssunto.BackgroundImageLayout = Nothing
        Me.prAssunto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAssunto.BorderStyle = Nothing
        Me.prAssunto.CausesValidation = Nothing
        Me.prAssunto.ComMascara = False
        Me.prAssunto.LabelText = "Assunto:"
        Me.prAssunto.LeftControl = 80
        Me.prAssunto.LimpaQuandoZero = True
        Me.prAssunto.Location = New System.Drawing.Point(5, Me.YMaximo)
        Me.prAssunto.Mask = ""
        Me.prAssunto.MaxLenght = CType(150, Long)
        Me.prAssunto.MaxLength = CType(150, Long)
        Me.prAssunto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAssunto.Multiline = False
        Me.prAssunto.Name = "prAssunto"
        Me.prAssunto.NoBorderReadOnly = False
        Me.prAssunto.ReadOnly = False
        Me.prAssunto.ReadOnly_ = False
        Me.prAssunto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAssunto.SelectedText = ""
        Me.prAssunto.SelectionLength = 0
        Me.prAssunto.SelectionStart = 0
        Me.prAssunto.Size = New System.Drawing.Size(590, 20)
        Me.prAssunto.SomenteMaiusculas = False
        Me.prAssunto.TabelaAceitos = ""
        Me.prAssunto.TabelaNaoAceitos = ""
        Me.prAssunto.TabIndex = 13
        Me.prAssunto.TextValor = CType(0.0R, Double)
        Me.prAssunto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAssunto.UsarAceitosNaoAceitos = False
        Me.prAssunto.UseWaitCursor = Nothing
        Me.prAssunto.VlrMaxDecimais = CType(0, Short)
        Me.prAssunto.VlrMaxTamanho = CType(0, Short)
        '
        'prInicialDR
        '
        Me.prInicialDR.AccessibleRole = Nothing
        Me.prInicialDR.AceitaAcentos = True
        Me.prInicialDR.AutoCompleteMask = False
        Me.prInicialDR.AutoScrollMargin = Nothing
        Me.prInicialDR.AutoScrollMinSize = Nothing
        Me.prInicialDR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInicialDR.BackColor = System.Drawing.Color.Transparent
        Me.prInicialDR.BackgroundImage = Nothing
        Me.prInicialDR.BackgroundImageLayout = Nothing
        Me.prInicialDR.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInicialDR.BorderStyle = Nothing
        Me.prInicialDR.CausesValidation = Nothing
        Me.prInicialDR.ComMascara = False
        Me.prInicialDR.LabelText = "Iniciais Redator / Digitador:"
        Me.prInicialDR.LeftControl = 138
        Me.prInicialDR.LimpaQuandoZero = True
        Me.prInicialDR.Location = New System.Drawing.Point(5, 193)
        Me.prInicialDR.Mask = ""
        Me.prInicialDR.MaxLenght = CType(150, Long)
        Me.prInicialDR.MaxLength = CType(150, Long)
        Me.prInicialDR.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInicialDR.Multiline = False
        Me.prInicialDR.Name = "prInicialDR"
        Me.prInicialDR.NoBorderReadOnly = False
        Me.prInicialDR.ReadOnly = False
        Me.prInicialDR.ReadOnly_ = False
        Me.prInicialDR.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInicialDR.SelectedText = ""
        Me.prInicialDR.SelectionLength = 0
        Me.prInicialDR.SelectionStart = 0
        Me.prInicialDR.Size = New System.Drawing.Size(590, 20)
        Me.prInicialDR.SomenteMaiusculas = False
        Me.prInicialDR.TabelaAceitos = ""
        Me.prInicialDR.TabelaNaoAceitos = ""
        Me.prInicialDR.TabIndex = 15
        Me.prInicialDR.TextValor = CType(0.0R, Double)
        Me.prInicialDR.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prInicialDR.UsarAceitosNaoAceitos = False
        Me.prInicialDR.UseWaitCursor = Nothing
        Me.prInicialDR.Visible = False
        Me.prInicialDR.VlrMaxDecimais = CType(0, Short)
        Me.prInicialDR.VlrMaxTamanho = CType(0, Short)
        '
        'prUFIdentidade
        '
        Me.prUFIdentidade.BackColor = System.Drawing.Color.Transparent
        Me.prUFIdentidade.LabelText = "UF Identidade:"
        Me.prUFIdentidade.LeftControl = 80
        Me.prUFIdentidade.Location = New System.Drawing.Point(460, 112)
        Me.prUFIdentidade.MaximumSize = New System.Drawing.Size(0, 21)
        Me.prUFIdentidade.MinimumSize = New System.Drawing.Size(80, 21)
        Me.prUFIdentidade.MostrarUfEstrangeira = False
        Me.prUFIdentidade.MostrarUFsRENAINF = False
        Me.prUFIdentidade.Name = "prUFIdentidade"
        Me.prUFIdentidade.ReadOnly = False
        Me.prUFIdentidade.ReadOnly_ = False
        Me.prUFIdentidade.Size = New System.Drawing.Size(135, 21)
        Me.prUFIdentidade.TabIndex = 11
        Me.prUFIdentidade.Value = ""
        Me.prUFIdentidade.Visible = False
        '
        'prAssinatura
        '
        Me.prAssinatura.AceitaAcentos = True
        Me.prAssinatura.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prAssinatura.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prAssinatura.ChaveHistorico = ""
        Me.prAssinatura.ColDelim = "|"
        Me.prAssinatura.DisplayMember = "nome"
        Me.prAssinatura.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prAssinatura.LabelText = "Assinatura: "
        Me.prAssinatura.LeftControl = 80
        Me.prAssinatura.ListIndex = -1
        Me.prAssinatura.Location = New System.Drawing.Point(5, 166)
        Me.prAssinatura.MaxLength = 50
        Me.prAssinatura.Name = "prAssinatura"
        Me.prAssinatura.ReadOnly = False
        Me.prAssinatura.ReadOnly_ = False
        Me.prAssinatura.SelectedIndex = -1
        Me.prAssinatura.SelectedItem = Nothing
        Me.prAssinatura.SelectionLength = -1
        Me.prAssinatura.SelectionStart = -1
        Me.prAssinatura.Size = New System.Drawing.Size(590, 21)
        Me.prAssinatura.SomenteMaiusculas = False
        Me.prAssinatura.Sorted = True
        Me.prAssinatura.TabIndex = 14
        Me.prAssinatura.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prAssinatura.UsarHistorico = False
        Me.prAssinatura.Value = Nothing
        Me.prAssinatura.ValueCol = 0
        Me.prAssinatura.ValueMember = ""
        '
        'PrUFCondutor
        '
        Me.PrUFCondutor.BackColor = System.Drawing.Color.Transparent
        Me.PrUFCondutor.LabelText = "UF Condutor:"
        Me.PrUFCondutor.LeftControl = 80
        Me.PrUFCondutor.Location = New System.Drawing.Point(146, 112)
        Me.PrUFCondutor.MaximumSize = New System.Drawing.Size(0, 21)
        Me.PrUFCondutor.MinimumSize = New System.Drawing.Size(80, 21)
        Me.PrUFCondutor.MostrarUfEstrangeira = False
        Me.PrUFCondutor.MostrarUFsRENAINF = False
        Me.PrUFCondutor.Name = "PrUFCondutor"
        Me.PrUFCondutor.ReadOnly = False
        Me.PrUFCondutor.ReadOnly_ = False
        Me.PrUFCondutor.Size = New System.Drawing.Size(135, 21)
        Me.PrUFCondutor.TabIndex = 9
        Me.PrUFCondutor.Value = ""
        Me.PrUFCondutor.Visible = False
        '
        'PrRG
        '
        Me.PrRG.AccessibleRole = Nothing
        Me.PrRG.AceitaAcentos = True
        Me.PrRG.AutoCompleteMask = False
        Me.PrRG.AutoScrollMargin = Nothing
        Me.PrRG.AutoScrollMinSize = Nothing
        Me.PrRG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrRG.BackColor = System.Drawing.Color.Transparent
        Me.PrRG.BackgroundImage = Nothing
        Me.PrRG.BackgroundImageLayout = Nothing
        Me.PrRG.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrRG.BorderStyle = Nothing
        Me.PrRG.CausesValidation = Nothing
        Me.PrRG.ComMascara = False
        Me.PrRG.LabelText = "RG Condutor:"
        Me.PrRG.LeftControl = 80
        Me.PrRG.LimpaQuandoZero = True
        Me.PrRG.Location = New System.Drawing.Point(287, 112)
        Me.PrRG.Mask = ""
        Me.PrRG.MaxLenght = CType(11, Long)
        Me.PrRG.MaxLength = CType(11, Long)
        Me.PrRG.MinimumSize = New System.Drawing.Size(5, 20)
        Me.PrRG.Multiline = False
        Me.PrRG.Name = "PrRG"
        Me.PrRG.NoBorderReadOnly = False
        Me.PrRG.ReadOnly = False
        Me.PrRG.ReadOnly_ = False
        Me.PrRG.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PrRG.SelectedText = ""
        Me.PrRG.SelectionLength = 0
        Me.PrRG.SelectionStart = 0
        Me.PrRG.Size = New System.Drawing.Size(167, 20)
        Me.PrRG.SomenteMaiusculas = False
        Me.PrRG.TabelaAceitos = ""
        Me.PrRG.TabelaNaoAceitos = ""
        Me.PrRG.TabIndex = Me.YPrimeiraLinha
        Me.PrRG.TextValor = CType(0.0R, Double)
        Me.PrRG.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.PrRG.UsarAceitosNaoAceitos = False
        Me.PrRG.UseWaitCursor = Nothing
        Me.PrRG.Visible = False
        Me.PrRG.VlrMaxDecimais = CType(0, Short)
        Me.PrRG.VlrMaxTamanho = CType(0, Short)
        '
        'PrUFDestino
        '
        Me.PrUFDestino.BackColor = System.Drawing.Color.Transparent
        Me.PrUFDestino.LabelText = "UF Destino:"
        Me.PrUFDestino.LeftControl = 80
        Me.PrUFDestino.Location = New System.Drawing.Point(5, 113)
        Me.PrUFDestino.MaximumSize = New System.Drawing.Size(0, 21)
        Me.PrUFDestino.MinimumSize = New System.Drawing.Size(80, 21)
        Me.PrUFDestino.MostrarUfEstrangeira = False
        Me.PrUFDestino.MostrarUFsRENAINF = False
        Me.PrUFDestino.Name = "PrUFDestino"
        Me.PrUFDestino.ReadOnly = False
        Me.PrUFDestino.ReadOnly_ = False
        Me.PrUFDestino.Size = New System.Drawing.Size(135, 21)
        Me.PrUFDestino.TabIndex = 8
        Me.PrUFDestino.Value = ""
        Me.PrUFDestino.Visible = False
        '
        'prMunicipio
        '
        Me.prMunicipio.AceitaAcentos = True
        Me.prMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prMunicipio.ChaveHistorico = ""
        Me.prMunicipio.ColDelim = "|"
        Me.prMunicipio.DisplayMember = ""
        Me.prMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prMunicipio.LabelText = "Municipio:"
        Me.prMunicipio.LeftControl = 60
        Me.prMunicipio.ListIndex = -1
        Me.prMunicipio.Location = New System.Drawing.Point(485, 60)
        Me.prMunicipio.MaxLength = 0
        Me.prMunicipio.Name = "prMunicipio"
        Me.prMunicipio.ReadOnly = False
        Me.prMunicipio.ReadOnly_ = False
        Me.prMunicipio.SelectedIndex = -1
        Me.prMunicipio.SelectedItem = Nothing
        Me.prMunicipio.SelectionLength = -1
        Me.prMunicipio.SelectionStart = -1
        Me.prMunicipio.Size = New System.Drawing.Size(271, 21)
        Me.prMunicipio.SomenteMaiusculas = False
        Me.prMunicipio.Sorted = False
        Me.prMunicipio.TabIndex = 5
        Me.prMunicipio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prMunicipio.UsarHistorico = False
        Me.prMunicipio.Value = Nothing
        Me.prMunicipio.ValueCol = 0
        Me.prMunicipio.ValueMember = ""
        Me.prMunicipio.Visible = False
        '
        'prTipoOrgao
        '
        Me.prTipoOrgao.AceitaAcentos = True
        Me.prTipoOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoOrgao.ChaveHistorico = ""
        Me.prTipoOrgao.ColDelim = "|"
        Me.prTipoOrgao.DisplayMember = "descricao"
        Me.prTipoOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoOrgao.LabelText = "Ofício para:"
        Me.prTipoOrgao.LeftControl = 80
        Me.prTipoOrgao.ListIndex = -1
        Me.prTipoOrgao.Location = New System.Drawing.Point(5, 35)
        Me.prTipoOrgao.MaxLength = 0
        Me.prTipoOrgao.Name = "prTipoOrgao"
        Me.prTipoOrgao.ReadOnly = False
        Me.prTipoOrgao.ReadOnly_ = False
        Me.prTipoOrgao.SelectedIndex = -1
        Me.prTipoOrgao.SelectedItem = Nothing
        Me.prTipoOrgao.SelectionLength = -1
        Me.prTipoOrgao.SelectionStart = -1
        Me.prTipoOrgao.Size = New System.Drawing.Size(215, 21)
        Me.prTipoOrgao.SomenteMaiusculas = False
        Me.prTipoOrgao.Sorted = False
        Me.prTipoOrgao.TabIndex = 2
        Me.prTipoOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoOrgao.UsarHistorico = False
        Me.prTipoOrgao.Value = Nothing
        Me.prTipoOrgao.ValueCol = 0
        Me.prTipoOrgao.ValueMember = "nroIntTipoOrgaoOficial"
        '
        'txtCondutor
        '
        Me.txtCondutor.AccessibleRole = Nothing
        Me.txtCondutor.AceitaAcentos = False
        Me.txtCondutor.AutoCompleteMask = False
        Me.txtCondutor.AutoScrollMargin = Nothing
        Me.txtCondutor.AutoScrollMinSize = Nothing
        Me.txtCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtCondutor.BackgroundImage = Nothing
        Me.txtCondutor.BackgroundImageLayout = Nothing
        Me.txtCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCondutor.BorderStyle = Nothing
        Me.txtCondutor.CausesValidation = Nothing
        Me.txtCondutor.ComMascara = False
        Me.txtCondutor.LabelText = "Condutor:"
        Me.txtCondutor.LeftControl = 80
        Me.txtCondutor.LimpaQuandoZero = True
        Me.txtCondutor.Location = New System.Drawing.Point(5, Me.YPrimeiraLinha)
        Me.txtCondutor.Mask = ""
        Me.txtCondutor.MaxLenght = CType(70, Long)
        Me.txtCondutor.MaxLength = CType(70, Long)
        Me.txtCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCondutor.Multiline = False
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.NoBorderReadOnly = False
        Me.txtCondutor.ReadOnly = True
        Me.txtCondutor.ReadOnly_ = True
        Me.txtCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCondutor.SelectedText = ""
        Me.txtCondutor.SelectionLength = 0
        Me.txtCondutor.SelectionStart = 0
        Me.txtCondutor.Size = New System.Drawing.Size(717, 20)
        Me.txtCondutor.SomenteMaiusculas = True
        Me.txtCondutor.TabelaAceitos = ""
        Me.txtCondutor.TabelaNaoAceitos = ""
        Me.txtCondutor.TabIndex = 0
        Me.txtCondutor.TextValor = CType(0.0R, Double)
        Me.txtCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCondutor.UsarAceitosNaoAceitos = False
        Me.txtCondutor.UseWaitCursor = Nothing
        Me.txtCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'prOrgaoOficial
        '
        Me.prOrgaoOficial.AceitaAcentos = True
        Me.prOrgaoOficial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.prOrgaoOficial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prOrgaoOficial.ChaveHistorico = ""
        Me.prOrgaoOficial.ColDelim = "|"
        Me.prOrgaoOficial.DisplayMember = ""
        Me.prOrgaoOficial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prOrgaoOficial.Enabled = False
        Me.prOrgaoOficial.LabelText = "Órgão Oficial: "
        Me.prOrgaoOficial.LeftControl = 80
        Me.prOrgaoOficial.ListIndex = -1
        Me.prOrgaoOficial.Location = New System.Drawing.Point(226, 35)
        Me.prOrgaoOficial.MaxLength = 0
        Me.prOrgaoOficial.Name = "prOrgaoOficial"
        Me.prOrgaoOficial.ReadOnly = False
        Me.prOrgaoOficial.ReadOnly_ = False
        Me.prOrgaoOficial.SelectedIndex = -1
        Me.prOrgaoOficial.SelectedItem = Nothing
        Me.prOrgaoOficial.SelectionLength = -1
        Me.prOrgaoOficial.SelectionStart = -1
        Me.prOrgaoOficial.Size = New System.Drawing.Size(530, 21)
        Me.prOrgaoOficial.SomenteMaiusculas = False
        Me.prOrgaoOficial.Sorted = False
        Me.prOrgaoOficial.TabIndex = 3
        Me.prOrgaoOficial.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prOrgaoOficial.UsarHistorico = False
        Me.prOrgaoOficial.Value = Nothing
        Me.prOrgaoOficial.ValueCol = 0
        Me.prOrgaoOficial.ValueMember = ""
        '
        'btnPesqCondutor
        '
        Me.btnPesqCondutor.Location = New System.Drawing.Point(728, Me.YPrimeiraLinha)
        Me.btnPesqCondutor.Name = "btnPesqCondutor"
        Me.btnPesqCondutor.Size = New System.Drawing.Size(28, 20)
        Me.btnPesqCondutor.TabIndex = 1
        Me.btnPesqCondutor.Text = "..."
        Me.btnPesqCondutor.UseVisualStyleBackColor = True
        '
        'prUf
        '
        Me.prUf.BackColor = System.Drawing.Color.Transparent
        Me.prUf.LabelText = "UF:"
        Me.prUf.LeftControl = 80
        Me.prUf.Location = New System.Drawing.Point(5, 86)
        Me.prUf.MaximumSize = New System.Drawing.Size(0, 21)
        Me.prUf.MinimumSize = New System.Drawing.Size(80, 21)
        Me.prUf.MostrarUfEstrangeira = False
        Me.prUf.MostrarUFsRENAINF = False
        Me.prUf.Name = "prUf"
        Me.prUf.ReadOnly = False
        Me.prUf.ReadOnly_ = False
        Me.prUf.Size = New System.Drawing.Size(135, 21)
        Me.prUf.TabIndex = 6
        Me.prUf.Value = ""
        Me.prUf.Visible = False
        '
        'prEndereco
        '
        Me.prEndereco.AccessibleRole = Nothing
        Me.prEndereco.AceitaAcentos = True
        Me.prEndereco.AutoCompleteMask = False
        Me.prEndereco.AutoScrollMargin = Nothing
        Me.prEndereco.AutoScrollMinSize = Nothing
        Me.prEndereco.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEndereco.BackColor = System.Drawing.Color.Transparent
        Me.prEndereco.BackgroundImage = Nothing
        Me.prEndereco.BackgroundImageLayout = Nothing
        Me.prEndereco.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEndereco.BorderStyle = Nothing
        Me.prEndereco.CausesValidation = Nothing
        Me.prEndereco.ComMascara = False
        Me.prEndereco.LabelText = "Endereço:"
        Me.prEndereco.LeftControl = 80
        Me.prEndereco.LimpaQuandoZero = True
        Me.prEndereco.Location = New System.Drawing.Point(5, 60)
        Me.prEndereco.Mask = ""
        Me.prEndereco.MaxLenght = CType(150, Long)
        Me.prEndereco.MaxLength = CType(150, Long)
        Me.prEndereco.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEndereco.Multiline = False
        Me.prEndereco.Name = "prEndereco"
        Me.prEndereco.NoBorderReadOnly = False
        Me.prEndereco.ReadOnly = False
        Me.prEndereco.ReadOnly_ = False
        Me.prEndereco.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEndereco.SelectedText = ""
        Me.prEndereco.SelectionLength = 0
        Me.prEndereco.SelectionStart = 0
        Me.prEndereco.Size = New System.Drawing.Size(474, 20)
        Me.prEndereco.SomenteMaiusculas = False
        Me.prEndereco.TabelaAceitos = ""
        Me.prEndereco.TabelaNaoAceitos = ""
        Me.prEndereco.TabIndex = 4
        Me.prEndereco.TextValor = CType(0.0R, Double)
        Me.prEndereco.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEndereco.UsarAceitosNaoAceitos = False
        Me.prEndereco.UseWaitCursor = Nothing
        Me.prEndereco.Visible = False
        Me.prEndereco.VlrMaxDecimais = CType(0, Short)
        Me.prEndereco.VlrMaxTamanho = CType(0, Short)
        '
        'prDestVocativo
        '
        Me.prDestVocativo.AceitaAcentos = True
        Me.prDestVocativo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prDestVocativo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prDestVocativo.ChaveHistorico = ""
        Me.prDestVocativo.ColDelim = "|"
        Me.prDestVocativo.DisplayMember = ""
        Me.prDestVocativo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prDestVocativo.LabelText = "Destinatário / Vocativo: "
        Me.prDestVocativo.LeftControl = 138
        Me.prDestVocativo.ListIndex = -1
        Me.prDestVocativo.Location = New System.Drawing.Point(5, 221)
        Me.prDestVocativo.MaxLength = 150
        Me.prDestVocativo.Name = "prDestVocativo"
        Me.prDestVocativo.ReadOnly = False
        Me.prDestVocativo.ReadOnly_ = False
        Me.prDestVocativo.SelectedIndex = -1
        Me.prDestVocativo.SelectedItem = Nothing
        Me.prDestVocativo.SelectionLength = -1
        Me.prDestVocativo.SelectionStart = -1
        Me.prDestVocativo.Size = New System.Drawing.Size(359, 21)
        Me.prDestVocativo.SomenteMaiusculas = False
        Me.prDestVocativo.Sorted = False
        Me.prDestVocativo.TabIndex = 16
        Me.prDestVocativo.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prDestVocativo.UsarHistorico = False
        Me.prDestVocativo.Value = Nothing
        Me.prDestVocativo.ValueCol = 0
        Me.prDestVocativo.ValueMember = ""
        '
        'prDestinatario
        '
        Me.prDestinatario.AceitaAcentos = True
        Me.prDestinatario.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prDestinatario.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prDestinatario.ChaveHistorico = ""
        Me.prDestinatario.ColDelim = "|"
        Me.prDestinatario.DisplayMember = "nome"
        Me.prDestinatario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prDestinatario.LabelText = "Destinatario Ofício:"
        Me.prDestinatario.LeftControl = 138
        Me.prDestinatario.ListIndex = -1
        Me.prDestinatario.Location = New System.Drawing.Point(5, 248)
        Me.prDestinatario.MaxLength = 50
        Me.prDestinatario.Name = "prDestinatario"
        Me.prDestinatario.ReadOnly = False
        Me.prDestinatario.ReadOnly_ = False
        Me.prDestinatario.SelectedIndex = -1
        Me.prDestinatario.SelectedItem = Nothing
        Me.prDestinatario.SelectionLength = -1
        Me.prDestinatario.SelectionStart = -1
        Me.prDestinatario.Size = New System.Drawing.Size(590, 21)
        Me.prDestinatario.SomenteMaiusculas = False
        Me.prDestinatario.Sorted = False
        Me.prDestinatario.TabIndex = 17
        Me.prDestinatario.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prDestinatario.UsarHistorico = False
        Me.prDestinatario.Value = Nothing
        Me.prDestinatario.ValueCol = 0
        Me.prDestinatario.ValueMember = "cpf"
        '
        'prCep
        '
        Me.prCep.AccessibleRole = Nothing
        Me.prCep.AceitaAcentos = True
        Me.prCep.AutoCompleteMask = False
        Me.prCep.AutoScrollMargin = Nothing
        Me.prCep.AutoScrollMinSize = Nothing
        Me.prCep.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCep.BackColor = System.Drawing.Color.Transparent
        Me.prCep.BackgroundImage = Nothing
        Me.prCep.BackgroundImageLayout = Nothing
        Me.prCep.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCep.BorderStyle = Nothing
        Me.prCep.CausesValidation = Nothing
        Me.prCep.ComMascara = False
        Me.prCep.LabelText = "CEP:"
        Me.prCep.LeftControl = 80
        Me.prCep.LimpaQuandoZero = True
        Me.prCep.Location = New System.Drawing.Point(146, 86)
        Me.prCep.Mask = ""
        Me.prCep.MaxLenght = CType(8, Long)
        Me.prCep.MaxLength = CType(8, Long)
        Me.prCep.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCep.Multiline = False
        Me.prCep.Name = "prCep"
        Me.prCep.NoBorderReadOnly = False
        Me.prCep.ReadOnly = False
        Me.prCep.ReadOnly_ = False
        Me.prCep.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCep.SelectedText = ""
        Me.prCep.SelectionLength = 0
        Me.prCep.SelectionStart = 0
        Me.prCep.Size = New System.Drawing.Size(150, 20)
        Me.prCep.SomenteMaiusculas = False
        Me.prCep.TabelaAceitos = ""
        Me.prCep.TabelaNaoAceitos = ""
        Me.prCep.TabIndex = 7
        Me.prCep.TextValor = CType(0.0R, Double)
        Me.prCep.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCep.UsarAceitosNaoAceitos = False
        Me.prCep.UseWaitCursor = Nothing
        Me.prCep.Visible = False
        Me.prCep.VlrMaxDecimais = CType(0, Short)
        Me.prCep.VlrMaxTamanho = CType(0, Short)
        '
        'tabParametros
        '
        Me.tabParametros.Controls.Add(Me.prPEC)
        Me.tabParametros.Controls.Add(Me.prSedex)
        Me.tabParametros.Controls.Add(Me.prDataSolicitada)
        Me.tabParametros.Controls.Add(Me.prSpd)
        Me.tabParametros.Controls.Add(Me.prNroDI)
        Me.tabParametros.Controls.Add(Me.prOficioReq)
        Me.tabParametros.Controls.Add(Me.prNroTC)
        Me.tabParametros.Controls.Add(Me.prAutosProc)
        Me.tabParametros.Location = New System.Drawing.Point(4, 22)
        Me.tabParametros.Name = "tabParametros"
        Me.tabParametros.Padding = New System.Windows.Forms.Padding(3)
        Me.tabParametros.Size = New System.Drawing.Size(765, 275)
        Me.tabParametros.TabIndex = 0
        Me.tabParametros.Text = "Parâmetros"
        Me.tabParametros.UseVisualStyleBackColor = True
        '
        'prPEC
        '
        Me.prPEC.AccessibleRole = Nothing
        Me.prPEC.AceitaAcentos = True
        Me.prPEC.AutoCompleteMask = False
        Me.prPEC.AutoScrollMargin = Nothing
        Me.prPEC.AutoScrollMinSize = Nothing
        Me.prPEC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPEC.BackColor = System.Drawing.Color.Transparent
        Me.prPEC.BackgroundImage = Nothing
        Me.prPEC.BackgroundImageLayout = Nothing
        Me.prPEC.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPEC.BorderStyle = Nothing
        Me.prPEC.CausesValidation = Nothing
        Me.prPEC.ComMascara = False
        Me.prPEC.LabelText = "PEC:"
        Me.prPEC.LeftControl = 105
        Me.prPEC.LimpaQuandoZero = True
        Me.prPEC.Location = New System.Drawing.Point(Me.XSegundaColuna, 36)
        Me.prPEC.Mask = ""
        Me.prPEC.MaxLenght = CType(30, Long)
        Me.prPEC.MaxLength = CType(30, Long)
        Me.prPEC.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPEC.Multiline = False
        Me.prPEC.Name = "prPEC"
        Me.prPEC.NoBorderReadOnly = False
        Me.prPEC.ReadOnly = False
        Me.prPEC.ReadOnly_ = False
        Me.prPEC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPEC.SelectedText = ""
        Me.prPEC.SelectionLength = 0
        Me.prPEC.SelectionStart = 0
        Me.prPEC.Size = New System.Drawing.Size(298, 20)
        Me.prPEC.SomenteMaiusculas = False
        Me.prPEC.TabelaAceitos = ""
        Me.prPEC.TabelaNaoAceitos = "$"
        Me.prPEC.TabIndex = 9
        Me.prPEC.TextValor = CType(0.0R, Double)
        Me.prPEC.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPEC.UsarAceitosNaoAceitos = True
        Me.prPEC.UseWaitCursor = Nothing
        Me.prPEC.VlrMaxDecimais = CType(0, Short)
        Me.prPEC.VlrMaxTamanho = CType(0, Short)
        '
        'prSedex
        '
        Me.prSedex.AccessibleRole = Nothing
        Me.prSedex.AceitaAcentos = True
        Me.prSedex.AutoCompleteMask = False
        Me.prSedex.AutoScrollMargin = Nothing
        Me.prSedex.AutoScrollMinSize = Nothing
        Me.prSedex.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSedex.BackColor = System.Drawing.Color.Transparent
        Me.prSedex.BackgroundImage = Nothing
        Me.prSedex.BackgroundImageLayout = Nothing
        Me.prSedex.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSedex.BorderStyle = Nothing
        Me.prSedex.CausesValidation = Nothing
        Me.prSedex.ComMascara = False
        Me.prSedex.LabelText = "Sedex:"
        Me.prSedex.LeftControl = 105
        Me.prSedex.LimpaQuandoZero = True
        Me.prSedex.Location = New System.Drawing.Point(Me.XSegundaColuna, Me.YPrimeiraLinha)
        Me.prSedex.Mask = ""
        Me.prSedex.MaxLenght = CType(13, Long)
        Me.prSedex.MaxLength = CType(13, Long)
        Me.prSedex.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSedex.Multiline = False
        Me.prSedex.Name = "prSedex"
        Me.prSedex.NoBorderReadOnly = False
        Me.prSedex.ReadOnly = False
        Me.prSedex.ReadOnly_ = False
        Me.prSedex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSedex.SelectedText = ""
        Me.prSedex.SelectionLength = 0
        Me.prSedex.SelectionStart = 0
        Me.prSedex.Size = New System.Drawing.Size(276, 20)
        Me.prSedex.SomenteMaiusculas = False
        Me.prSedex.TabelaAceitos = ""
        Me.prSedex.TabelaNaoAceitos = "$"
        Me.prSedex.TabIndex = 6
        Me.prSedex.TextValor = CType(0.0R, Double)
        Me.prSedex.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSedex.UsarAceitosNaoAceitos = True
        Me.prSedex.UseWaitCursor = Nothing
        Me.prSedex.VlrMaxDecimais = CType(0, Short)
        Me.prSedex.VlrMaxTamanho = CType(0, Short)
        '
        'prDataSolicitada
        '
        Me.prDataSolicitada.AccessibleRole = Nothing
        Me.prDataSolicitada.AceitaAcentos = True
        Me.prDataSolicitada.AutoCompleteMask = False
        Me.prDataSolicitada.AutoScrollMargin = Nothing
        Me.prDataSolicitada.AutoScrollMinSize = Nothing
        Me.prDataSolicitada.BackgroundImage = Nothing
        Me.prDataSolicitada.BackgroundImageLayout = Nothing
        Me.prDataSolicitada.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataSolicitada.BorderStyle = Nothing
        Me.prDataSolicitada.CausesValidation = Nothing
        Me.prDataSolicitada.ComMascara = True
        Me.prDataSolicitada.DataMaxima = ""
        Me.prDataSolicitada.DataMinima = ""
        Me.prDataSolicitada.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataSolicitada.ExibeCalendario = False
        Me.prDataSolicitada.HM = "0000"
        Me.prDataSolicitada.HMS = "000000"
        Me.prDataSolicitada.LabelText = "Data Solicitada: "
        Me.prDataSolicitada.LeftControl = 105
        Me.prDataSolicitada.Location = New System.Drawing.Point(5, 35)
        Me.prDataSolicitada.Mask = "00/00/0000"
        Me.prDataSolicitada.MaxLenght = CType(0, Long)
        Me.prDataSolicitada.MaxLength = CType(0, Long)
        Me.prDataSolicitada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataSolicitada.Multiline = False
        Me.prDataSolicitada.Name = "prDataSolicitada"
        Me.prDataSolicitada.NoBorderReadOnly = False
        Me.prDataSolicitada.ReadOnly = False
        Me.prDataSolicitada.ReadOnly_ = False
        Me.prDataSolicitada.SAMD = "00000000"
        Me.prDataSolicitada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataSolicitada.SelectedText = ""
        Me.prDataSolicitada.SelectionLength = 0
        Me.prDataSolicitada.SelectionStart = 0
        Me.prDataSolicitada.Size = New System.Drawing.Size(175, 20)
        Me.prDataSolicitada.SomenteMaiusculas = False
        Me.prDataSolicitada.TabelaAceitos = ""
        Me.prDataSolicitada.TabelaNaoAceitos = ""
        Me.prDataSolicitada.TabIndex = 1
        Me.prDataSolicitada.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataSolicitada.UsarAceitosNaoAceitos = False
        Me.prDataSolicitada.UseWaitCursor = Nothing
        Me.prDataSolicitada.ValorObrigatorio = False
        '
        'prSpd
        '
        Me.prSpd.AccessibleRole = Nothing
        Me.prSpd.AceitaAcentos = True
        Me.prSpd.AutoCompleteMask = False
        Me.prSpd.AutoScrollMargin = Nothing
        Me.prSpd.AutoScrollMinSize = Nothing
        Me.prSpd.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSpd.BackColor = System.Drawing.Color.Transparent
        Me.prSpd.BackgroundImage = Nothing
        Me.prSpd.BackgroundImageLayout = Nothing
        Me.prSpd.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSpd.BorderStyle = Nothing
        Me.prSpd.CausesValidation = Nothing
        Me.prSpd.ComMascara = False
        Me.prSpd.LabelText = "SPD: "
        Me.prSpd.LeftControl = 105
        Me.prSpd.LimpaQuandoZero = True
        Me.prSpd.Location = New System.Drawing.Point(5, 60)
        Me.prSpd.Mask = ""
        Me.prSpd.MaxLenght = CType(13, Long)
        Me.prSpd.MaxLength = CType(13, Long)
        Me.prSpd.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSpd.Multiline = False
        Me.prSpd.Name = "prSpd"
        Me.prSpd.NoBorderReadOnly = False
        Me.prSpd.ReadOnly = False
        Me.prSpd.ReadOnly_ = False
        Me.prSpd.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSpd.SelectedText = ""
        Me.prSpd.SelectionLength = 0
        Me.prSpd.SelectionStart = 0
        Me.prSpd.Size = New System.Drawing.Size(276, 20)
        Me.prSpd.SomenteMaiusculas = False
        Me.prSpd.TabelaAceitos = ""
        Me.prSpd.TabelaNaoAceitos = ""
        Me.prSpd.TabIndex = 2
        Me.prSpd.TextValor = CType(0.0R, Double)
        Me.prSpd.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prSpd.UsarAceitosNaoAceitos = False
        Me.prSpd.UseWaitCursor = Nothing
        Me.prSpd.VlrMaxDecimais = CType(0, Short)
        Me.prSpd.VlrMaxTamanho = CType(0, Short)
        '
        'prNroDI
        '
        Me.prNroDI.AccessibleRole = Nothing
        Me.prNroDI.AceitaAcentos = True
        Me.prNroDI.AutoCompleteMask = False
        Me.prNroDI.AutoScrollMargin = Nothing
        Me.prNroDI.AutoScrollMinSize = Nothing
        Me.prNroDI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroDI.BackColor = System.Drawing.Color.Transparent
        Me.prNroDI.BackgroundImage = Nothing
        Me.prNroDI.BackgroundImageLayout = Nothing
        Me.prNroDI.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroDI.BorderStyle = Nothing
        Me.prNroDI.CausesValidation = Nothing
        Me.prNroDI.ComMascara = False
        Me.prNroDI.LabelText = "Nro. DI: "
        Me.prNroDI.LeftControl = 105
        Me.prNroDI.LimpaQuandoZero = True
        Me.prNroDI.Location = New System.Drawing.Point(5, 135)
        Me.prNroDI.Mask = ""
        Me.prNroDI.MaxLenght = CType(20, Long)
        Me.prNroDI.MaxLength = CType(20, Long)
        Me.prNroDI.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroDI.Multiline = False
        Me.prNroDI.Name = "prNroDI"
        Me.prNroDI.NoBorderReadOnly = False
        Me.prNroDI.ReadOnly = False
        Me.prNroDI.ReadOnly_ = False
        Me.prNroDI.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroDI.SelectedText = ""
        Me.prNroDI.SelectionLength = 0
        Me.prNroDI.SelectionStart = 0
        Me.prNroDI.Size = New System.Drawing.Size(276, 20)
        Me.prNroDI.SomenteMaiusculas = False
        Me.prNroDI.TabelaAceitos = ""
        Me.prNroDI.TabelaNaoAceitos = "$"
        Me.prNroDI.TabIndex = 5
        Me.prNroDI.TextValor = CType(0.0R, Double)
        Me.prNroDI.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroDI.UsarAceitosNaoAceitos = True
        Me.prNroDI.UseWaitCursor = Nothing
        Me.prNroDI.VlrMaxDecimais = CType(0, Short)
        Me.prNroDI.VlrMaxTamanho = CType(0, Short)
        '
        'prOficioReq
        '
        Me.prOficioReq.AccessibleRole = Nothing
        Me.prOficioReq.AceitaAcentos = True
        Me.prOficioReq.AutoCompleteMask = False
        Me.prOficioReq.AutoScrollMargin = Nothing
        Me.prOficioReq.AutoScrollMinSize = Nothing
        Me.prOficioReq.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOficioReq.BackColor = System.Drawing.Color.Transparent
        Me.prOficioReq.BackgroundImage = Nothing
        Me.prOficioReq.BackgroundImageLayout = Nothing
        Me.prOficioReq.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOficioReq.BorderStyle = Nothing
        Me.prOficioReq.CausesValidation = Nothing
        Me.prOficioReq.ComMascara = False
        Me.prOficioReq.LabelText = "Ofício Requerente:"
        Me.prOficioReq.LeftControl = 105
        Me.prOficioReq.LimpaQuandoZero = True
        Me.prOficioReq.Location = New System.Drawing.Point(5, Me.YPrimeiraLinha)
        Me.prOficioReq.Mask = ""
        Me.prOficioReq.MaxLenght = CType(30, Long)
        Me.prOficioReq.MaxLength = CType(30, Long)
        Me.prOficioReq.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOficioReq.Multiline = False
        Me.prOficioReq.Name = "prOficioReq"
        Me.prOficioReq.NoBorderReadOnly = False
        Me.prOficioReq.ReadOnly = False
        Me.prOficioReq.ReadOnly_ = False
        Me.prOficioReq.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOficioReq.SelectedText = ""
        Me.prOficioReq.SelectionLength = 0
        Me.prOficioReq.SelectionStart = 0
        Me.prOficioReq.Size = New System.Drawing.Size(296, 20)
        Me.prOficioReq.SomenteMaiusculas = False
        Me.prOficioReq.TabelaAceitos = ""
        Me.prOficioReq.TabelaNaoAceitos = "$"
        Me.prOficioReq.TabIndex = 0
        Me.prOficioReq.TextValor = CType(0.0R, Double)
        Me.prOficioReq.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOficioReq.UsarAceitosNaoAceitos = True
        Me.prOficioReq.UseWaitCursor = Nothing
        Me.prOficioReq.VlrMaxDecimais = CType(0, Short)
        Me.prOficioReq.VlrMaxTamanho = CType(0, Short)
        '
        'prNroTC
        '
        Me.prNroTC.AccessibleRole = Nothing
        Me.prNroTC.AceitaAcentos = True
        Me.prNroTC.AutoCompleteMask = False
        Me.prNroTC.AutoScrollMargin = Nothing
        Me.prNroTC.AutoScrollMinSize = Nothing
        Me.prNroTC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroTC.BackColor = System.Drawing.Color.Transparent
        Me.prNroTC.BackgroundImage = Nothing
        Me.prNroTC.BackgroundImageLayout = Nothing
        Me.prNroTC.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroTC.BorderStyle = Nothing
        Me.prNroTC.CausesValidation = Nothing
        Me.prNroTC.ComMascara = False
        Me.prNroTC.LabelText = "Nro. Termo Circunstanciado:"
        Me.prNroTC.LeftControl = 150
        Me.prNroTC.LimpaQuandoZero = True
        Me.prNroTC.Location = New System.Drawing.Point(5, 110)
        Me.prNroTC.Mask = ""
        Me.prNroTC.MaxLenght = CType(20, Long)
        Me.prNroTC.MaxLength = CType(20, Long)
        Me.prNroTC.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroTC.Multiline = False
        Me.prNroTC.Name = "prNroTC"
        Me.prNroTC.NoBorderReadOnly = False
        Me.prNroTC.ReadOnly = False
        Me.prNroTC.ReadOnly_ = False
        Me.prNroTC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroTC.SelectedText = ""
        Me.prNroTC.SelectionLength = 0
        Me.prNroTC.SelectionStart = 0
        Me.prNroTC.Size = New System.Drawing.Size(276, 20)
        Me.prNroTC.SomenteMaiusculas = False
        Me.prNroTC.TabelaAceitos = ""
        Me.prNroTC.TabelaNaoAceitos = "$"
        Me.prNroTC.TabIndex = 4
        Me.prNroTC.TextValor = CType(0.0R, Double)
        Me.prNroTC.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroTC.UsarAceitosNaoAceitos = True
        Me.prNroTC.UseWaitCursor = Nothing
        Me.prNroTC.VlrMaxDecimais = CType(0, Short)
        Me.prNroTC.VlrMaxTamanho = CType(0, Short)
        '
        'prAutosProc
        '
        Me.prAutosProc.AccessibleRole = Nothing
        Me.prAutosProc.AceitaAcentos = True
        Me.prAutosProc.AutoCompleteMask = False
        Me.prAutosProc.AutoScrollMargin = Nothing
        Me.prAutosProc.AutoScrollMinSize = Nothing
        Me.prAutosProc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAutosProc.BackColor = System.Drawing.Color.Transparent
        Me.prAutosProc.BackgroundImage = Nothing
        Me.prAutosProc.BackgroundImageLayout = Nothing
        Me.prAutosProc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAutosProc.BorderStyle = Nothing
        Me.prAutosProc.CausesValidation = Nothing
        Me.prAutosProc.ComMascara = False
        Me.prAutosProc.LabelText = "Autos do Processo:"
        Me.prAutosProc.LeftControl = 105
        Me.prAutosProc.LimpaQuandoZero = True
        Me.prAutosProc.Location = New System.Drawing.Point(5, 85)
        Me.prAutosProc.Mask = ""
        Me.prAutosProc.MaxLenght = CType(30, Long)
        Me.prAutosProc.MaxLength = CType(30, Long)
        Me.prAutosProc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAutosProc.Multiline = False
        Me.prAutosProc.Name = "prAutosProc"
        Me.prAutosProc.NoBorderReadOnly = False
        Me.prAutosProc.ReadOnly = False
        Me.prAutosProc.ReadOnly_ = False
        Me.prAutosProc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAutosProc.SelectedText = ""
        Me.prAutosProc.SelectionLength = 0
        Me.prAutosProc.SelectionStart = 0
        Me.prAutosProc.Size = New System.Drawing.Size(296, 20)
        Me.prAutosProc.SomenteMaiusculas = False
        Me.prAutosProc.TabelaAceitos = ""
        Me.prAutosProc.TabelaNaoAceitos = "$"
        Me.prAutosProc.TabIndex = 3
        Me.prAutosProc.TextValor = CType(0.0R, Double)
        Me.prAutosProc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAutosProc.UsarAceitosNaoAceitos = True
        Me.prAutosProc.UseWaitCursor = Nothing
        Me.prAutosProc.VlrMaxDecimais = CType(0, Short)
        Me.prAutosProc.VlrMaxTamanho = CType(0, Short)
        '
        'tabProcesso
        '
        Me.tabProcesso.Controls.Add(Me.prNroProcesso)
        Me.tabProcesso.Controls.Add(Me.prNroBO)
        Me.tabProcesso.Controls.Add(Me.prSolicitacao)
        Me.tabProcesso.Location = New System.Drawing.Point(4, 22)
        Me.tabProcesso.Name = "tabProcesso"
        Me.tabProcesso.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProcesso.Size = New System.Drawing.Size(765, 275)
        Me.tabProcesso.TabIndex = 2
        Me.tabProcesso.Text = "Processo"
        Me.tabProcesso.UseVisualStyleBackColor = True
        '
        'prNroProcesso
        '
        Me.prNroProcesso.AccessibleRole = Nothing
        Me.prNroProcesso.AceitaAcentos = True
        Me.prNroProcesso.AutoCompleteMask = False
        Me.prNroProcesso.AutoScrollMargin = Nothing
        Me.prNroProcesso.AutoScrollMinSize = Nothing
        Me.prNroProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroProcesso.BackColor = System.Drawing.Color.Transparent
        Me.prNroProcesso.BackgroundImage = Nothing
        Me.prNroProcesso.BackgroundImageLayout = Nothing
        Me.prNroProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroProcesso.BorderStyle = Nothing
        Me.prNroProcesso.CausesValidation = Nothing
        Me.prNroProcesso.ComMascara = False
        Me.prNroProcesso.LabelText = "Código Processo:"
        Me.prNroProcesso.LeftControl = 105
        Me.prNroProcesso.LimpaQuandoZero = True
        Me.prNroProcesso.Location = New System.Drawing.Point(5, Me.YPrimeiraLinha)
        Me.prNroProcesso.Mask = ""
        Me.prNroProcesso.MaxLenght = CType(12, Long)
        Me.prNroProcesso.MaxLength = CType(12, Long)
        Me.prNroProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroProcesso.Multiline = False
        Me.prNroProcesso.Name = "prNroProcesso"
        Me.prNroProcesso.NoBorderReadOnly = False
        Me.prNroProcesso.ReadOnly = False
        Me.prNroProcesso.ReadOnly_ = False
        Me.prNroProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroProcesso.SelectedText = ""
        Me.prNroProcesso.SelectionLength = 0
        Me.prNroProcesso.SelectionStart = 0
        Me.prNroProcesso.Size = New System.Drawing.Size(284, 20)
        Me.prNroProcesso.SomenteMaiusculas = False
        Me.prNroProcesso.TabelaAceitos = ""
        Me.prNroProcesso.TabelaNaoAceitos = ""
        Me.prNroProcesso.TabIndex = 0
        Me.prNroProcesso.TextValor = CType(0.0R, Double)
        Me.prNroProcesso.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prNroProcesso.UsarAceitosNaoAceitos = False
        Me.prNroProcesso.UseWaitCursor = Nothing
        Me.prNroProcesso.VlrMaxDecimais = CType(0, Short)
        Me.prNroProcesso.VlrMaxTamanho = CType(12, Short)
        '
        'prNroBO
        '
        Me.prNroBO.AccessibleRole = Nothing
        Me.prNroBO.AceitaAcentos = True
        Me.prNroBO.AutoCompleteMask = False
        Me.prNroBO.AutoScrollMargin = Nothing
        Me.prNroBO.AutoScrollMinSize = Nothing
        Me.prNroBO.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroBO.BackColor = System.Drawing.Color.Transparent
        Me.prNroBO.BackgroundImage = Nothing
        Me.prNroBO.BackgroundImageLayout = Nothing
        Me.prNroBO.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroBO.BorderStyle = Nothing
        Me.prNroBO.CausesValidation = Nothing
        Me.prNroBO.ComMascara = False
        Me.prNroBO.LabelText = "Nro. B.O.:"
        Me.prNroBO.LeftControl = 105
        Me.prNroBO.LimpaQuandoZero = True
        Me.prNroBO.Location = New System.Drawing.Point(5, 35)
        Me.prNroBO.Mask = ""
        Me.prNroBO.MaxLenght = CType(Me.YPrimeiraLinha, Long)
        Me.prNroBO.MaxLength = CType(Me.YPrimeiraLinha, Long)
        Me.prNroBO.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroBO.Multiline = False
        Me.prNroBO.Name = "prNroBO"
        Me.prNroBO.NoBorderReadOnly = False
        Me.prNroBO.ReadOnly = False
        Me.prNroBO.ReadOnly_ = False
        Me.prNroBO.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroBO.SelectedText = ""
        Me.prNroBO.SelectionLength = 0
        Me.prNroBO.SelectionStart = 0
        Me.prNroBO.Size = New System.Drawing.Size(284, 20)
        Me.prNroBO.SomenteMaiusculas = False
        Me.prNroBO.TabelaAceitos = ""
        Me.prNroBO.TabelaNaoAceitos = ""
        Me.prNroBO.TabIndex = 1
        Me.prNroBO.TextValor = CType(0.0R, Double)
        Me.prNroBO.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prNroBO.UsarAceitosNaoAceitos = False
        Me.prNroBO.UseWaitCursor = Nothing
        Me.prNroBO.VlrMaxDecimais = CType(0, Short)
        Me.prNroBO.VlrMaxTamanho = CType(Me.YPrimeiraLinha, Short)
        '
        'prSolicitacao
        '
        Me.prSolicitacao.AceitaAcentos = True
        Me.prSolicitacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.prSolicitacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prSolicitacao.ChaveHistorico = ""
        Me.prSolicitacao.ColDelim = "|"
        Me.prSolicitacao.DisplayMember = ""
        Me.prSolicitacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prSolicitacao.Itens.Add("Fita Teste do Etilômetro")
        Me.prSolicitacao.Itens.Add("Exame Clínico de Embriaguez")
        Me.prSolicitacao.Itens.Add("Termo Testemunhal")
        Me.prSolicitacao.LabelText = "Solicitação:"
        Me.prSolicitacao.LeftControl = 105
        Me.prSolicitacao.ListIndex = -1
        Me.prSolicitacao.Location = New System.Drawing.Point(5, 60)
        Me.prSolicitacao.MaxLength = 0
        Me.prSolicitacao.Name = "prSolicitacao"
        Me.prSolicitacao.ReadOnly = False
        Me.prSolicitacao.ReadOnly_ = False
        Me.prSolicitacao.SelectedIndex = -1
        Me.prSolicitacao.SelectedItem = Nothing
        Me.prSolicitacao.SelectionLength = -1
        Me.prSolicitacao.SelectionStart = -1
        Me.prSolicitacao.Size = New System.Drawing.Size(284, 21)
        Me.prSolicitacao.SomenteMaiusculas = False
        Me.prSolicitacao.Sorted = False
        Me.prSolicitacao.TabIndex = 2
        Me.prSolicitacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prSolicitacao.UsarHistorico = False
        Me.prSolicitacao.Value = Nothing
        Me.prSolicitacao.ValueCol = 0
        Me.prSolicitacao.ValueMember = ""
        '
        'chkManterTela
        '
        Me.chkManterTela.AutoSize = True
        Me.chkManterTela.Location = New System.Drawing.Point(586, 19)
        Me.chkManterTela.Name = "chkManterTela"
        Me.chkManterTela.Size = New System.Drawing.Size(180, 17)
        Me.chkManterTela.TabIndex = 1
        Me.chkManterTela.Text = "Manter tela aberta após geração"
        Me.chkManterTela.UseVisualStyleBackColor = True
        '
        'gbxEdicaoOficio
        '
        Me.gbxEdicaoOficio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbxEdicaoOficio.Controls.Add(Me.prEditorRTF)
        Me.gbxEdicaoOficio.Location = New System.Drawing.Point(12, 367)
        Me.gbxEdicaoOficio.Name = "gbxEdicaoOficio"
        Me.gbxEdicaoOficio.Size = New System.Drawing.Size(785, 305)
        Me.gbxEdicaoOficio.TabIndex = 1
        Me.gbxEdicaoOficio.TabStop = False
        Me.gbxEdicaoOficio.Text = "Edição do Ofício"
        '
        'prEditorRTF
        '
        Me.prEditorRTF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prEditorRTF.FonteTexto = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prEditorRTF.FonteTextoVisible = False
        Me.prEditorRTF.Location = New System.Drawing.Point(6, 19)
        Me.prEditorRTF.MinimumSize = New System.Drawing.Size(397, 120)
        Me.prEditorRTF.Name = "prEditorRTF"
        Me.prEditorRTF.ReadOnly = False
        Me.prEditorRTF.ShowBarraControles = True
        Me.prEditorRTF.ShowBarraRodape = True
        Me.prEditorRTF.Size = New System.Drawing.Size(774, 280)
        Me.prEditorRTF.TabIndex = 0
        Me.prEditorRTF.TamanhoTotal = 0.0R
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.Location = New System.Drawing.Point(803, 46)
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 3
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(803, 17)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnGerarOficio
        '
        Me.btnGerarOficio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGerarOficio.Location = New System.Drawing.Point(803, 338)
        Me.btnGerarOficio.Name = "btnGerarOficio"
        Me.btnGerarOficio.Size = New System.Drawing.Size(75, 29)
        Me.btnGerarOficio.TabIndex = 7
        Me.btnGerarOficio.Text = "Gerar Ofício"
        Me.btnGerarOficio.UseVisualStyleBackColor = True
        Me.btnGerarOficio.Visible = False
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.Location = New System.Drawing.Point(803, 309)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(75, 23)
        Me.btnPreview.TabIndex = 6
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        Me.btnPreview.Visible = False
        '
        'btnPreparaOficio
        '
        Me.btnPreparaOficio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreparaOficio.Location = New System.Drawing.Point(803, 152)
        Me.btnPreparaOficio.Name = "btnPreparaOficio"
        Me.btnPreparaOficio.Size = New System.Drawing.Size(75, 46)
        Me.btnPreparaOficio.TabIndex = 5
        Me.btnPreparaOficio.Text = "Preparar Ofício"
        Me.btnPreparaOficio.UseVisualStyleBackColor = True
        Me.btnPreparaOficio.Visible = False
        '
        'PrButton1
        '
        Me.PrButton1.Location = New System.Drawing.Point(447, 47)
        Me.PrButton1.Name = "PrButton1"
        Me.PrButton1.Size = New System.Drawing.Size(26, 22)
        Me.PrButton1.TabIndex = 38
        Me.PrButton1.Text = "..."
        Me.PrButton1.UseVisualStyleBackColor = True
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.Location = New System.Drawing.Point(803, 75)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 4
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'btnVisualizar
        '
        Me.btnVisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVisualizar.Location = New System.Drawing.Point(803, 373)
        Me.btnVisualizar.Name = "btnVisualizar"
        Me.btnVisualizar.Size = New System.Drawing.Size(75, 23)
        Me.btnVisualizar.TabIndex = 8
        Me.btnVisualizar.Text = "Visualizar"
        Me.btnVisualizar.UseVisualStyleBackColor = True
        Me.btnVisualizar.Visible = False
        '
        'btnEnviar
        '
        Me.btnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviar.Location = New System.Drawing.Point(803, 402)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(75, 23)
        Me.btnEnviar.TabIndex = 9
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.UseVisualStyleBackColor = True
        Me.btnEnviar.Visible = False
        '
        'btnEditar
        '
        Me.btnEditar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditar.Location = New System.Drawing.Point(803, 431)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(75, 23)
        Me.btnEditar.TabIndex = Me.YPrimeiraLinha
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.UseVisualStyleBackColor = True
        Me.btnEditar.Visible = False
        '
        'prCPFCondutor
        '
        Me.prCPFCondutor.AccessibleRole = Nothing
        Me.prCPFCondutor.AceitaAcentos = True
        Me.prCPFCondutor.AutoCompleteMask = False
        Me.prCPFCondutor.AutoScrollMargin = Nothing
        Me.prCPFCondutor.AutoScrollMinSize = Nothing
        Me.prCPFCondutor.BackgroundImage = Nothing
        Me.prCPFCondutor.BackgroundImageLayout = Nothing
        Me.prCPFCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCPFCondutor.BorderStyle = Nothing
        Me.prCPFCondutor.CausesValidation = Nothing
        Me.prCPFCondutor.ComMascara = True
        Me.prCPFCondutor.LabelText = "CPF:"
        Me.prCPFCondutor.LeftControl = 50
        Me.prCPFCondutor.Location = New System.Drawing.Point(605, 112)
        Me.prCPFCondutor.Margin = New System.Windows.Forms.Padding(0)
        Me.prCPFCondutor.Mask = "###\.###\.###\-##"
        Me.prCPFCondutor.MaxLenght = CType(0, Long)
        Me.prCPFCondutor.MaxLength = CType(0, Long)
        Me.prCPFCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCPFCondutor.Multiline = False
        Me.prCPFCondutor.Name = "prCPFCondutor"
        Me.prCPFCondutor.NoBorderReadOnly = False
        Me.prCPFCondutor.ReadOnly = False
        Me.prCPFCondutor.ReadOnly_ = False
        Me.prCPFCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCPFCondutor.SelectedText = ""
        Me.prCPFCondutor.SelectionLength = 0
        Me.prCPFCondutor.SelectionStart = 0
        Me.prCPFCondutor.Size = New System.Drawing.Size(151, 20)
        Me.prCPFCondutor.SomenteMaiusculas = False
        Me.prCPFCondutor.TabelaAceitos = ""
        Me.prCPFCondutor.TabelaNaoAceitos = ""
        Me.prCPFCondutor.TabIndex = 18
        Me.prCPFCondutor.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCPFCondutor.TipoDocumento = JalsaRia.enumTipoDocumento.TextCPF
        Me.prCPFCondutor.UsarAceitosNaoAceitos = False
        Me.prCPFCondutor.UseWaitCursor = Nothing
        '
        'frmOficio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 684)
        Me.Controls.Add(Me.btnEditar)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.btnVisualizar)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnGerarOficio)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.btnPreparaOficio)
        Me.Controls.Add(Me.gbxEdicaoOficio)
        Me.Controls.Add(Me.gbxOficio)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(16, 39)
        Me.Name = "frmOficio"
        Me.Text = "Novo Oficio"
        Me.gbxOficio.ResumeLayout(False)
        Me.gbxOficio.PerformLayout()
        Me.tabCriterios.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.tabParametros.ResumeLayout(False)
        Me.tabProcesso.ResumeLayout(False)
        Me.gbxEdicaoOficio.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
