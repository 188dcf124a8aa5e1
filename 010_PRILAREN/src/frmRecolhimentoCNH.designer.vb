Partial Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.btnImpedimentos = New System.Windows.Forms.Button
        Me.btnBloqueios = New System.Windows.Forms.Button
        Me.btnProcessos = New System.Windows.Forms.Button
        Me.btnMotivoRecolhe = New System.Windows.Forms.Button
        Me.btnHistorico = New System.Windows.Forms.Button
        Me.bnInfracoes = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.tbcRecolhe = New System.Windows.Forms.TabControl
        Me.tabHomologacao = New System.Windows.Forms.TabPage
        Me.grpObs = New System.Windows.Forms.GroupBox
        Me.prObservacao = New JalsaRia.prTextBox
        Me.grpRecolheHomolog = New System.Windows.Forms.GroupBox
        Me.prTipoRecolheHomolog = New JalsaRia.prTextBox
        Me.prDataRecolheHomolog = New JalsaRia.prDataHora
        Me.prCboPosse = New JalsaRia.prCombo
        Me.prDtDocHomolog = New JalsaRia.prDataHora
        Me.prOrgDocHomolog = New JalsaRia.prTextBox
        Me.prNroDocHomolog = New JalsaRia.prTextBox
        Me.grpHomologacao = New System.Windows.Forms.GroupBox
        Me.pnlEncam = New System.Windows.Forms.Panel
        Me.btnVerifiarDestino = New System.Windows.Forms.Button
        Me.prParamDestino = New JalsaRia.prTextBox
        Me.prParamProcessoGPN = New JalsaRia.prTextBox
        Me.prParamBloqueado = New JalsaRia.prTextBox
        Me.prParamUltimaVia = New JalsaRia.prTextBox
        Me.prParamDanificada = New JalsaRia.prTextBox
        Me.prParamVencida = New JalsaRia.prTextBox
        Me.prAcao = New JalsaRia.prTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkCnhDanificada = New System.Windows.Forms.CheckBox
        Me.prResultado = New JalsaRia.prCombo
        Me.tabProtocolo = New System.Windows.Forms.TabPage
        Me.grpInfoRecolhimento = New System.Windows.Forms.GroupBox
        Me.prDataAbert = New JalsaRia.prTextBox
        Me.prMunicRemet = New JalsaRia.prTextBox
        Me.prDataRecolhe = New JalsaRia.prTextBox
        Me.prOrigRecolhe = New JalsaRia.prTextBox
        Me.prMotivo = New JalsaRia.prTextBox
        Me.grpInfracao = New System.Windows.Forms.GroupBox
        Me.prObsInfracao = New JalsaRia.prTextBox
        Me.dthInfracao = New JalsaRia.prTextBox
        Me.prSerie = New JalsaRia.prTextBox
        Me.prOAT = New JalsaRia.prTextBox
        Me.grpBoRecibo = New System.Windows.Forms.GroupBox
        Me.prBoData = New JalsaRia.prTextBox
        Me.prBoOrgao = New JalsaRia.prTextBox
        Me.prBoNumero = New JalsaRia.prTextBox
        Me.prBoTipo = New JalsaRia.prTextBox
        Me.grpCondutor = New System.Windows.Forms.GroupBox
        Me.prCnhDanificadaProt = New JalsaRia.prTextBox
        Me.prSamdEmissao = New JalsaRia.prTextBox
        Me.prSamdValid = New JalsaRia.prTextBox
        Me.prCnh = New JalsaRia.prTextBox
        Me.prNome = New JalsaRia.prTextBox
        Me.prUltForm = New JalsaRia.prTextBox
        Me.prNroFormCnh = New JalsaRia.prTextBox
        Me.tabCondutor = New System.Windows.Forms.TabPage
        Me.btnIndetificaCondutor = New System.Windows.Forms.Button
        Me.grpCondutorIdent = New System.Windows.Forms.GroupBox
        Me.prSamdEmissaoIdent = New JalsaRia.prTextBox
        Me.prSituacaoCond = New JalsaRia.prTextBox
        Me.prSamdValidIdent = New JalsaRia.prTextBox
        Me.prCnhIdent = New JalsaRia.prTextBox
        Me.prNomeIdent = New JalsaRia.prTextBox
        Me.prNroFormCnhIdent = New JalsaRia.prTextBox
        Me.tabProcessos = New System.Windows.Forms.TabPage
        Me.prListaProcessos = New JalsaRia.prLista
        Me.tabRecolhimento = New System.Windows.Forms.TabPage
        Me.grpRecolheAtivo = New System.Windows.Forms.GroupBox
        Me.prOrgDocRecolheAtivo = New JalsaRia.prTextBox
        Me.dthDocRecolheAtivo = New JalsaRia.prTextBox
        Me.prPosseRecolheAtivo = New JalsaRia.prTextBox
        Me.prNroDocRecolheAtivo = New JalsaRia.prTextBox
        Me.prTpRecolheAtivo = New JalsaRia.prTextBox
        Me.dthRecolheAtivo = New JalsaRia.prTextBox
        Me.tabArquivamento = New System.Windows.Forms.TabPage
        Me.grpArquivamentoAtivo = New System.Windows.Forms.GroupBox
        Me.prOrgArquivaAtivo = New JalsaRia.prTextBox
        Me.dtDocArquivaAtivo = New JalsaRia.prTextBox
        Me.prPosseArquivaAtivo = New JalsaRia.prTextBox
        Me.prNumeroArquivaAtivo = New JalsaRia.prTextBox
        Me.prTipoArquivaAtivo = New JalsaRia.prTextBox
        Me.dthArquivaAtivo = New JalsaRia.prTextBox
        Me.btnEncaminhar = New System.Windows.Forms.Button
        Me.tbcRecolhe.SuspendLayout()
        Me.tabHomologacao.SuspendLayout()
        Me.grpObs.SuspendLayout()
        Me.grpRecolheHomolog.SuspendLayout()
        Me.grpHomologacao.SuspendLayout()
        Me.pnlEncam.SuspendLayout()
        Me.tabProtocolo.SuspendLayout()
        Me.grpInfoRecolhimento.SuspendLayout()
        Me.grpInfracao.SuspendLayout()
        Me.grpBoRecibo.SuspendLayout()
        Me.grpCondutor.SuspendLayout()
        Me.tabCondutor.SuspendLayout()
        Me.grpCondutorIdent.SuspendLayout()
        Me.tabProcessos.SuspendLayout()
        Me.tabRecolhimento.SuspendLayout()
        Me.grpRecolheAtivo.SuspendLayout()
        Me.tabArquivamento.SuspendLayout()
        Me.grpArquivamentoAtivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnImpedimentos
        '
        Me.btnImpedimentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImpedimentos.Location = New System.Drawing.Point(669, 83)
        Me.btnImpedimentos.Name = "btnImpedimentos"
        Me.btnImpedimentos.Size = New System.Drawing.Size(83, 23)
        Me.btnImpedimentos.TabIndex = 7
        Me.btnImpedimentos.Text = "Impedimentos"
        Me.btnImpedimentos.UseVisualStyleBackColor = True
        '
        'btnBloqueios
        '
        Me.btnBloqueios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBloqueios.Location = New System.Drawing.Point(669, 56)
        Me.btnBloqueios.Name = "btnBloqueios"
        Me.btnBloqueios.Size = New System.Drawing.Size(83, 23)
        Me.btnBloqueios.TabIndex = 6
        Me.btnBloqueios.Text = "Bloqueios"
        Me.btnBloqueios.UseVisualStyleBackColor = True
        '
        'btnProcessos
        '
        Me.btnProcessos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcessos.Location = New System.Drawing.Point(669, 29)
        Me.btnProcessos.Name = "btnProcessos"
        Me.btnProcessos.Size = New System.Drawing.Size(83, 23)
        Me.btnProcessos.TabIndex = 5
        Me.btnProcessos.Text = "Processos"
        Me.btnProcessos.UseVisualStyleBackColor = True
        '
        'btnMotivoRecolhe
        '
        Me.btnMotivoRecolhe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMotivoRecolhe.Location = New System.Drawing.Point(669, 137)
        Me.btnMotivoRecolhe.Name = "btnMotivoRecolhe"
        Me.btnMotivoRecolhe.Size = New System.Drawing.Size(83, 48)
        Me.btnMotivoRecolhe.TabIndex = 9
        Me.btnMotivoRecolhe.Text = "Motivo Recolhimento"
        Me.btnMotivoRecolhe.UseVisualStyleBackColor = True
        Me.btnMotivoRecolhe.Visible = False
        '
        'btnHistorico
        '
        Me.btnHistorico.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHistorico.Location = New System.Drawing.Point(669, 110)
        Me.btnHistorico.Name = "btnHistorico"
        Me.btnHistorico.Size = New System.Drawing.Size(83, 23)
        Me.btnHistorico.TabIndex = 8
        Me.btnHistorico.Text = "Histórico"
        Me.btnHistorico.UseVisualStyleBackColor = True
        '
        'bnInfracoes
        '
        Me.bnInfracoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnInfracoes.Location = New System.Drawing.Point(669, 2)
        Me.bnInfracoes.Name = "bnInfracoes"
        Me.bnInfracoes.Size = New System.Drawing.Size(83, 23)
        Me.bnInfracoes.TabIndex = 4
        Me.bnInfracoes.Text = "Infrações"
        Me.bnInfracoes.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(425, 463)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(83, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(669, 463)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 23)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'tbcRecolhe
        '
        Me.tbcRecolhe.Controls.Add(Me.tabHomologacao)
        Me.tbcRecolhe.Controls.Add(Me.tabProtocolo)
        Me.tbcRecolhe.Controls.Add(Me.tabCondutor)
        Me.tbcRecolhe.Controls.Add(Me.tabProcessos)
        Me.tbcRecolhe.Controls.Add(Me.tabRecolhimento)
        Me.tbcRecolhe.Controls.Add(Me.tabArquivamento)
        Me.tbcRecolhe.Location = New System.Drawing.Point(0, 2)
        Me.tbcRecolhe.Name = "tbcRecolhe"
        Me.tbcRecolhe.SelectedIndex = 0
        Me.tbcRecolhe.Size = New System.Drawing.Size(665, 455)
        Me.tbcRecolhe.TabIndex = 0
        '
        'tabHomologacao
        '
        Me.tabHomologacao.Controls.Add(Me.grpObs)
        Me.tabHomologacao.Controls.Add(Me.grpRecolheHomolog)
        Me.tabHomologacao.Controls.Add(Me.grpHomologacao)
        Me.tabHomologacao.Location = New System.Drawing.Point(4, 22)
        Me.tabHomologacao.Name = "tabHomologacao"
        Me.tabHomologacao.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHomologacao.Size = New System.Drawing.Size(657, 429)
        Me.tabHomologacao.TabIndex = 4
        Me.tabHomologacao.Text = "Homologação"
        Me.tabHomologacao.UseVisualStyleBackColor = True
        '
        'grpObs
        '
        Me.grpObs.Controls.Add(Me.prObservacao)
        Me.grpObs.Location = New System.Drawing.Point(6, 256)
        Me.grpObs.Name = "grpObs"
        Me.grpObs.Size = New System.Drawing.Size(645, 167)
        Me.grpObs.TabIndex = 3
        Me.grpObs.TabStop = False
        Me.grpObs.Text = "Nova Observação"
        '
        'prObservacao
        '
        Me.prObservacao.AccessibleRole = Nothing
        Me.prObservacao.AceitaAcentos = True
        Me.prObservacao.AutoCompleteMask = False
        Me.prObservacao.AutoScrollMargin = Nothing
        Me.prObservacao.AutoScrollMinSize = Nothing
        Me.prObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObservacao.BackColor = System.Drawing.Color.Transparent
        Me.prObservacao.BackgroundImage = Nothing
        Me.prObservacao.BackgroundImageLayout = Nothing
        Me.prObservacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObservacao.BorderStyle = Nothing
        Me.prObservacao.CausesValidation = Nothing
        Me.prObservacao.ComMascara = False
        Me.prObservacao.LabelText = "Observação:"
        Me.prObservacao.LeftControl = 80
        Me.prObservacao.LimpaQuandoZero = True
        Me.prObservacao.Location = New System.Drawing.Point(6, 19)
        Me.prObservacao.Mask = ""
        Me.prObservacao.MaxLenght = 4000
        Me.prObservacao.MaxLength = 4000
        Me.prObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObservacao.Multiline = True
        Me.prObservacao.Name = "prObservacao"
        Me.prObservacao.NoBorderReadOnly = False
        Me.prObservacao.ReadOnly = False
        Me.prObservacao.ReadOnly_ = False
        Me.prObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObservacao.SelectedText = ""
        Me.prObservacao.SelectionLength = 0
        Me.prObservacao.SelectionStart = 0
        Me.prObservacao.Size = New System.Drawing.Size(633, 142)
        Me.prObservacao.SomenteMaiusculas = False
        Me.prObservacao.TabelaAceitos = ""
        Me.prObservacao.TabelaNaoAceitos = ""
        Me.prObservacao.TabIndex = 14
        Me.prObservacao.TextValor = 0R
        Me.prObservacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObservacao.UsarAceitosNaoAceitos = False
        Me.prObservacao.UseWaitCursor = Nothing
        Me.prObservacao.VlrMaxDecimais = CType(0, Short)
        Me.prObservacao.VlrMaxTamanho = CType(0, Short)
        '
        'grpRecolheHomolog
        '
        Me.grpRecolheHomolog.Controls.Add(Me.prTipoRecolheHomolog)
        Me.grpRecolheHomolog.Controls.Add(Me.prDataRecolheHomolog)
        Me.grpRecolheHomolog.Controls.Add(Me.prCboPosse)
        Me.grpRecolheHomolog.Controls.Add(Me.prDtDocHomolog)
        Me.grpRecolheHomolog.Controls.Add(Me.prOrgDocHomolog)
        Me.grpRecolheHomolog.Controls.Add(Me.prNroDocHomolog)
        Me.grpRecolheHomolog.Location = New System.Drawing.Point(6, 115)
        Me.grpRecolheHomolog.Name = "grpRecolheHomolog"
        Me.grpRecolheHomolog.Size = New System.Drawing.Size(645, 135)
        Me.grpRecolheHomolog.TabIndex = 1
        Me.grpRecolheHomolog.TabStop = False
        Me.grpRecolheHomolog.Text = "Recolhimento"
        '
        'prTipoRecolheHomolog
        '
        Me.prTipoRecolheHomolog.AccessibleRole = Nothing
        Me.prTipoRecolheHomolog.AceitaAcentos = True
        Me.prTipoRecolheHomolog.AutoCompleteMask = False
        Me.prTipoRecolheHomolog.AutoScrollMargin = Nothing
        Me.prTipoRecolheHomolog.AutoScrollMinSize = Nothing
        Me.prTipoRecolheHomolog.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoRecolheHomolog.BackColor = System.Drawing.Color.Transparent
        Me.prTipoRecolheHomolog.BackgroundImage = Nothing
        Me.prTipoRecolheHomolog.BackgroundImageLayout = Nothing
        Me.prTipoRecolheHomolog.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoRecolheHomolog.BorderStyle = Nothing
        Me.prTipoRecolheHomolog.CausesValidation = Nothing
        Me.prTipoRecolheHomolog.ComMascara = False
        Me.prTipoRecolheHomolog.LabelText = "Tipo:"
        Me.prTipoRecolheHomolog.LeftControl = 80
        Me.prTipoRecolheHomolog.LimpaQuandoZero = True
        Me.prTipoRecolheHomolog.Location = New System.Drawing.Point(6, 19)
        Me.prTipoRecolheHomolog.Mask = ""
        Me.prTipoRecolheHomolog.MaxLenght = 0
        Me.prTipoRecolheHomolog.MaxLength = 0
        Me.prTipoRecolheHomolog.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoRecolheHomolog.Multiline = False
        Me.prTipoRecolheHomolog.Name = "prTipoRecolheHomolog"
        Me.prTipoRecolheHomolog.NoBorderReadOnly = True
        Me.prTipoRecolheHomolog.ReadOnly = True
        Me.prTipoRecolheHomolog.ReadOnly_ = True
        Me.prTipoRecolheHomolog.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoRecolheHomolog.SelectedText = ""
        Me.prTipoRecolheHomolog.SelectionLength = 0
        Me.prTipoRecolheHomolog.SelectionStart = 0
        Me.prTipoRecolheHomolog.Size = New System.Drawing.Size(367, 20)
        Me.prTipoRecolheHomolog.SomenteMaiusculas = False
        Me.prTipoRecolheHomolog.TabelaAceitos = ""
        Me.prTipoRecolheHomolog.TabelaNaoAceitos = ""
        Me.prTipoRecolheHomolog.TabIndex = 0
        Me.prTipoRecolheHomolog.TextValor = 0R
        Me.prTipoRecolheHomolog.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoRecolheHomolog.UsarAceitosNaoAceitos = False
        Me.prTipoRecolheHomolog.UseWaitCursor = Nothing
        Me.prTipoRecolheHomolog.VlrMaxDecimais = CType(0, Short)
        Me.prTipoRecolheHomolog.VlrMaxTamanho = CType(0, Short)
        '
        'prDataRecolheHomolog
        '
        Me.prDataRecolheHomolog.AccessibleRole = Nothing
        Me.prDataRecolheHomolog.AceitaAcentos = True
        Me.prDataRecolheHomolog.AutoCompleteMask = False
        Me.prDataRecolheHomolog.AutoScrollMargin = Nothing
        Me.prDataRecolheHomolog.AutoScrollMinSize = Nothing
        Me.prDataRecolheHomolog.BackgroundImage = Nothing
        Me.prDataRecolheHomolog.BackgroundImageLayout = Nothing
        Me.prDataRecolheHomolog.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataRecolheHomolog.BorderStyle = Nothing
        Me.prDataRecolheHomolog.CausesValidation = Nothing
        Me.prDataRecolheHomolog.ComMascara = True
        Me.prDataRecolheHomolog.DataMaxima = ""
        Me.prDataRecolheHomolog.DataMinima = ""
        Me.prDataRecolheHomolog.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataRecolheHomolog.ExibeCalendario = False
        Me.prDataRecolheHomolog.HM = "0000"
        Me.prDataRecolheHomolog.HMS = "000000"
        Me.prDataRecolheHomolog.LabelText = "Data do recolhimento:"
        Me.prDataRecolheHomolog.LeftControl = 120
        Me.prDataRecolheHomolog.Location = New System.Drawing.Point(6, 97)
        Me.prDataRecolheHomolog.Mask = "00/00/0000"
        Me.prDataRecolheHomolog.MaxLenght = 0
        Me.prDataRecolheHomolog.MaxLength = 0
        Me.prDataRecolheHomolog.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataRecolheHomolog.Multiline = False
        Me.prDataRecolheHomolog.Name = "prDataRecolheHomolog"
        Me.prDataRecolheHomolog.NoBorderReadOnly = False
        Me.prDataRecolheHomolog.ReadOnly = False
        Me.prDataRecolheHomolog.ReadOnly_ = False
        Me.prDataRecolheHomolog.SAMD = "00000000"
        Me.prDataRecolheHomolog.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataRecolheHomolog.SelectedText = ""
        Me.prDataRecolheHomolog.SelectionLength = 0
        Me.prDataRecolheHomolog.SelectionStart = 0
        Me.prDataRecolheHomolog.Size = New System.Drawing.Size(209, 20)
        Me.prDataRecolheHomolog.SomenteMaiusculas = False
        Me.prDataRecolheHomolog.TabelaAceitos = ""
        Me.prDataRecolheHomolog.TabelaNaoAceitos = ""
        Me.prDataRecolheHomolog.TabIndex = 4
        Me.prDataRecolheHomolog.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataRecolheHomolog.UsarAceitosNaoAceitos = False
        Me.prDataRecolheHomolog.UseWaitCursor = Nothing
        Me.prDataRecolheHomolog.ValorObrigatorio = False
        '
        'prCboPosse
        '
        Me.prCboPosse.AceitaAcentos = True
        Me.prCboPosse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCboPosse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCboPosse.ChaveHistorico = ""
        Me.prCboPosse.ColDelim = "|"
        Me.prCboPosse.DisplayMember = ""
        Me.prCboPosse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prCboPosse.LabelText = "Posse Atual:"
        Me.prCboPosse.LeftControl = 80
        Me.prCboPosse.ListIndex = -1
        Me.prCboPosse.Location = New System.Drawing.Point(238, 97)
        Me.prCboPosse.MaxLength = 8
        Me.prCboPosse.Name = "prCboPosse"
        Me.prCboPosse.ReadOnly = False
        Me.prCboPosse.ReadOnly_ = False
        Me.prCboPosse.SelectedIndex = -1
        Me.prCboPosse.SelectedItem = Nothing
        Me.prCboPosse.SelectionLength = -1
        Me.prCboPosse.SelectionStart = -1
        Me.prCboPosse.Size = New System.Drawing.Size(245, 21)
        Me.prCboPosse.SomenteMaiusculas = False
        Me.prCboPosse.Sorted = False
        Me.prCboPosse.TabIndex = 5
        Me.prCboPosse.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCboPosse.UsarHistorico = False
        Me.prCboPosse.Value = Nothing
        Me.prCboPosse.ValueCol = 0
        Me.prCboPosse.ValueMember = ""
        '
        'prDtDocHomolog
        '
        Me.prDtDocHomolog.AccessibleRole = Nothing
        Me.prDtDocHomolog.AceitaAcentos = True
        Me.prDtDocHomolog.AutoCompleteMask = False
        Me.prDtDocHomolog.AutoScrollMargin = Nothing
        Me.prDtDocHomolog.AutoScrollMinSize = Nothing
        Me.prDtDocHomolog.BackgroundImage = Nothing
        Me.prDtDocHomolog.BackgroundImageLayout = Nothing
        Me.prDtDocHomolog.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtDocHomolog.BorderStyle = Nothing
        Me.prDtDocHomolog.CausesValidation = Nothing
        Me.prDtDocHomolog.ComMascara = True
        Me.prDtDocHomolog.DataMaxima = ""
        Me.prDtDocHomolog.DataMinima = ""
        Me.prDtDocHomolog.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDtDocHomolog.ExibeCalendario = False
        Me.prDtDocHomolog.HM = "0000"
        Me.prDtDocHomolog.HMS = "000000"
        Me.prDtDocHomolog.LabelText = "Data Docto:"
        Me.prDtDocHomolog.LeftControl = 80
        Me.prDtDocHomolog.Location = New System.Drawing.Point(6, 71)
        Me.prDtDocHomolog.Mask = "00/00/0000"
        Me.prDtDocHomolog.MaxLenght = 0
        Me.prDtDocHomolog.MaxLength = 0
        Me.prDtDocHomolog.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtDocHomolog.Multiline = False
        Me.prDtDocHomolog.Name = "prDtDocHomolog"
        Me.prDtDocHomolog.NoBorderReadOnly = False
        Me.prDtDocHomolog.ReadOnly = False
        Me.prDtDocHomolog.ReadOnly_ = False
        Me.prDtDocHomolog.SAMD = "00000000"
        Me.prDtDocHomolog.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtDocHomolog.SelectedText = ""
        Me.prDtDocHomolog.SelectionLength = 0
        Me.prDtDocHomolog.SelectionStart = 0
        Me.prDtDocHomolog.Size = New System.Drawing.Size(172, 20)
        Me.prDtDocHomolog.SomenteMaiusculas = False
        Me.prDtDocHomolog.TabelaAceitos = ""
        Me.prDtDocHomolog.TabelaNaoAceitos = ""
        Me.prDtDocHomolog.TabIndex = 2
        Me.prDtDocHomolog.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtDocHomolog.UsarAceitosNaoAceitos = False
        Me.prDtDocHomolog.UseWaitCursor = Nothing
        Me.prDtDocHomolog.ValorObrigatorio = False
        '
        'prOrgDocHomolog
        '
        Me.prOrgDocHomolog.AccessibleRole = Nothing
        Me.prOrgDocHomolog.AceitaAcentos = True
        Me.prOrgDocHomolog.AutoCompleteMask = False
        Me.prOrgDocHomolog.AutoScrollMargin = Nothing
        Me.prOrgDocHomolog.AutoScrollMinSize = Nothing
        Me.prOrgDocHomolog.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOrgDocHomolog.BackColor = System.Drawing.Color.Transparent
        Me.prOrgDocHomolog.BackgroundImage = Nothing
        Me.prOrgDocHomolog.BackgroundImageLayout = Nothing
        Me.prOrgDocHomolog.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOrgDocHomolog.BorderStyle = Nothing
        Me.prOrgDocHomolog.CausesValidation = Nothing
        Me.prOrgDocHomolog.ComMascara = False
        Me.prOrgDocHomolog.LabelText = "Órgão Docto:"
        Me.prOrgDocHomolog.LeftControl = 80
        Me.prOrgDocHomolog.LimpaQuandoZero = True
        Me.prOrgDocHomolog.Location = New System.Drawing.Point(238, 71)
        Me.prOrgDocHomolog.Mask = ""
        Me.prOrgDocHomolog.MaxLenght = 0
        Me.prOrgDocHomolog.MaxLength = 0
        Me.prOrgDocHomolog.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOrgDocHomolog.Multiline = False
        Me.prOrgDocHomolog.Name = "prOrgDocHomolog"
        Me.prOrgDocHomolog.NoBorderReadOnly = True
        Me.prOrgDocHomolog.ReadOnly = False
        Me.prOrgDocHomolog.ReadOnly_ = False
        Me.prOrgDocHomolog.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOrgDocHomolog.SelectedText = ""
        Me.prOrgDocHomolog.SelectionLength = 0
        Me.prOrgDocHomolog.SelectionStart = 0
        Me.prOrgDocHomolog.Size = New System.Drawing.Size(390, 20)
        Me.prOrgDocHomolog.SomenteMaiusculas = False
        Me.prOrgDocHomolog.TabelaAceitos = ""
        Me.prOrgDocHomolog.TabelaNaoAceitos = ""
        Me.prOrgDocHomolog.TabIndex = 3
        Me.prOrgDocHomolog.TextValor = 0R
        Me.prOrgDocHomolog.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOrgDocHomolog.UsarAceitosNaoAceitos = False
        Me.prOrgDocHomolog.UseWaitCursor = Nothing
        Me.prOrgDocHomolog.VlrMaxDecimais = CType(0, Short)
        Me.prOrgDocHomolog.VlrMaxTamanho = CType(0, Short)
        '
        'prNroDocHomolog
        '
        Me.prNroDocHomolog.AccessibleRole = Nothing
        Me.prNroDocHomolog.AceitaAcentos = True
        Me.prNroDocHomolog.AutoCompleteMask = False
        Me.prNroDocHomolog.AutoScrollMargin = Nothing
        Me.prNroDocHomolog.AutoScrollMinSize = Nothing
        Me.prNroDocHomolog.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroDocHomolog.BackColor = System.Drawing.Color.Transparent
        Me.prNroDocHomolog.BackgroundImage = Nothing
        Me.prNroDocHomolog.BackgroundImageLayout = Nothing
        Me.prNroDocHomolog.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroDocHomolog.BorderStyle = Nothing
        Me.prNroDocHomolog.CausesValidation = Nothing
        Me.prNroDocHomolog.ComMascara = False
        Me.prNroDocHomolog.LabelText = "Nro Docto:"
        Me.prNroDocHomolog.LeftControl = 80
        Me.prNroDocHomolog.LimpaQuandoZero = True
        Me.prNroDocHomolog.Location = New System.Drawing.Point(6, 45)
        Me.prNroDocHomolog.Mask = ""
        Me.prNroDocHomolog.MaxLenght = 0
        Me.prNroDocHomolog.MaxLength = 0
        Me.prNroDocHomolog.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroDocHomolog.Multiline = False
        Me.prNroDocHomolog.Name = "prNroDocHomolog"
        Me.prNroDocHomolog.NoBorderReadOnly = True
        Me.prNroDocHomolog.ReadOnly = False
        Me.prNroDocHomolog.ReadOnly_ = False
        Me.prNroDocHomolog.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroDocHomolog.SelectedText = ""
        Me.prNroDocHomolog.SelectionLength = 0
        Me.prNroDocHomolog.SelectionStart = 0
        Me.prNroDocHomolog.Size = New System.Drawing.Size(257, 20)
        Me.prNroDocHomolog.SomenteMaiusculas = False
        Me.prNroDocHomolog.TabelaAceitos = ""
        Me.prNroDocHomolog.TabelaNaoAceitos = ""
        Me.prNroDocHomolog.TabIndex = 1
        Me.prNroDocHomolog.TextValor = 0R
        Me.prNroDocHomolog.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroDocHomolog.UsarAceitosNaoAceitos = False
        Me.prNroDocHomolog.UseWaitCursor = Nothing
        Me.prNroDocHomolog.VlrMaxDecimais = CType(0, Short)
        Me.prNroDocHomolog.VlrMaxTamanho = CType(0, Short)
        '
        'grpHomologacao
        '
        Me.grpHomologacao.Controls.Add(Me.pnlEncam)
        Me.grpHomologacao.Controls.Add(Me.prAcao)
        Me.grpHomologacao.Controls.Add(Me.Label1)
        Me.grpHomologacao.Controls.Add(Me.chkCnhDanificada)
        Me.grpHomologacao.Controls.Add(Me.prResultado)
        Me.grpHomologacao.Location = New System.Drawing.Point(6, 7)
        Me.grpHomologacao.Name = "grpHomologacao"
        Me.grpHomologacao.Size = New System.Drawing.Size(645, 102)
        Me.grpHomologacao.TabIndex = 0
        Me.grpHomologacao.TabStop = False
        Me.grpHomologacao.Text = "Homologação"
        '
        'pnlEncam
        '
        Me.pnlEncam.Controls.Add(Me.btnVerifiarDestino)
        Me.pnlEncam.Controls.Add(Me.prParamDestino)
        Me.pnlEncam.Controls.Add(Me.prParamProcessoGPN)
        Me.pnlEncam.Controls.Add(Me.prParamBloqueado)
        Me.pnlEncam.Controls.Add(Me.prParamUltimaVia)
        Me.pnlEncam.Controls.Add(Me.prParamDanificada)
        Me.pnlEncam.Controls.Add(Me.prParamVencida)
        Me.pnlEncam.Location = New System.Drawing.Point(341, 9)
        Me.pnlEncam.Name = "pnlEncam"
        Me.pnlEncam.Size = New System.Drawing.Size(298, 77)
        Me.pnlEncam.TabIndex = 4
        Me.pnlEncam.Visible = False
        '
        'btnVerifiarDestino
        '
        Me.btnVerifiarDestino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerifiarDestino.Location = New System.Drawing.Point(240, 3)
        Me.btnVerifiarDestino.Name = "btnVerifiarDestino"
        Me.btnVerifiarDestino.Size = New System.Drawing.Size(55, 70)
        Me.btnVerifiarDestino.TabIndex = 6
        Me.btnVerifiarDestino.Text = "Verificar Destino"
        Me.btnVerifiarDestino.UseVisualStyleBackColor = True
        '
        'prParamDestino
        '
        Me.prParamDestino.AccessibleRole = Nothing
        Me.prParamDestino.AceitaAcentos = True
        Me.prParamDestino.AutoCompleteMask = False
        Me.prParamDestino.AutoScrollMargin = Nothing
        Me.prParamDestino.AutoScrollMinSize = Nothing
        Me.prParamDestino.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamDestino.BackColor = System.Drawing.Color.Transparent
        Me.prParamDestino.BackgroundImage = Nothing
        Me.prParamDestino.BackgroundImageLayout = Nothing
        Me.prParamDestino.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamDestino.BorderStyle = Nothing
        Me.prParamDestino.CausesValidation = Nothing
        Me.prParamDestino.ComMascara = False
        Me.prParamDestino.LabelText = "Destino:"
        Me.prParamDestino.LeftControl = 50
        Me.prParamDestino.LimpaQuandoZero = True
        Me.prParamDestino.Location = New System.Drawing.Point(100, 46)
        Me.prParamDestino.Mask = ""
        Me.prParamDestino.MaxLenght = 0
        Me.prParamDestino.MaxLength = 0
        Me.prParamDestino.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamDestino.Multiline = False
        Me.prParamDestino.Name = "prParamDestino"
        Me.prParamDestino.NoBorderReadOnly = True
        Me.prParamDestino.ReadOnly = True
        Me.prParamDestino.ReadOnly_ = True
        Me.prParamDestino.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamDestino.SelectedText = ""
        Me.prParamDestino.SelectionLength = 0
        Me.prParamDestino.SelectionStart = 0
        Me.prParamDestino.Size = New System.Drawing.Size(134, 20)
        Me.prParamDestino.SomenteMaiusculas = False
        Me.prParamDestino.TabelaAceitos = ""
        Me.prParamDestino.TabelaNaoAceitos = ""
        Me.prParamDestino.TabIndex = 5
        Me.prParamDestino.TextValor = 0R
        Me.prParamDestino.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamDestino.UsarAceitosNaoAceitos = False
        Me.prParamDestino.UseWaitCursor = Nothing
        Me.prParamDestino.VlrMaxDecimais = CType(0, Short)
        Me.prParamDestino.VlrMaxTamanho = CType(0, Short)
        '
        'prParamProcessoGPN
        '
        Me.prParamProcessoGPN.AccessibleRole = Nothing
        Me.prParamProcessoGPN.AceitaAcentos = True
        Me.prParamProcessoGPN.AutoCompleteMask = False
        Me.prParamProcessoGPN.AutoScrollMargin = Nothing
        Me.prParamProcessoGPN.AutoScrollMinSize = Nothing
        Me.prParamProcessoGPN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamProcessoGPN.BackColor = System.Drawing.Color.Transparent
        Me.prParamProcessoGPN.BackgroundImage = Nothing
        Me.prParamProcessoGPN.BackgroundImageLayout = Nothing
        Me.prParamProcessoGPN.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamProcessoGPN.BorderStyle = Nothing
        Me.prParamProcessoGPN.CausesValidation = Nothing
        Me.prParamProcessoGPN.ComMascara = False
        Me.prParamProcessoGPN.LabelText = "GPN:"
        Me.prParamProcessoGPN.LeftControl = 65
        Me.prParamProcessoGPN.LimpaQuandoZero = True
        Me.prParamProcessoGPN.Location = New System.Drawing.Point(100, 27)
        Me.prParamProcessoGPN.Mask = ""
        Me.prParamProcessoGPN.MaxLenght = 0
        Me.prParamProcessoGPN.MaxLength = 0
        Me.prParamProcessoGPN.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamProcessoGPN.Multiline = False
        Me.prParamProcessoGPN.Name = "prParamProcessoGPN"
        Me.prParamProcessoGPN.NoBorderReadOnly = True
        Me.prParamProcessoGPN.ReadOnly = True
        Me.prParamProcessoGPN.ReadOnly_ = True
        Me.prParamProcessoGPN.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamProcessoGPN.SelectedText = ""
        Me.prParamProcessoGPN.SelectionLength = 0
        Me.prParamProcessoGPN.SelectionStart = 0
        Me.prParamProcessoGPN.Size = New System.Drawing.Size(134, 20)
        Me.prParamProcessoGPN.SomenteMaiusculas = False
        Me.prParamProcessoGPN.TabelaAceitos = ""
        Me.prParamProcessoGPN.TabelaNaoAceitos = ""
        Me.prParamProcessoGPN.TabIndex = 3
        Me.prParamProcessoGPN.TextValor = 0R
        Me.prParamProcessoGPN.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamProcessoGPN.UsarAceitosNaoAceitos = False
        Me.prParamProcessoGPN.UseWaitCursor = Nothing
        Me.prParamProcessoGPN.VlrMaxDecimais = CType(0, Short)
        Me.prParamProcessoGPN.VlrMaxTamanho = CType(0, Short)
        '
        'prParamBloqueado
        '
        Me.prParamBloqueado.AccessibleRole = Nothing
        Me.prParamBloqueado.AceitaAcentos = True
        Me.prParamBloqueado.AutoCompleteMask = False
        Me.prParamBloqueado.AutoScrollMargin = Nothing
        Me.prParamBloqueado.AutoScrollMinSize = Nothing
        Me.prParamBloqueado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamBloqueado.BackColor = System.Drawing.Color.Transparent
        Me.prParamBloqueado.BackgroundImage = Nothing
        Me.prParamBloqueado.BackgroundImageLayout = Nothing
        Me.prParamBloqueado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamBloqueado.BorderStyle = Nothing
        Me.prParamBloqueado.CausesValidation = Nothing
        Me.prParamBloqueado.ComMascara = False
        Me.prParamBloqueado.LabelText = "Bloqueado:"
        Me.prParamBloqueado.LeftControl = 65
        Me.prParamBloqueado.LimpaQuandoZero = True
        Me.prParamBloqueado.Location = New System.Drawing.Point(100, 8)
        Me.prParamBloqueado.Mask = ""
        Me.prParamBloqueado.MaxLenght = 0
        Me.prParamBloqueado.MaxLength = 0
        Me.prParamBloqueado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamBloqueado.Multiline = False
        Me.prParamBloqueado.Name = "prParamBloqueado"
        Me.prParamBloqueado.NoBorderReadOnly = True
        Me.prParamBloqueado.ReadOnly = True
        Me.prParamBloqueado.ReadOnly_ = True
        Me.prParamBloqueado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamBloqueado.SelectedText = ""
        Me.prParamBloqueado.SelectionLength = 0
        Me.prParamBloqueado.SelectionStart = 0
        Me.prParamBloqueado.Size = New System.Drawing.Size(134, 20)
        Me.prParamBloqueado.SomenteMaiusculas = False
        Me.prParamBloqueado.TabelaAceitos = ""
        Me.prParamBloqueado.TabelaNaoAceitos = ""
        Me.prParamBloqueado.TabIndex = 1
        Me.prParamBloqueado.TextValor = 0R
        Me.prParamBloqueado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamBloqueado.UsarAceitosNaoAceitos = False
        Me.prParamBloqueado.UseWaitCursor = Nothing
        Me.prParamBloqueado.VlrMaxDecimais = CType(0, Short)
        Me.prParamBloqueado.VlrMaxTamanho = CType(0, Short)
        '
        'prParamUltimaVia
        '
        Me.prParamUltimaVia.AccessibleRole = Nothing
        Me.prParamUltimaVia.AceitaAcentos = True
        Me.prParamUltimaVia.AutoCompleteMask = False
        Me.prParamUltimaVia.AutoScrollMargin = Nothing
        Me.prParamUltimaVia.AutoScrollMinSize = Nothing
        Me.prParamUltimaVia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamUltimaVia.BackColor = System.Drawing.Color.Transparent
        Me.prParamUltimaVia.BackgroundImage = Nothing
        Me.prParamUltimaVia.BackgroundImageLayout = Nothing
        Me.prParamUltimaVia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamUltimaVia.BorderStyle = Nothing
        Me.prParamUltimaVia.CausesValidation = Nothing
        Me.prParamUltimaVia.ComMascara = False
        Me.prParamUltimaVia.LabelText = "Última Via:"
        Me.prParamUltimaVia.LeftControl = 65
        Me.prParamUltimaVia.LimpaQuandoZero = True
        Me.prParamUltimaVia.Location = New System.Drawing.Point(3, 46)
        Me.prParamUltimaVia.Mask = ""
        Me.prParamUltimaVia.MaxLenght = 0
        Me.prParamUltimaVia.MaxLength = 0
        Me.prParamUltimaVia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamUltimaVia.Multiline = False
        Me.prParamUltimaVia.Name = "prParamUltimaVia"
        Me.prParamUltimaVia.NoBorderReadOnly = True
        Me.prParamUltimaVia.ReadOnly = True
        Me.prParamUltimaVia.ReadOnly_ = True
        Me.prParamUltimaVia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamUltimaVia.SelectedText = ""
        Me.prParamUltimaVia.SelectionLength = 0
        Me.prParamUltimaVia.SelectionStart = 0
        Me.prParamUltimaVia.Size = New System.Drawing.Size(100, 20)
        Me.prParamUltimaVia.SomenteMaiusculas = False
        Me.prParamUltimaVia.TabelaAceitos = ""
        Me.prParamUltimaVia.TabelaNaoAceitos = ""
        Me.prParamUltimaVia.TabIndex = 4
        Me.prParamUltimaVia.TextValor = 0R
        Me.prParamUltimaVia.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamUltimaVia.UsarAceitosNaoAceitos = False
        Me.prParamUltimaVia.UseWaitCursor = Nothing
        Me.prParamUltimaVia.VlrMaxDecimais = CType(0, Short)
        Me.prParamUltimaVia.VlrMaxTamanho = CType(0, Short)
        '
        'prParamDanificada
        '
        Me.prParamDanificada.AccessibleRole = Nothing
        Me.prParamDanificada.AceitaAcentos = True
        Me.prParamDanificada.AutoCompleteMask = False
        Me.prParamDanificada.AutoScrollMargin = Nothing
        Me.prParamDanificada.AutoScrollMinSize = Nothing
        Me.prParamDanificada.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamDanificada.BackColor = System.Drawing.Color.Transparent
        Me.prParamDanificada.BackgroundImage = Nothing
        Me.prParamDanificada.BackgroundImageLayout = Nothing
        Me.prParamDanificada.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamDanificada.BorderStyle = Nothing
        Me.prParamDanificada.CausesValidation = Nothing
        Me.prParamDanificada.ComMascara = False
        Me.prParamDanificada.LabelText = "Danificada:"
        Me.prParamDanificada.LeftControl = 65
        Me.prParamDanificada.LimpaQuandoZero = True
        Me.prParamDanificada.Location = New System.Drawing.Point(3, 27)
        Me.prParamDanificada.Mask = ""
        Me.prParamDanificada.MaxLenght = 0
        Me.prParamDanificada.MaxLength = 0
        Me.prParamDanificada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamDanificada.Multiline = False
        Me.prParamDanificada.Name = "prParamDanificada"
        Me.prParamDanificada.NoBorderReadOnly = True
        Me.prParamDanificada.ReadOnly = True
        Me.prParamDanificada.ReadOnly_ = True
        Me.prParamDanificada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamDanificada.SelectedText = ""
        Me.prParamDanificada.SelectionLength = 0
        Me.prParamDanificada.SelectionStart = 0
        Me.prParamDanificada.Size = New System.Drawing.Size(100, 20)
        Me.prParamDanificada.SomenteMaiusculas = False
        Me.prParamDanificada.TabelaAceitos = ""
        Me.prParamDanificada.TabelaNaoAceitos = ""
        Me.prParamDanificada.TabIndex = 2
        Me.prParamDanificada.TextValor = 0R
        Me.prParamDanificada.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamDanificada.UsarAceitosNaoAceitos = False
        Me.prParamDanificada.UseWaitCursor = Nothing
        Me.prParamDanificada.VlrMaxDecimais = CType(0, Short)
        Me.prParamDanificada.VlrMaxTamanho = CType(0, Short)
        '
        'prParamVencida
        '
        Me.prParamVencida.AccessibleRole = Nothing
        Me.prParamVencida.AceitaAcentos = True
        Me.prParamVencida.AutoCompleteMask = False
        Me.prParamVencida.AutoScrollMargin = Nothing
        Me.prParamVencida.AutoScrollMinSize = Nothing
        Me.prParamVencida.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParamVencida.BackColor = System.Drawing.Color.Transparent
        Me.prParamVencida.BackgroundImage = Nothing
        Me.prParamVencida.BackgroundImageLayout = Nothing
        Me.prParamVencida.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParamVencida.BorderStyle = Nothing
        Me.prParamVencida.CausesValidation = Nothing
        Me.prParamVencida.ComMascara = False
        Me.prParamVencida.LabelText = "Vencida:"
        Me.prParamVencida.LeftControl = 65
        Me.prParamVencida.LimpaQuandoZero = True
        Me.prParamVencida.Location = New System.Drawing.Point(3, 8)
        Me.prParamVencida.Mask = ""
        Me.prParamVencida.MaxLenght = 0
        Me.prParamVencida.MaxLength = 0
        Me.prParamVencida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prParamVencida.Multiline = False
        Me.prParamVencida.Name = "prParamVencida"
        Me.prParamVencida.NoBorderReadOnly = True
        Me.prParamVencida.ReadOnly = True
        Me.prParamVencida.ReadOnly_ = True
        Me.prParamVencida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prParamVencida.SelectedText = ""
        Me.prParamVencida.SelectionLength = 0
        Me.prParamVencida.SelectionStart = 0
        Me.prParamVencida.Size = New System.Drawing.Size(100, 20)
        Me.prParamVencida.SomenteMaiusculas = False
        Me.prParamVencida.TabelaAceitos = ""
        Me.prParamVencida.TabelaNaoAceitos = ""
        Me.prParamVencida.TabIndex = 0
        Me.prParamVencida.TextValor = 0R
        Me.prParamVencida.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParamVencida.UsarAceitosNaoAceitos = False
        Me.prParamVencida.UseWaitCursor = Nothing
        Me.prParamVencida.VlrMaxDecimais = CType(0, Short)
        Me.prParamVencida.VlrMaxTamanho = CType(0, Short)
        '
        'prAcao
        '
        Me.prAcao.AccessibleRole = Nothing
        Me.prAcao.AceitaAcentos = True
        Me.prAcao.AutoCompleteMask = False
        Me.prAcao.AutoScrollMargin = Nothing
        Me.prAcao.AutoScrollMinSize = Nothing
        Me.prAcao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAcao.BackColor = System.Drawing.Color.Transparent
        Me.prAcao.BackgroundImage = Nothing
        Me.prAcao.BackgroundImageLayout = Nothing
        Me.prAcao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAcao.BorderStyle = Nothing
        Me.prAcao.CausesValidation = Nothing
        Me.prAcao.ComMascara = False
        Me.prAcao.LabelText = "Ação:"
        Me.prAcao.LeftControl = 70
        Me.prAcao.LimpaQuandoZero = True
        Me.prAcao.Location = New System.Drawing.Point(6, 46)
        Me.prAcao.Mask = ""
        Me.prAcao.MaxLenght = 0
        Me.prAcao.MaxLength = 0
        Me.prAcao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAcao.Multiline = False
        Me.prAcao.Name = "prAcao"
        Me.prAcao.NoBorderReadOnly = True
        Me.prAcao.ReadOnly = True
        Me.prAcao.ReadOnly_ = True
        Me.prAcao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAcao.SelectedText = ""
        Me.prAcao.SelectionLength = 0
        Me.prAcao.SelectionStart = 0
        Me.prAcao.Size = New System.Drawing.Size(290, 20)
        Me.prAcao.SomenteMaiusculas = False
        Me.prAcao.TabelaAceitos = ""
        Me.prAcao.TabelaNaoAceitos = ""
        Me.prAcao.TabIndex = 1
        Me.prAcao.TextValor = 0R
        Me.prAcao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAcao.UsarAceitosNaoAceitos = False
        Me.prAcao.UseWaitCursor = Nothing
        Me.prAcao.VlrMaxDecimais = CType(0, Short)
        Me.prAcao.VlrMaxTamanho = CType(0, Short)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "CNH Danificada:"
        '
        'chkCnhDanificada
        '
        Me.chkCnhDanificada.AutoSize = True
        Me.chkCnhDanificada.Location = New System.Drawing.Point(99, 72)
        Me.chkCnhDanificada.Name = "chkCnhDanificada"
        Me.chkCnhDanificada.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCnhDanificada.Size = New System.Drawing.Size(15, 14)
        Me.chkCnhDanificada.TabIndex = 3
        Me.chkCnhDanificada.UseVisualStyleBackColor = True
        '
        'prResultado
        '
        Me.prResultado.AceitaAcentos = True
        Me.prResultado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prResultado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prResultado.ChaveHistorico = ""
        Me.prResultado.ColDelim = "|"
        Me.prResultado.DisplayMember = ""
        Me.prResultado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prResultado.LabelText = "Resultado:"
        Me.prResultado.LeftControl = 70
        Me.prResultado.ListIndex = -1
        Me.prResultado.Location = New System.Drawing.Point(6, 19)
        Me.prResultado.MaxLength = 0
        Me.prResultado.Name = "prResultado"
        Me.prResultado.ReadOnly = False
        Me.prResultado.ReadOnly_ = False
        Me.prResultado.SelectedIndex = -1
        Me.prResultado.SelectedItem = Nothing
        Me.prResultado.SelectionLength = -1
        Me.prResultado.SelectionStart = -1
        Me.prResultado.Size = New System.Drawing.Size(236, 21)
        Me.prResultado.SomenteMaiusculas = False
        Me.prResultado.Sorted = False
        Me.prResultado.TabIndex = 0
        Me.prResultado.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prResultado.UsarHistorico = False
        Me.prResultado.Value = Nothing
        Me.prResultado.ValueCol = 0
        Me.prResultado.ValueMember = ""
        '
        'tabProtocolo
        '
        Me.tabProtocolo.Controls.Add(Me.grpInfoRecolhimento)
        Me.tabProtocolo.Controls.Add(Me.grpInfracao)
        Me.tabProtocolo.Controls.Add(Me.grpBoRecibo)
        Me.tabProtocolo.Controls.Add(Me.grpCondutor)
        Me.tabProtocolo.Location = New System.Drawing.Point(4, 22)
        Me.tabProtocolo.Name = "tabProtocolo"
        Me.tabProtocolo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProtocolo.Size = New System.Drawing.Size(657, 429)
        Me.tabProtocolo.TabIndex = 0
        Me.tabProtocolo.Text = "Dados Protocolo"
        Me.tabProtocolo.UseVisualStyleBackColor = True
        '
        'grpInfoRecolhimento
        '
        Me.grpInfoRecolhimento.Controls.Add(Me.prDataAbert)
        Me.grpInfoRecolhimento.Controls.Add(Me.prMunicRemet)
        Me.grpInfoRecolhimento.Controls.Add(Me.prDataRecolhe)
        Me.grpInfoRecolhimento.Controls.Add(Me.prOrigRecolhe)
        Me.grpInfoRecolhimento.Controls.Add(Me.prMotivo)
        Me.grpInfoRecolhimento.Location = New System.Drawing.Point(6, 247)
        Me.grpInfoRecolhimento.Name = "grpInfoRecolhimento"
        Me.grpInfoRecolhimento.Size = New System.Drawing.Size(645, 109)
        Me.grpInfoRecolhimento.TabIndex = 3
        Me.grpInfoRecolhimento.TabStop = False
        Me.grpInfoRecolhimento.Text = "Informações Recolhimento"
        '
        'prDataAbert
        '
        Me.prDataAbert.AccessibleRole = Nothing
        Me.prDataAbert.AceitaAcentos = False
        Me.prDataAbert.AutoCompleteMask = False
        Me.prDataAbert.AutoScrollMargin = Nothing
        Me.prDataAbert.AutoScrollMinSize = Nothing
        Me.prDataAbert.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataAbert.BackColor = System.Drawing.Color.Transparent
        Me.prDataAbert.BackgroundImage = Nothing
        Me.prDataAbert.BackgroundImageLayout = Nothing
        Me.prDataAbert.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataAbert.BorderStyle = Nothing
        Me.prDataAbert.CausesValidation = Nothing
        Me.prDataAbert.ComMascara = True
        Me.prDataAbert.LabelText = "Data da abertura:"
        Me.prDataAbert.LeftControl = 100
        Me.prDataAbert.LimpaQuandoZero = True
        Me.prDataAbert.Location = New System.Drawing.Point(367, 51)
        Me.prDataAbert.Mask = "99/99/9999"
        Me.prDataAbert.MaxLenght = 0
        Me.prDataAbert.MaxLength = 0
        Me.prDataAbert.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataAbert.Multiline = False
        Me.prDataAbert.Name = "prDataAbert"
        Me.prDataAbert.NoBorderReadOnly = True
        Me.prDataAbert.ReadOnly = True
        Me.prDataAbert.ReadOnly_ = True
        Me.prDataAbert.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataAbert.SelectedText = ""
        Me.prDataAbert.SelectionLength = 0
        Me.prDataAbert.SelectionStart = 0
        Me.prDataAbert.Size = New System.Drawing.Size(250, 20)
        Me.prDataAbert.SomenteMaiusculas = False
        Me.prDataAbert.TabelaAceitos = ""
        Me.prDataAbert.TabelaNaoAceitos = ""
        Me.prDataAbert.TabIndex = 8
        Me.prDataAbert.TextValor = 0R
        Me.prDataAbert.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataAbert.UsarAceitosNaoAceitos = False
        Me.prDataAbert.UseWaitCursor = Nothing
        Me.prDataAbert.VlrMaxDecimais = CType(0, Short)
        Me.prDataAbert.VlrMaxTamanho = CType(0, Short)
        '
        'prMunicRemet
        '
        Me.prMunicRemet.AccessibleRole = Nothing
        Me.prMunicRemet.AceitaAcentos = True
        Me.prMunicRemet.AutoCompleteMask = False
        Me.prMunicRemet.AutoScrollMargin = Nothing
        Me.prMunicRemet.AutoScrollMinSize = Nothing
        Me.prMunicRemet.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMunicRemet.BackColor = System.Drawing.Color.Transparent
        Me.prMunicRemet.BackgroundImage = Nothing
        Me.prMunicRemet.BackgroundImageLayout = Nothing
        Me.prMunicRemet.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMunicRemet.BorderStyle = Nothing
        Me.prMunicRemet.CausesValidation = Nothing
        Me.prMunicRemet.ComMascara = False
        Me.prMunicRemet.LabelText = "Município:"
        Me.prMunicRemet.LeftControl = 70
        Me.prMunicRemet.LimpaQuandoZero = True
        Me.prMunicRemet.Location = New System.Drawing.Point(6, 51)
        Me.prMunicRemet.Mask = ""
        Me.prMunicRemet.MaxLenght = 0
        Me.prMunicRemet.MaxLength = 0
        Me.prMunicRemet.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMunicRemet.Multiline = False
        Me.prMunicRemet.Name = "prMunicRemet"
        Me.prMunicRemet.NoBorderReadOnly = True
        Me.prMunicRemet.ReadOnly = True
        Me.prMunicRemet.ReadOnly_ = True
        Me.prMunicRemet.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMunicRemet.SelectedText = ""
        Me.prMunicRemet.SelectionLength = 0
        Me.prMunicRemet.SelectionStart = 0
        Me.prMunicRemet.Size = New System.Drawing.Size(338, 20)
        Me.prMunicRemet.SomenteMaiusculas = False
        Me.prMunicRemet.TabelaAceitos = ""
        Me.prMunicRemet.TabelaNaoAceitos = ""
        Me.prMunicRemet.TabIndex = 7
        Me.prMunicRemet.TextValor = 0R
        Me.prMunicRemet.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMunicRemet.UsarAceitosNaoAceitos = False
        Me.prMunicRemet.UseWaitCursor = Nothing
        Me.prMunicRemet.VlrMaxDecimais = CType(0, Short)
        Me.prMunicRemet.VlrMaxTamanho = CType(0, Short)
        '
        'prDataRecolhe
        '
        Me.prDataRecolhe.AccessibleRole = Nothing
        Me.prDataRecolhe.AceitaAcentos = False
        Me.prDataRecolhe.AutoCompleteMask = False
        Me.prDataRecolhe.AutoScrollMargin = Nothing
        Me.prDataRecolhe.AutoScrollMinSize = Nothing
        Me.prDataRecolhe.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataRecolhe.BackColor = System.Drawing.Color.Transparent
        Me.prDataRecolhe.BackgroundImage = Nothing
        Me.prDataRecolhe.BackgroundImageLayout = Nothing
        Me.prDataRecolhe.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataRecolhe.BorderStyle = Nothing
        Me.prDataRecolhe.CausesValidation = Nothing
        Me.prDataRecolhe.ComMascara = True
        Me.prDataRecolhe.LabelText = "Data do recolhimento do protocolo:"
        Me.prDataRecolhe.LeftControl = 190
        Me.prDataRecolhe.LimpaQuandoZero = True
        Me.prDataRecolhe.Location = New System.Drawing.Point(6, 77)
        Me.prDataRecolhe.Mask = "99/99/9999"
        Me.prDataRecolhe.MaxLenght = 0
        Me.prDataRecolhe.MaxLength = 0
        Me.prDataRecolhe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataRecolhe.Multiline = False
        Me.prDataRecolhe.Name = "prDataRecolhe"
        Me.prDataRecolhe.NoBorderReadOnly = True
        Me.prDataRecolhe.ReadOnly = True
        Me.prDataRecolhe.ReadOnly_ = True
        Me.prDataRecolhe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataRecolhe.SelectedText = ""
        Me.prDataRecolhe.SelectionLength = 0
        Me.prDataRecolhe.SelectionStart = 0
        Me.prDataRecolhe.Size = New System.Drawing.Size(298, 20)
        Me.prDataRecolhe.SomenteMaiusculas = False
        Me.prDataRecolhe.TabelaAceitos = ""
        Me.prDataRecolhe.TabelaNaoAceitos = ""
        Me.prDataRecolhe.TabIndex = 9
        Me.prDataRecolhe.TextValor = 0R
        Me.prDataRecolhe.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataRecolhe.UsarAceitosNaoAceitos = False
        Me.prDataRecolhe.UseWaitCursor = Nothing
        Me.prDataRecolhe.VlrMaxDecimais = CType(0, Short)
        Me.prDataRecolhe.VlrMaxTamanho = CType(0, Short)
        '
        'prOrigRecolhe
        '
        Me.prOrigRecolhe.AccessibleRole = Nothing
        Me.prOrigRecolhe.AceitaAcentos = True
        Me.prOrigRecolhe.AutoCompleteMask = False
        Me.prOrigRecolhe.AutoScrollMargin = Nothing
        Me.prOrigRecolhe.AutoScrollMinSize = Nothing
        Me.prOrigRecolhe.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOrigRecolhe.BackColor = System.Drawing.Color.Transparent
        Me.prOrigRecolhe.BackgroundImage = Nothing
        Me.prOrigRecolhe.BackgroundImageLayout = Nothing
        Me.prOrigRecolhe.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOrigRecolhe.BorderStyle = Nothing
        Me.prOrigRecolhe.CausesValidation = Nothing
        Me.prOrigRecolhe.ComMascara = False
        Me.prOrigRecolhe.LabelText = "Origem:"
        Me.prOrigRecolhe.LeftControl = 60
        Me.prOrigRecolhe.LimpaQuandoZero = True
        Me.prOrigRecolhe.Location = New System.Drawing.Point(367, 25)
        Me.prOrigRecolhe.Mask = ""
        Me.prOrigRecolhe.MaxLenght = 0
        Me.prOrigRecolhe.MaxLength = 0
        Me.prOrigRecolhe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOrigRecolhe.Multiline = False
        Me.prOrigRecolhe.Name = "prOrigRecolhe"
        Me.prOrigRecolhe.NoBorderReadOnly = True
        Me.prOrigRecolhe.ReadOnly = True
        Me.prOrigRecolhe.ReadOnly_ = True
        Me.prOrigRecolhe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOrigRecolhe.SelectedText = ""
        Me.prOrigRecolhe.SelectionLength = 0
        Me.prOrigRecolhe.SelectionStart = 0
        Me.prOrigRecolhe.Size = New System.Drawing.Size(250, 20)
        Me.prOrigRecolhe.SomenteMaiusculas = False
        Me.prOrigRecolhe.TabelaAceitos = ""
        Me.prOrigRecolhe.TabelaNaoAceitos = ""
        Me.prOrigRecolhe.TabIndex = 6
        Me.prOrigRecolhe.TextValor = 0R
        Me.prOrigRecolhe.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOrigRecolhe.UsarAceitosNaoAceitos = False
        Me.prOrigRecolhe.UseWaitCursor = Nothing
        Me.prOrigRecolhe.VlrMaxDecimais = CType(0, Short)
        Me.prOrigRecolhe.VlrMaxTamanho = CType(0, Short)
        '
        'prMotivo
        '
        Me.prMotivo.AccessibleRole = Nothing
        Me.prMotivo.AceitaAcentos = True
        Me.prMotivo.AutoCompleteMask = False
        Me.prMotivo.AutoScrollMargin = Nothing
        Me.prMotivo.AutoScrollMinSize = Nothing
        Me.prMotivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMotivo.BackColor = System.Drawing.Color.Transparent
        Me.prMotivo.BackgroundImage = Nothing
        Me.prMotivo.BackgroundImageLayout = Nothing
        Me.prMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMotivo.BorderStyle = Nothing
        Me.prMotivo.CausesValidation = Nothing
        Me.prMotivo.ComMascara = False
        Me.prMotivo.LabelText = "Motivo:"
        Me.prMotivo.LeftControl = 70
        Me.prMotivo.LimpaQuandoZero = True
        Me.prMotivo.Location = New System.Drawing.Point(6, 25)
        Me.prMotivo.Mask = ""
        Me.prMotivo.MaxLenght = 0
        Me.prMotivo.MaxLength = 0
        Me.prMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMotivo.Multiline = False
        Me.prMotivo.Name = "prMotivo"
        Me.prMotivo.NoBorderReadOnly = True
        Me.prMotivo.ReadOnly = True
        Me.prMotivo.ReadOnly_ = True
        Me.prMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMotivo.SelectedText = ""
        Me.prMotivo.SelectionLength = 0
        Me.prMotivo.SelectionStart = 0
        Me.prMotivo.Size = New System.Drawing.Size(338, 20)
        Me.prMotivo.SomenteMaiusculas = False
        Me.prMotivo.TabelaAceitos = ""
        Me.prMotivo.TabelaNaoAceitos = ""
        Me.prMotivo.TabIndex = 5
        Me.prMotivo.TextValor = 0R
        Me.prMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMotivo.UsarAceitosNaoAceitos = False
        Me.prMotivo.UseWaitCursor = Nothing
        Me.prMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'grpInfracao
        '
        Me.grpInfracao.Controls.Add(Me.prObsInfracao)
        Me.grpInfracao.Controls.Add(Me.dthInfracao)
        Me.grpInfracao.Controls.Add(Me.prSerie)
        Me.grpInfracao.Controls.Add(Me.prOAT)
        Me.grpInfracao.Location = New System.Drawing.Point(292, 115)
        Me.grpInfracao.Name = "grpInfracao"
        Me.grpInfracao.Size = New System.Drawing.Size(359, 126)
        Me.grpInfracao.TabIndex = 2
        Me.grpInfracao.TabStop = False
        Me.grpInfracao.Text = "Infração"
        '
        'prObsInfracao
        '
        Me.prObsInfracao.AccessibleRole = Nothing
        Me.prObsInfracao.AceitaAcentos = False
        Me.prObsInfracao.AutoCompleteMask = False
        Me.prObsInfracao.AutoScrollMargin = Nothing
        Me.prObsInfracao.AutoScrollMinSize = Nothing
        Me.prObsInfracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObsInfracao.BackColor = System.Drawing.Color.Transparent
        Me.prObsInfracao.BackgroundImage = Nothing
        Me.prObsInfracao.BackgroundImageLayout = Nothing
        Me.prObsInfracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObsInfracao.BorderStyle = Nothing
        Me.prObsInfracao.CausesValidation = Nothing
        Me.prObsInfracao.ComMascara = False
        Me.prObsInfracao.LabelText = "Obs:"
        Me.prObsInfracao.LeftControl = 60
        Me.prObsInfracao.LimpaQuandoZero = True
        Me.prObsInfracao.Location = New System.Drawing.Point(6, 97)
        Me.prObsInfracao.Mask = ""
        Me.prObsInfracao.MaxLenght = 0
        Me.prObsInfracao.MaxLength = 0
        Me.prObsInfracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObsInfracao.Multiline = False
        Me.prObsInfracao.Name = "prObsInfracao"
        Me.prObsInfracao.NoBorderReadOnly = True
        Me.prObsInfracao.ReadOnly = True
        Me.prObsInfracao.ReadOnly_ = True
        Me.prObsInfracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObsInfracao.SelectedText = ""
        Me.prObsInfracao.SelectionLength = 0
        Me.prObsInfracao.SelectionStart = 0
        Me.prObsInfracao.Size = New System.Drawing.Size(325, 20)
        Me.prObsInfracao.SomenteMaiusculas = False
        Me.prObsInfracao.TabelaAceitos = ""
        Me.prObsInfracao.TabelaNaoAceitos = ""
        Me.prObsInfracao.TabIndex = 12
        Me.prObsInfracao.TextValor = 0R
        Me.prObsInfracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObsInfracao.UsarAceitosNaoAceitos = False
        Me.prObsInfracao.UseWaitCursor = Nothing
        Me.prObsInfracao.Visible = False
        Me.prObsInfracao.VlrMaxDecimais = CType(0, Short)
        Me.prObsInfracao.VlrMaxTamanho = CType(0, Short)
        '
        'dthInfracao
        '
        Me.dthInfracao.AccessibleRole = Nothing
        Me.dthInfracao.AceitaAcentos = False
        Me.dthInfracao.AutoCompleteMask = False
        Me.dthInfracao.AutoScrollMargin = Nothing
        Me.dthInfracao.AutoScrollMinSize = Nothing
        Me.dthInfracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dthInfracao.BackColor = System.Drawing.Color.Transparent
        Me.dthInfracao.BackgroundImage = Nothing
        Me.dthInfracao.BackgroundImageLayout = Nothing
        Me.dthInfracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthInfracao.BorderStyle = Nothing
        Me.dthInfracao.CausesValidation = Nothing
        Me.dthInfracao.ComMascara = True
        Me.dthInfracao.LabelText = "Data:"
        Me.dthInfracao.LeftControl = 60
        Me.dthInfracao.LimpaQuandoZero = True
        Me.dthInfracao.Location = New System.Drawing.Point(6, 71)
        Me.dthInfracao.Mask = "99/99/9999"
        Me.dthInfracao.MaxLenght = 0
        Me.dthInfracao.MaxLength = 0
        Me.dthInfracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthInfracao.Multiline = False
        Me.dthInfracao.Name = "dthInfracao"
        Me.dthInfracao.NoBorderReadOnly = True
        Me.dthInfracao.ReadOnly = True
        Me.dthInfracao.ReadOnly_ = True
        Me.dthInfracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dthInfracao.SelectedText = ""
        Me.dthInfracao.SelectionLength = 0
        Me.dthInfracao.SelectionStart = 0
        Me.dthInfracao.Size = New System.Drawing.Size(121, 20)
        Me.dthInfracao.SomenteMaiusculas = False
        Me.dthInfracao.TabelaAceitos = ""
        Me.dthInfracao.TabelaNaoAceitos = ""
        Me.dthInfracao.TabIndex = 11
        Me.dthInfracao.TextValor = 0R
        Me.dthInfracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dthInfracao.UsarAceitosNaoAceitos = False
        Me.dthInfracao.UseWaitCursor = Nothing
        Me.dthInfracao.Visible = False
        Me.dthInfracao.VlrMaxDecimais = CType(0, Short)
        Me.dthInfracao.VlrMaxTamanho = CType(0, Short)
        '
        'prSerie
        '
        Me.prSerie.AccessibleRole = Nothing
        Me.prSerie.AceitaAcentos = True
        Me.prSerie.AutoCompleteMask = False
        Me.prSerie.AutoScrollMargin = Nothing
        Me.prSerie.AutoScrollMinSize = Nothing
        Me.prSerie.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSerie.BackColor = System.Drawing.Color.Transparent
        Me.prSerie.BackgroundImage = Nothing
        Me.prSerie.BackgroundImageLayout = Nothing
        Me.prSerie.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerie.BorderStyle = Nothing
        Me.prSerie.CausesValidation = Nothing
        Me.prSerie.ComMascara = False
        Me.prSerie.LabelText = "Série:"
        Me.prSerie.LeftControl = 60
        Me.prSerie.LimpaQuandoZero = True
        Me.prSerie.Location = New System.Drawing.Point(6, 45)
        Me.prSerie.Mask = ""
        Me.prSerie.MaxLenght = 0
        Me.prSerie.MaxLength = 0
        Me.prSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerie.Multiline = False
        Me.prSerie.Name = "prSerie"
        Me.prSerie.NoBorderReadOnly = True
        Me.prSerie.ReadOnly = True
        Me.prSerie.ReadOnly_ = True
        Me.prSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerie.SelectedText = ""
        Me.prSerie.SelectionLength = 0
        Me.prSerie.SelectionStart = 0
        Me.prSerie.Size = New System.Drawing.Size(192, 20)
        Me.prSerie.SomenteMaiusculas = False
        Me.prSerie.TabelaAceitos = ""
        Me.prSerie.TabelaNaoAceitos = ""
        Me.prSerie.TabIndex = 3
        Me.prSerie.TextValor = 0R
        Me.prSerie.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSerie.UsarAceitosNaoAceitos = False
        Me.prSerie.UseWaitCursor = Nothing
        Me.prSerie.VlrMaxDecimais = CType(0, Short)
        Me.prSerie.VlrMaxTamanho = CType(0, Short)
        '
        'prOAT
        '
        Me.prOAT.AccessibleRole = Nothing
        Me.prOAT.AceitaAcentos = True
        Me.prOAT.AutoCompleteMask = False
        Me.prOAT.AutoScrollMargin = Nothing
        Me.prOAT.AutoScrollMinSize = Nothing
        Me.prOAT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOAT.BackColor = System.Drawing.Color.Transparent
        Me.prOAT.BackgroundImage = Nothing
        Me.prOAT.BackgroundImageLayout = Nothing
        Me.prOAT.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOAT.BorderStyle = Nothing
        Me.prOAT.CausesValidation = Nothing
        Me.prOAT.ComMascara = False
        Me.prOAT.LabelText = "OAT:"
        Me.prOAT.LeftControl = 60
        Me.prOAT.LimpaQuandoZero = True
        Me.prOAT.Location = New System.Drawing.Point(6, 19)
        Me.prOAT.Mask = ""
        Me.prOAT.MaxLenght = 0
        Me.prOAT.MaxLength = 0
        Me.prOAT.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOAT.Multiline = False
        Me.prOAT.Name = "prOAT"
        Me.prOAT.NoBorderReadOnly = True
        Me.prOAT.ReadOnly = True
        Me.prOAT.ReadOnly_ = True
        Me.prOAT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOAT.SelectedText = ""
        Me.prOAT.SelectionLength = 0
        Me.prOAT.SelectionStart = 0
        Me.prOAT.Size = New System.Drawing.Size(325, 20)
        Me.prOAT.SomenteMaiusculas = False
        Me.prOAT.TabelaAceitos = ""
        Me.prOAT.TabelaNaoAceitos = ""
        Me.prOAT.TabIndex = 2
        Me.prOAT.TextValor = 0R
        Me.prOAT.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOAT.UsarAceitosNaoAceitos = False
        Me.prOAT.UseWaitCursor = Nothing
        Me.prOAT.VlrMaxDecimais = CType(0, Short)
        Me.prOAT.VlrMaxTamanho = CType(0, Short)
        '
        'grpBoRecibo
        '
        Me.grpBoRecibo.Controls.Add(Me.prBoData)
        Me.grpBoRecibo.Controls.Add(Me.prBoOrgao)
        Me.grpBoRecibo.Controls.Add(Me.prBoNumero)
        Me.grpBoRecibo.Controls.Add(Me.prBoTipo)
        Me.grpBoRecibo.Location = New System.Drawing.Point(6, 115)
        Me.grpBoRecibo.Name = "grpBoRecibo"
        Me.grpBoRecibo.Size = New System.Drawing.Size(280, 126)
        Me.grpBoRecibo.TabIndex = 1
        Me.grpBoRecibo.TabStop = False
        Me.grpBoRecibo.Text = "BO ou Recibo"
        '
        'prBoData
        '
        Me.prBoData.AccessibleRole = Nothing
        Me.prBoData.AceitaAcentos = False
        Me.prBoData.AutoCompleteMask = False
        Me.prBoData.AutoScrollMargin = Nothing
        Me.prBoData.AutoScrollMinSize = Nothing
        Me.prBoData.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prBoData.BackColor = System.Drawing.Color.Transparent
        Me.prBoData.BackgroundImage = Nothing
        Me.prBoData.BackgroundImageLayout = Nothing
        Me.prBoData.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prBoData.BorderStyle = Nothing
        Me.prBoData.CausesValidation = Nothing
        Me.prBoData.ComMascara = True
        Me.prBoData.LabelText = "Data:"
        Me.prBoData.LeftControl = 70
        Me.prBoData.LimpaQuandoZero = True
        Me.prBoData.Location = New System.Drawing.Point(6, 97)
        Me.prBoData.Mask = "99/99/9999"
        Me.prBoData.MaxLenght = 0
        Me.prBoData.MaxLength = 0
        Me.prBoData.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prBoData.Multiline = False
        Me.prBoData.Name = "prBoData"
        Me.prBoData.NoBorderReadOnly = True
        Me.prBoData.ReadOnly = True
        Me.prBoData.ReadOnly_ = True
        Me.prBoData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prBoData.SelectedText = ""
        Me.prBoData.SelectionLength = 0
        Me.prBoData.SelectionStart = 0
        Me.prBoData.Size = New System.Drawing.Size(131, 20)
        Me.prBoData.SomenteMaiusculas = False
        Me.prBoData.TabelaAceitos = ""
        Me.prBoData.TabelaNaoAceitos = ""
        Me.prBoData.TabIndex = 14
        Me.prBoData.TextValor = 0R
        Me.prBoData.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prBoData.UsarAceitosNaoAceitos = False
        Me.prBoData.UseWaitCursor = Nothing
        Me.prBoData.VlrMaxDecimais = CType(0, Short)
        Me.prBoData.VlrMaxTamanho = CType(0, Short)
        '
        'prBoOrgao
        '
        Me.prBoOrgao.AccessibleRole = Nothing
        Me.prBoOrgao.AceitaAcentos = False
        Me.prBoOrgao.AutoCompleteMask = False
        Me.prBoOrgao.AutoScrollMargin = Nothing
        Me.prBoOrgao.AutoScrollMinSize = Nothing
        Me.prBoOrgao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prBoOrgao.BackColor = System.Drawing.Color.Transparent
        Me.prBoOrgao.BackgroundImage = Nothing
        Me.prBoOrgao.BackgroundImageLayout = Nothing
        Me.prBoOrgao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prBoOrgao.BorderStyle = Nothing
        Me.prBoOrgao.CausesValidation = Nothing
        Me.prBoOrgao.ComMascara = False
        Me.prBoOrgao.LabelText = "Órgão:"
        Me.prBoOrgao.LeftControl = 70
        Me.prBoOrgao.LimpaQuandoZero = True
        Me.prBoOrgao.Location = New System.Drawing.Point(6, 71)
        Me.prBoOrgao.Mask = ""
        Me.prBoOrgao.MaxLenght = 0
        Me.prBoOrgao.MaxLength = 0
        Me.prBoOrgao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prBoOrgao.Multiline = False
        Me.prBoOrgao.Name = "prBoOrgao"
        Me.prBoOrgao.NoBorderReadOnly = True
        Me.prBoOrgao.ReadOnly = True
        Me.prBoOrgao.ReadOnly_ = True
        Me.prBoOrgao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prBoOrgao.SelectedText = ""
        Me.prBoOrgao.SelectionLength = 0
        Me.prBoOrgao.SelectionStart = 0
        Me.prBoOrgao.Size = New System.Drawing.Size(256, 20)
        Me.prBoOrgao.SomenteMaiusculas = False
        Me.prBoOrgao.TabelaAceitos = ""
        Me.prBoOrgao.TabelaNaoAceitos = ""
        Me.prBoOrgao.TabIndex = 13
        Me.prBoOrgao.TextValor = 0R
        Me.prBoOrgao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prBoOrgao.UsarAceitosNaoAceitos = False
        Me.prBoOrgao.UseWaitCursor = Nothing
        Me.prBoOrgao.VlrMaxDecimais = CType(0, Short)
        Me.prBoOrgao.VlrMaxTamanho = CType(0, Short)
        '
        'prBoNumero
        '
        Me.prBoNumero.AccessibleRole = Nothing
        Me.prBoNumero.AceitaAcentos = False
        Me.prBoNumero.AutoCompleteMask = False
        Me.prBoNumero.AutoScrollMargin = Nothing
        Me.prBoNumero.AutoScrollMinSize = Nothing
        Me.prBoNumero.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prBoNumero.BackColor = System.Drawing.Color.Transparent
        Me.prBoNumero.BackgroundImage = Nothing
        Me.prBoNumero.BackgroundImageLayout = Nothing
        Me.prBoNumero.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prBoNumero.BorderStyle = Nothing
        Me.prBoNumero.CausesValidation = Nothing
        Me.prBoNumero.ComMascara = False
        Me.prBoNumero.LabelText = "Número:"
        Me.prBoNumero.LeftControl = 70
        Me.prBoNumero.LimpaQuandoZero = True
        Me.prBoNumero.Location = New System.Drawing.Point(6, 45)
        Me.prBoNumero.Mask = ""
        Me.prBoNumero.MaxLenght = 0
        Me.prBoNumero.MaxLength = 0
        Me.prBoNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prBoNumero.Multiline = False
        Me.prBoNumero.Name = "prBoNumero"
        Me.prBoNumero.NoBorderReadOnly = True
        Me.prBoNumero.ReadOnly = True
        Me.prBoNumero.ReadOnly_ = True
        Me.prBoNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prBoNumero.SelectedText = ""
        Me.prBoNumero.SelectionLength = 0
        Me.prBoNumero.SelectionStart = 0
        Me.prBoNumero.Size = New System.Drawing.Size(182, 20)
        Me.prBoNumero.SomenteMaiusculas = False
        Me.prBoNumero.TabelaAceitos = ""
        Me.prBoNumero.TabelaNaoAceitos = ""
        Me.prBoNumero.TabIndex = 12
        Me.prBoNumero.TextValor = 0R
        Me.prBoNumero.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prBoNumero.UsarAceitosNaoAceitos = False
        Me.prBoNumero.UseWaitCursor = Nothing
        Me.prBoNumero.VlrMaxDecimais = CType(0, Short)
        Me.prBoNumero.VlrMaxTamanho = CType(0, Short)
        '
        'prBoTipo
        '
        Me.prBoTipo.AccessibleRole = Nothing
        Me.prBoTipo.AceitaAcentos = True
        Me.prBoTipo.AutoCompleteMask = False
        Me.prBoTipo.AutoScrollMargin = Nothing
        Me.prBoTipo.AutoScrollMinSize = Nothing
        Me.prBoTipo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prBoTipo.BackColor = System.Drawing.Color.Transparent
        Me.prBoTipo.BackgroundImage = Nothing
        Me.prBoTipo.BackgroundImageLayout = Nothing
        Me.prBoTipo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prBoTipo.BorderStyle = Nothing
        Me.prBoTipo.CausesValidation = Nothing
        Me.prBoTipo.ComMascara = False
        Me.prBoTipo.LabelText = "Tipo:"
        Me.prBoTipo.LeftControl = 70
        Me.prBoTipo.LimpaQuandoZero = True
        Me.prBoTipo.Location = New System.Drawing.Point(6, 19)
        Me.prBoTipo.Mask = ""
        Me.prBoTipo.MaxLenght = 0
        Me.prBoTipo.MaxLength = 0
        Me.prBoTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prBoTipo.Multiline = False
        Me.prBoTipo.Name = "prBoTipo"
        Me.prBoTipo.NoBorderReadOnly = True
        Me.prBoTipo.ReadOnly = True
        Me.prBoTipo.ReadOnly_ = True
        Me.prBoTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prBoTipo.SelectedText = ""
        Me.prBoTipo.SelectionLength = 0
        Me.prBoTipo.SelectionStart = 0
        Me.prBoTipo.Size = New System.Drawing.Size(256, 20)
        Me.prBoTipo.SomenteMaiusculas = False
        Me.prBoTipo.TabelaAceitos = ""
        Me.prBoTipo.TabelaNaoAceitos = ""
        Me.prBoTipo.TabIndex = 11
        Me.prBoTipo.TextValor = 0R
        Me.prBoTipo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prBoTipo.UsarAceitosNaoAceitos = False
        Me.prBoTipo.UseWaitCursor = Nothing
        Me.prBoTipo.VlrMaxDecimais = CType(0, Short)
        Me.prBoTipo.VlrMaxTamanho = CType(0, Short)
        '
        'grpCondutor
        '
        Me.grpCondutor.Controls.Add(Me.prCnhDanificadaProt)
        Me.grpCondutor.Controls.Add(Me.prSamdEmissao)
        Me.grpCondutor.Controls.Add(Me.prSamdValid)
        Me.grpCondutor.Controls.Add(Me.prCnh)
        Me.grpCondutor.Controls.Add(Me.prNome)
        Me.grpCondutor.Controls.Add(Me.prUltForm)
        Me.grpCondutor.Controls.Add(Me.prNroFormCnh)
        Me.grpCondutor.Location = New System.Drawing.Point(6, 7)
        Me.grpCondutor.Name = "grpCondutor"
        Me.grpCondutor.Size = New System.Drawing.Size(645, 102)
        Me.grpCondutor.TabIndex = 0
        Me.grpCondutor.TabStop = False
        Me.grpCondutor.Text = "Condutor"
        '
        'prCnhDanificadaProt
        '
        Me.prCnhDanificadaProt.AccessibleRole = Nothing
        Me.prCnhDanificadaProt.AceitaAcentos = True
        Me.prCnhDanificadaProt.AutoCompleteMask = False
        Me.prCnhDanificadaProt.AutoScrollMargin = Nothing
        Me.prCnhDanificadaProt.AutoScrollMinSize = Nothing
        Me.prCnhDanificadaProt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCnhDanificadaProt.BackColor = System.Drawing.Color.Transparent
        Me.prCnhDanificadaProt.BackgroundImage = Nothing
        Me.prCnhDanificadaProt.BackgroundImageLayout = Nothing
        Me.prCnhDanificadaProt.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCnhDanificadaProt.BorderStyle = Nothing
        Me.prCnhDanificadaProt.CausesValidation = Nothing
        Me.prCnhDanificadaProt.ComMascara = False
        Me.prCnhDanificadaProt.LabelText = "Danificada:"
        Me.prCnhDanificadaProt.LeftControl = 70
        Me.prCnhDanificadaProt.LimpaQuandoZero = True
        Me.prCnhDanificadaProt.Location = New System.Drawing.Point(265, 19)
        Me.prCnhDanificadaProt.Mask = ""
        Me.prCnhDanificadaProt.MaxLenght = 0
        Me.prCnhDanificadaProt.MaxLength = 0
        Me.prCnhDanificadaProt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCnhDanificadaProt.Multiline = False
        Me.prCnhDanificadaProt.Name = "prCnhDanificadaProt"
        Me.prCnhDanificadaProt.NoBorderReadOnly = True
        Me.prCnhDanificadaProt.ReadOnly = True
        Me.prCnhDanificadaProt.ReadOnly_ = True
        Me.prCnhDanificadaProt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCnhDanificadaProt.SelectedText = ""
        Me.prCnhDanificadaProt.SelectionLength = 0
        Me.prCnhDanificadaProt.SelectionStart = 0
        Me.prCnhDanificadaProt.Size = New System.Drawing.Size(126, 20)
        Me.prCnhDanificadaProt.SomenteMaiusculas = False
        Me.prCnhDanificadaProt.TabelaAceitos = ""
        Me.prCnhDanificadaProt.TabelaNaoAceitos = ""
        Me.prCnhDanificadaProt.TabIndex = 13
        Me.prCnhDanificadaProt.TextValor = 0R
        Me.prCnhDanificadaProt.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCnhDanificadaProt.UsarAceitosNaoAceitos = False
        Me.prCnhDanificadaProt.UseWaitCursor = Nothing
        Me.prCnhDanificadaProt.VlrMaxDecimais = CType(0, Short)
        Me.prCnhDanificadaProt.VlrMaxTamanho = CType(0, Short)
        '
        'prSamdEmissao
        '
        Me.prSamdEmissao.AccessibleRole = Nothing
        Me.prSamdEmissao.AceitaAcentos = False
        Me.prSamdEmissao.AutoCompleteMask = False
        Me.prSamdEmissao.AutoScrollMargin = Nothing
        Me.prSamdEmissao.AutoScrollMinSize = Nothing
        Me.prSamdEmissao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSamdEmissao.BackColor = System.Drawing.Color.Transparent
        Me.prSamdEmissao.BackgroundImage = Nothing
        Me.prSamdEmissao.BackgroundImageLayout = Nothing
        Me.prSamdEmissao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSamdEmissao.BorderStyle = Nothing
        Me.prSamdEmissao.CausesValidation = Nothing
        Me.prSamdEmissao.ComMascara = True
        Me.prSamdEmissao.LabelText = "Emissão:"
        Me.prSamdEmissao.LeftControl = 60
        Me.prSamdEmissao.LimpaQuandoZero = True
        Me.prSamdEmissao.Location = New System.Drawing.Point(483, 71)
        Me.prSamdEmissao.Mask = "99/99/9999"
        Me.prSamdEmissao.MaxLenght = 0
        Me.prSamdEmissao.MaxLength = 0
        Me.prSamdEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSamdEmissao.Multiline = False
        Me.prSamdEmissao.Name = "prSamdEmissao"
        Me.prSamdEmissao.NoBorderReadOnly = True
        Me.prSamdEmissao.ReadOnly = True
        Me.prSamdEmissao.ReadOnly_ = True
        Me.prSamdEmissao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSamdEmissao.SelectedText = ""
        Me.prSamdEmissao.SelectionLength = 0
        Me.prSamdEmissao.SelectionStart = 0
        Me.prSamdEmissao.Size = New System.Drawing.Size(134, 20)
        Me.prSamdEmissao.SomenteMaiusculas = False
        Me.prSamdEmissao.TabelaAceitos = ""
        Me.prSamdEmissao.TabelaNaoAceitos = ""
        Me.prSamdEmissao.TabIndex = 12
        Me.prSamdEmissao.TextValor = 0R
        Me.prSamdEmissao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSamdEmissao.UsarAceitosNaoAceitos = False
        Me.prSamdEmissao.UseWaitCursor = Nothing
        Me.prSamdEmissao.VlrMaxDecimais = CType(0, Short)
        Me.prSamdEmissao.VlrMaxTamanho = CType(0, Short)
        '
        'prSamdValid
        '
        Me.prSamdValid.AccessibleRole = Nothing
        Me.prSamdValid.AceitaAcentos = False
        Me.prSamdValid.AutoCompleteMask = False
        Me.prSamdValid.AutoScrollMargin = Nothing
        Me.prSamdValid.AutoScrollMinSize = Nothing
        Me.prSamdValid.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSamdValid.BackColor = System.Drawing.Color.Transparent
        Me.prSamdValid.BackgroundImage = Nothing
        Me.prSamdValid.BackgroundImageLayout = Nothing
        Me.prSamdValid.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSamdValid.BorderStyle = Nothing
        Me.prSamdValid.CausesValidation = Nothing
        Me.prSamdValid.ComMascara = True
        Me.prSamdValid.LabelText = "Validade:"
        Me.prSamdValid.LeftControl = 56
        Me.prSamdValid.LimpaQuandoZero = True
        Me.prSamdValid.Location = New System.Drawing.Point(357, 71)
        Me.prSamdValid.Mask = "99/99/9999"
        Me.prSamdValid.MaxLenght = 0
        Me.prSamdValid.MaxLength = 0
        Me.prSamdValid.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSamdValid.Multiline = False
        Me.prSamdValid.Name = "prSamdValid"
        Me.prSamdValid.NoBorderReadOnly = True
        Me.prSamdValid.ReadOnly = True
        Me.prSamdValid.ReadOnly_ = True
        Me.prSamdValid.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSamdValid.SelectedText = ""
        Me.prSamdValid.SelectionLength = 0
        Me.prSamdValid.SelectionStart = 0
        Me.prSamdValid.Size = New System.Drawing.Size(127, 20)
        Me.prSamdValid.SomenteMaiusculas = False
        Me.prSamdValid.TabelaAceitos = ""
        Me.prSamdValid.TabelaNaoAceitos = ""
        Me.prSamdValid.TabIndex = 11
        Me.prSamdValid.TextValor = 0R
        Me.prSamdValid.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSamdValid.UsarAceitosNaoAceitos = False
        Me.prSamdValid.UseWaitCursor = Nothing
        Me.prSamdValid.VlrMaxDecimais = CType(0, Short)
        Me.prSamdValid.VlrMaxTamanho = CType(0, Short)
        '
        'prCnh
        '
        Me.prCnh.AccessibleRole = Nothing
        Me.prCnh.AceitaAcentos = True
        Me.prCnh.AutoCompleteMask = False
        Me.prCnh.AutoScrollMargin = Nothing
        Me.prCnh.AutoScrollMinSize = Nothing
        Me.prCnh.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCnh.BackColor = System.Drawing.Color.Transparent
        Me.prCnh.BackgroundImage = Nothing
        Me.prCnh.BackgroundImageLayout = Nothing
        Me.prCnh.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCnh.BorderStyle = Nothing
        Me.prCnh.CausesValidation = Nothing
        Me.prCnh.ComMascara = False
        Me.prCnh.LabelText = "CNH:"
        Me.prCnh.LeftControl = 70
        Me.prCnh.LimpaQuandoZero = True
        Me.prCnh.Location = New System.Drawing.Point(6, 71)
        Me.prCnh.Mask = ""
        Me.prCnh.MaxLenght = 0
        Me.prCnh.MaxLength = 0
        Me.prCnh.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCnh.Multiline = False
        Me.prCnh.Name = "prCnh"
        Me.prCnh.NoBorderReadOnly = True
        Me.prCnh.ReadOnly = True
        Me.prCnh.ReadOnly_ = True
        Me.prCnh.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCnh.SelectedText = ""
        Me.prCnh.SelectionLength = 0
        Me.prCnh.SelectionStart = 0
        Me.prCnh.Size = New System.Drawing.Size(338, 20)
        Me.prCnh.SomenteMaiusculas = False
        Me.prCnh.TabelaAceitos = ""
        Me.prCnh.TabelaNaoAceitos = ""
        Me.prCnh.TabIndex = 10
        Me.prCnh.TextValor = 0R
        Me.prCnh.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCnh.UsarAceitosNaoAceitos = False
        Me.prCnh.UseWaitCursor = Nothing
        Me.prCnh.VlrMaxDecimais = CType(0, Short)
        Me.prCnh.VlrMaxTamanho = CType(0, Short)
        '
        'prNome
        '
        Me.prNome.AccessibleRole = Nothing
        Me.prNome.AceitaAcentos = True
        Me.prNome.AutoCompleteMask = False
        Me.prNome.AutoScrollMargin = Nothing
        Me.prNome.AutoScrollMinSize = Nothing
        Me.prNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNome.BackColor = System.Drawing.Color.Transparent
        Me.prNome.BackgroundImage = Nothing
        Me.prNome.BackgroundImageLayout = Nothing
        Me.prNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNome.BorderStyle = Nothing
        Me.prNome.CausesValidation = Nothing
        Me.prNome.ComMascara = False
        Me.prNome.LabelText = "Nome:"
        Me.prNome.LeftControl = 70
        Me.prNome.LimpaQuandoZero = True
        Me.prNome.Location = New System.Drawing.Point(6, 45)
        Me.prNome.Mask = ""
        Me.prNome.MaxLenght = 0
        Me.prNome.MaxLength = 0
        Me.prNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNome.Multiline = False
        Me.prNome.Name = "prNome"
        Me.prNome.NoBorderReadOnly = True
        Me.prNome.ReadOnly = True
        Me.prNome.ReadOnly_ = True
        Me.prNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNome.SelectedText = ""
        Me.prNome.SelectionLength = 0
        Me.prNome.SelectionStart = 0
        Me.prNome.Size = New System.Drawing.Size(611, 20)
        Me.prNome.SomenteMaiusculas = False
        Me.prNome.TabelaAceitos = ""
        Me.prNome.TabelaNaoAceitos = ""
        Me.prNome.TabIndex = 9
        Me.prNome.TextValor = 0R
        Me.prNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNome.UsarAceitosNaoAceitos = False
        Me.prNome.UseWaitCursor = Nothing
        Me.prNome.VlrMaxDecimais = CType(0, Short)
        Me.prNome.VlrMaxTamanho = CType(0, Short)
        '
        'prUltForm
        '
        Me.prUltForm.AccessibleRole = Nothing
        Me.prUltForm.AceitaAcentos = True
        Me.prUltForm.AutoCompleteMask = False
        Me.prUltForm.AutoScrollMargin = Nothing
        Me.prUltForm.AutoScrollMinSize = Nothing
        Me.prUltForm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prUltForm.BackColor = System.Drawing.Color.Transparent
        Me.prUltForm.BackgroundImage = Nothing
        Me.prUltForm.BackgroundImageLayout = Nothing
        Me.prUltForm.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prUltForm.BorderStyle = Nothing
        Me.prUltForm.CausesValidation = Nothing
        Me.prUltForm.ComMascara = False
        Me.prUltForm.LabelText = "Último Formulário:"
        Me.prUltForm.LeftControl = 100
        Me.prUltForm.LimpaQuandoZero = True
        Me.prUltForm.Location = New System.Drawing.Point(397, 19)
        Me.prUltForm.Mask = ""
        Me.prUltForm.MaxLenght = 0
        Me.prUltForm.MaxLength = 0
        Me.prUltForm.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prUltForm.Multiline = False
        Me.prUltForm.Name = "prUltForm"
        Me.prUltForm.NoBorderReadOnly = True
        Me.prUltForm.ReadOnly = True
        Me.prUltForm.ReadOnly_ = True
        Me.prUltForm.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUltForm.SelectedText = ""
        Me.prUltForm.SelectionLength = 0
        Me.prUltForm.SelectionStart = 0
        Me.prUltForm.Size = New System.Drawing.Size(220, 20)
        Me.prUltForm.SomenteMaiusculas = False
        Me.prUltForm.TabelaAceitos = ""
        Me.prUltForm.TabelaNaoAceitos = ""
        Me.prUltForm.TabIndex = 8
        Me.prUltForm.TextValor = 0R
        Me.prUltForm.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltForm.UsarAceitosNaoAceitos = False
        Me.prUltForm.UseWaitCursor = Nothing
        Me.prUltForm.VlrMaxDecimais = CType(0, Short)
        Me.prUltForm.VlrMaxTamanho = CType(0, Short)
        '
        'prNroFormCnh
        '
        Me.prNroFormCnh.AccessibleRole = Nothing
        Me.prNroFormCnh.AceitaAcentos = True
        Me.prNroFormCnh.AutoCompleteMask = False
        Me.prNroFormCnh.AutoScrollMargin = Nothing
        Me.prNroFormCnh.AutoScrollMinSize = Nothing
        Me.prNroFormCnh.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroFormCnh.BackColor = System.Drawing.Color.Transparent
        Me.prNroFormCnh.BackgroundImage = Nothing
        Me.prNroFormCnh.BackgroundImageLayout = Nothing
        Me.prNroFormCnh.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroFormCnh.BorderStyle = Nothing
        Me.prNroFormCnh.CausesValidation = Nothing
        Me.prNroFormCnh.ComMascara = False
        Me.prNroFormCnh.LabelText = "Formulário:"
        Me.prNroFormCnh.LeftControl = 70
        Me.prNroFormCnh.LimpaQuandoZero = True
        Me.prNroFormCnh.Location = New System.Drawing.Point(6, 19)
        Me.prNroFormCnh.Mask = ""
        Me.prNroFormCnh.MaxLenght = 0
        Me.prNroFormCnh.MaxLength = 0
        Me.prNroFormCnh.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroFormCnh.Multiline = False
        Me.prNroFormCnh.Name = "prNroFormCnh"
        Me.prNroFormCnh.NoBorderReadOnly = True
        Me.prNroFormCnh.ReadOnly = True
        Me.prNroFormCnh.ReadOnly_ = True
        Me.prNroFormCnh.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroFormCnh.SelectedText = ""
        Me.prNroFormCnh.SelectionLength = 0
        Me.prNroFormCnh.SelectionStart = 0
        Me.prNroFormCnh.Size = New System.Drawing.Size(241, 20)
        Me.prNroFormCnh.SomenteMaiusculas = False
        Me.prNroFormCnh.TabelaAceitos = ""
        Me.prNroFormCnh.TabelaNaoAceitos = ""
        Me.prNroFormCnh.TabIndex = 7
        Me.prNroFormCnh.TextValor = 0R
        Me.prNroFormCnh.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroFormCnh.UsarAceitosNaoAceitos = False
        Me.prNroFormCnh.UseWaitCursor = Nothing
        Me.prNroFormCnh.VlrMaxDecimais = CType(0, Short)
        Me.prNroFormCnh.VlrMaxTamanho = CType(0, Short)
        '
        'tabCondutor
        '
        Me.tabCondutor.Controls.Add(Me.btnIndetificaCondutor)
        Me.tabCondutor.Controls.Add(Me.grpCondutorIdent)
        Me.tabCondutor.Location = New System.Drawing.Point(4, 22)
        Me.tabCondutor.Name = "tabCondutor"
        Me.tabCondutor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCondutor.Size = New System.Drawing.Size(657, 429)
        Me.tabCondutor.TabIndex = 1
        Me.tabCondutor.Text = "Condutor Identificado"
        Me.tabCondutor.UseVisualStyleBackColor = True
        '
        'btnIndetificaCondutor
        '
        Me.btnIndetificaCondutor.Location = New System.Drawing.Point(238, 181)
        Me.btnIndetificaCondutor.Name = "btnIndetificaCondutor"
        Me.btnIndetificaCondutor.Size = New System.Drawing.Size(181, 41)
        Me.btnIndetificaCondutor.TabIndex = 17
        Me.btnIndetificaCondutor.Text = "Identificar Condutor"
        Me.btnIndetificaCondutor.UseVisualStyleBackColor = True
        '
        'grpCondutorIdent
        '
        Me.grpCondutorIdent.Controls.Add(Me.prSamdEmissaoIdent)
        Me.grpCondutorIdent.Controls.Add(Me.prSituacaoCond)
        Me.grpCondutorIdent.Controls.Add(Me.prSamdValidIdent)
        Me.grpCondutorIdent.Controls.Add(Me.prCnhIdent)
        Me.grpCondutorIdent.Controls.Add(Me.prNomeIdent)
        Me.grpCondutorIdent.Controls.Add(Me.prNroFormCnhIdent)
        Me.grpCondutorIdent.Location = New System.Drawing.Point(6, 7)
        Me.grpCondutorIdent.Name = "grpCondutorIdent"
        Me.grpCondutorIdent.Size = New System.Drawing.Size(645, 154)
        Me.grpCondutorIdent.TabIndex = 16
        Me.grpCondutorIdent.TabStop = False
        Me.grpCondutorIdent.Text = "Condutor"
        '
        'prSamdEmissaoIdent
        '
        Me.prSamdEmissaoIdent.AccessibleRole = Nothing
        Me.prSamdEmissaoIdent.AceitaAcentos = False
        Me.prSamdEmissaoIdent.AutoCompleteMask = False
        Me.prSamdEmissaoIdent.AutoScrollMargin = Nothing
        Me.prSamdEmissaoIdent.AutoScrollMinSize = Nothing
        Me.prSamdEmissaoIdent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSamdEmissaoIdent.BackColor = System.Drawing.Color.Transparent
        Me.prSamdEmissaoIdent.BackgroundImage = Nothing
        Me.prSamdEmissaoIdent.BackgroundImageLayout = Nothing
        Me.prSamdEmissaoIdent.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSamdEmissaoIdent.BorderStyle = Nothing
        Me.prSamdEmissaoIdent.CausesValidation = Nothing
        Me.prSamdEmissaoIdent.ComMascara = True
        Me.prSamdEmissaoIdent.LabelText = "Emissão:"
        Me.prSamdEmissaoIdent.LeftControl = 60
        Me.prSamdEmissaoIdent.LimpaQuandoZero = True
        Me.prSamdEmissaoIdent.Location = New System.Drawing.Point(483, 71)
        Me.prSamdEmissaoIdent.Mask = "99/99/9999"
        Me.prSamdEmissaoIdent.MaxLenght = 0
        Me.prSamdEmissaoIdent.MaxLength = 0
        Me.prSamdEmissaoIdent.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSamdEmissaoIdent.Multiline = False
        Me.prSamdEmissaoIdent.Name = "prSamdEmissaoIdent"
        Me.prSamdEmissaoIdent.NoBorderReadOnly = True
        Me.prSamdEmissaoIdent.ReadOnly = True
        Me.prSamdEmissaoIdent.ReadOnly_ = True
        Me.prSamdEmissaoIdent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSamdEmissaoIdent.SelectedText = ""
        Me.prSamdEmissaoIdent.SelectionLength = 0
        Me.prSamdEmissaoIdent.SelectionStart = 0
        Me.prSamdEmissaoIdent.Size = New System.Drawing.Size(135, 20)
        Me.prSamdEmissaoIdent.SomenteMaiusculas = False
        Me.prSamdEmissaoIdent.TabelaAceitos = ""
        Me.prSamdEmissaoIdent.TabelaNaoAceitos = ""
        Me.prSamdEmissaoIdent.TabIndex = 20
        Me.prSamdEmissaoIdent.TextValor = 0R
        Me.prSamdEmissaoIdent.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSamdEmissaoIdent.UsarAceitosNaoAceitos = False
        Me.prSamdEmissaoIdent.UseWaitCursor = Nothing
        Me.prSamdEmissaoIdent.VlrMaxDecimais = CType(0, Short)
        Me.prSamdEmissaoIdent.VlrMaxTamanho = CType(0, Short)
        '
        'prSituacaoCond
        '
        Me.prSituacaoCond.AccessibleRole = Nothing
        Me.prSituacaoCond.AceitaAcentos = True
        Me.prSituacaoCond.AutoCompleteMask = False
        Me.prSituacaoCond.AutoScrollMargin = Nothing
        Me.prSituacaoCond.AutoScrollMinSize = Nothing
        Me.prSituacaoCond.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSituacaoCond.BackColor = System.Drawing.Color.Transparent
        Me.prSituacaoCond.BackgroundImage = Nothing
        Me.prSituacaoCond.BackgroundImageLayout = Nothing
        Me.prSituacaoCond.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSituacaoCond.BorderStyle = Nothing
        Me.prSituacaoCond.CausesValidation = Nothing
        Me.prSituacaoCond.ComMascara = False
        Me.prSituacaoCond.LabelText = "Situação:"
        Me.prSituacaoCond.LeftControl = 70
        Me.prSituacaoCond.LimpaQuandoZero = True
        Me.prSituacaoCond.Location = New System.Drawing.Point(6, 97)
        Me.prSituacaoCond.Mask = ""
        Me.prSituacaoCond.MaxLenght = 0
        Me.prSituacaoCond.MaxLength = 0
        Me.prSituacaoCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSituacaoCond.Multiline = True
        Me.prSituacaoCond.Name = "prSituacaoCond"
        Me.prSituacaoCond.NoBorderReadOnly = True
        Me.prSituacaoCond.ReadOnly = True
        Me.prSituacaoCond.ReadOnly_ = True
        Me.prSituacaoCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacaoCond.SelectedText = ""
        Me.prSituacaoCond.SelectionLength = 0
        Me.prSituacaoCond.SelectionStart = 0
        Me.prSituacaoCond.Size = New System.Drawing.Size(612, 35)
        Me.prSituacaoCond.SomenteMaiusculas = False
        Me.prSituacaoCond.TabelaAceitos = ""
        Me.prSituacaoCond.TabelaNaoAceitos = ""
        Me.prSituacaoCond.TabIndex = 16
        Me.prSituacaoCond.TextValor = 0R
        Me.prSituacaoCond.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacaoCond.UsarAceitosNaoAceitos = False
        Me.prSituacaoCond.UseWaitCursor = Nothing
        Me.prSituacaoCond.VlrMaxDecimais = CType(0, Short)
        Me.prSituacaoCond.VlrMaxTamanho = CType(0, Short)
        '
        'prSamdValidIdent
        '
        Me.prSamdValidIdent.AccessibleRole = Nothing
        Me.prSamdValidIdent.AceitaAcentos = False
        Me.prSamdValidIdent.AutoCompleteMask = False
        Me.prSamdValidIdent.AutoScrollMargin = Nothing
        Me.prSamdValidIdent.AutoScrollMinSize = Nothing
        Me.prSamdValidIdent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSamdValidIdent.BackColor = System.Drawing.Color.Transparent
        Me.prSamdValidIdent.BackgroundImage = Nothing
        Me.prSamdValidIdent.BackgroundImageLayout = Nothing
        Me.prSamdValidIdent.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSamdValidIdent.BorderStyle = Nothing
        Me.prSamdValidIdent.CausesValidation = Nothing
        Me.prSamdValidIdent.ComMascara = True
        Me.prSamdValidIdent.LabelText = "Validade:"
        Me.prSamdValidIdent.LeftControl = 56
        Me.prSamdValidIdent.LimpaQuandoZero = True
        Me.prSamdValidIdent.Location = New System.Drawing.Point(357, 71)
        Me.prSamdValidIdent.Mask = "99/99/9999"
        Me.prSamdValidIdent.MaxLenght = 0
        Me.prSamdValidIdent.MaxLength = 0
        Me.prSamdValidIdent.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSamdValidIdent.Multiline = False
        Me.prSamdValidIdent.Name = "prSamdValidIdent"
        Me.prSamdValidIdent.NoBorderReadOnly = True
        Me.prSamdValidIdent.ReadOnly = True
        Me.prSamdValidIdent.ReadOnly_ = True
        Me.prSamdValidIdent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSamdValidIdent.SelectedText = ""
        Me.prSamdValidIdent.SelectionLength = 0
        Me.prSamdValidIdent.SelectionStart = 0
        Me.prSamdValidIdent.Size = New System.Drawing.Size(127, 20)
        Me.prSamdValidIdent.SomenteMaiusculas = False
        Me.prSamdValidIdent.TabelaAceitos = ""
        Me.prSamdValidIdent.TabelaNaoAceitos = ""
        Me.prSamdValidIdent.TabIndex = 19
        Me.prSamdValidIdent.TextValor = 0R
        Me.prSamdValidIdent.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSamdValidIdent.UsarAceitosNaoAceitos = False
        Me.prSamdValidIdent.UseWaitCursor = Nothing
        Me.prSamdValidIdent.VlrMaxDecimais = CType(0, Short)
        Me.prSamdValidIdent.VlrMaxTamanho = CType(0, Short)
        '
        'prCnhIdent
        '
        Me.prCnhIdent.AccessibleRole = Nothing
        Me.prCnhIdent.AceitaAcentos = True
        Me.prCnhIdent.AutoCompleteMask = False
        Me.prCnhIdent.AutoScrollMargin = Nothing
        Me.prCnhIdent.AutoScrollMinSize = Nothing
        Me.prCnhIdent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCnhIdent.BackColor = System.Drawing.Color.Transparent
        Me.prCnhIdent.BackgroundImage = Nothing
        Me.prCnhIdent.BackgroundImageLayout = Nothing
        Me.prCnhIdent.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCnhIdent.BorderStyle = Nothing
        Me.prCnhIdent.CausesValidation = Nothing
        Me.prCnhIdent.ComMascara = False
        Me.prCnhIdent.LabelText = "CNH:"
        Me.prCnhIdent.LeftControl = 70
        Me.prCnhIdent.LimpaQuandoZero = True
        Me.prCnhIdent.Location = New System.Drawing.Point(6, 71)
        Me.prCnhIdent.Mask = ""
        Me.prCnhIdent.MaxLenght = 0
        Me.prCnhIdent.MaxLength = 0
        Me.prCnhIdent.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCnhIdent.Multiline = False
        Me.prCnhIdent.Name = "prCnhIdent"
        Me.prCnhIdent.NoBorderReadOnly = True
        Me.prCnhIdent.ReadOnly = True
        Me.prCnhIdent.ReadOnly_ = True
        Me.prCnhIdent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCnhIdent.SelectedText = ""
        Me.prCnhIdent.SelectionLength = 0
        Me.prCnhIdent.SelectionStart = 0
        Me.prCnhIdent.Size = New System.Drawing.Size(345, 20)
        Me.prCnhIdent.SomenteMaiusculas = False
        Me.prCnhIdent.TabelaAceitos = ""
        Me.prCnhIdent.TabelaNaoAceitos = ""
        Me.prCnhIdent.TabIndex = 18
        Me.prCnhIdent.TextValor = 0R
        Me.prCnhIdent.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCnhIdent.UsarAceitosNaoAceitos = False
        Me.prCnhIdent.UseWaitCursor = Nothing
        Me.prCnhIdent.VlrMaxDecimais = CType(0, Short)
        Me.prCnhIdent.VlrMaxTamanho = CType(0, Short)
        '
        'prNomeIdent
        '
        Me.prNomeIdent.AccessibleRole = Nothing
        Me.prNomeIdent.AceitaAcentos = True
        Me.prNomeIdent.AutoCompleteMask = False
        Me.prNomeIdent.AutoScrollMargin = Nothing
        Me.prNomeIdent.AutoScrollMinSize = Nothing
        Me.prNomeIdent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomeIdent.BackColor = System.Drawing.Color.Transparent
        Me.prNomeIdent.BackgroundImage = Nothing
        Me.prNomeIdent.BackgroundImageLayout = Nothing
        Me.prNomeIdent.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeIdent.BorderStyle = Nothing
        Me.prNomeIdent.CausesValidation = Nothing
        Me.prNomeIdent.ComMascara = False
        Me.prNomeIdent.LabelText = "Nome:"
        Me.prNomeIdent.LeftControl = 70
        Me.prNomeIdent.LimpaQuandoZero = True
        Me.prNomeIdent.Location = New System.Drawing.Point(6, 45)
        Me.prNomeIdent.Mask = ""
        Me.prNomeIdent.MaxLenght = 0
        Me.prNomeIdent.MaxLength = 0
        Me.prNomeIdent.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNomeIdent.Multiline = False
        Me.prNomeIdent.Name = "prNomeIdent"
        Me.prNomeIdent.NoBorderReadOnly = True
        Me.prNomeIdent.ReadOnly = True
        Me.prNomeIdent.ReadOnly_ = True
        Me.prNomeIdent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeIdent.SelectedText = ""
        Me.prNomeIdent.SelectionLength = 0
        Me.prNomeIdent.SelectionStart = 0
        Me.prNomeIdent.Size = New System.Drawing.Size(612, 20)
        Me.prNomeIdent.SomenteMaiusculas = False
        Me.prNomeIdent.TabelaAceitos = ""
        Me.prNomeIdent.TabelaNaoAceitos = ""
        Me.prNomeIdent.TabIndex = 17
        Me.prNomeIdent.TextValor = 0R
        Me.prNomeIdent.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeIdent.UsarAceitosNaoAceitos = False
        Me.prNomeIdent.UseWaitCursor = Nothing
        Me.prNomeIdent.VlrMaxDecimais = CType(0, Short)
        Me.prNomeIdent.VlrMaxTamanho = CType(0, Short)
        '
        'prNroFormCnhIdent
        '
        Me.prNroFormCnhIdent.AccessibleRole = Nothing
        Me.prNroFormCnhIdent.AceitaAcentos = True
        Me.prNroFormCnhIdent.AutoCompleteMask = False
        Me.prNroFormCnhIdent.AutoScrollMargin = Nothing
        Me.prNroFormCnhIdent.AutoScrollMinSize = Nothing
        Me.prNroFormCnhIdent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroFormCnhIdent.BackColor = System.Drawing.Color.Transparent
        Me.prNroFormCnhIdent.BackgroundImage = Nothing
        Me.prNroFormCnhIdent.BackgroundImageLayout = Nothing
        Me.prNroFormCnhIdent.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroFormCnhIdent.BorderStyle = Nothing
        Me.prNroFormCnhIdent.CausesValidation = Nothing
        Me.prNroFormCnhIdent.ComMascara = False
        Me.prNroFormCnhIdent.LabelText = "Formulário:"
        Me.prNroFormCnhIdent.LeftControl = 70
        Me.prNroFormCnhIdent.LimpaQuandoZero = True
        Me.prNroFormCnhIdent.Location = New System.Drawing.Point(6, 19)
        Me.prNroFormCnhIdent.Mask = ""
        Me.prNroFormCnhIdent.MaxLenght = 10
        Me.prNroFormCnhIdent.MaxLength = 10
        Me.prNroFormCnhIdent.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroFormCnhIdent.Multiline = False
        Me.prNroFormCnhIdent.Name = "prNroFormCnhIdent"
        Me.prNroFormCnhIdent.NoBorderReadOnly = True
        Me.prNroFormCnhIdent.ReadOnly = True
        Me.prNroFormCnhIdent.ReadOnly_ = True
        Me.prNroFormCnhIdent.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroFormCnhIdent.SelectedText = ""
        Me.prNroFormCnhIdent.SelectionLength = 0
        Me.prNroFormCnhIdent.SelectionStart = 0
        Me.prNroFormCnhIdent.Size = New System.Drawing.Size(231, 20)
        Me.prNroFormCnhIdent.SomenteMaiusculas = False
        Me.prNroFormCnhIdent.TabelaAceitos = ""
        Me.prNroFormCnhIdent.TabelaNaoAceitos = ""
        Me.prNroFormCnhIdent.TabIndex = 15
        Me.prNroFormCnhIdent.TextValor = 0R
        Me.prNroFormCnhIdent.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prNroFormCnhIdent.UsarAceitosNaoAceitos = False
        Me.prNroFormCnhIdent.UseWaitCursor = Nothing
        Me.prNroFormCnhIdent.VlrMaxDecimais = CType(0, Short)
        Me.prNroFormCnhIdent.VlrMaxTamanho = CType(0, Short)
        '
        'tabProcessos
        '
        Me.tabProcessos.Controls.Add(Me.prListaProcessos)
        Me.tabProcessos.Location = New System.Drawing.Point(4, 22)
        Me.tabProcessos.Name = "tabProcessos"
        Me.tabProcessos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProcessos.Size = New System.Drawing.Size(657, 429)
        Me.tabProcessos.TabIndex = 2
        Me.tabProcessos.Text = "Processos"
        Me.tabProcessos.UseVisualStyleBackColor = True
        '
        'prListaProcessos
        '
        Me.prListaProcessos.AccessibleRole = Nothing
        Me.prListaProcessos.AlturaCriterio = 88
        Me.prListaProcessos.AutoScrollMargin = Nothing
        Me.prListaProcessos.AutoScrollMinSize = Nothing
        Me.prListaProcessos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaProcessos.BackgroundImage = Nothing
        Me.prListaProcessos.BackgroundImageLayout = Nothing
        Me.prListaProcessos.BarraCriteriosInfoMsg = Nothing
        Me.prListaProcessos.BarraCriteriosSSTab = Nothing
        Me.prListaProcessos.BarraStatus = True
        Me.prListaProcessos.BorderStyle = Nothing
        Me.prListaProcessos.BotaoDetalhesAlturaBotao = 23
        Me.prListaProcessos.BotaoDetalhesGerarBotao = True
        Me.prListaProcessos.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaProcessos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaProcessos.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaProcessos.BotaoDetalhesVisible = False
        Me.prListaProcessos.BotaoEditarAlturaBotao = 23
        Me.prListaProcessos.BotaoEditarGerarBotao = True
        Me.prListaProcessos.BotaoEditarTitulo = "Editar..."
        Me.prListaProcessos.BotaoEditarTituloBotao = "Editar..."
        Me.prListaProcessos.BotaoEditarToolTip = "Editar"
        Me.prListaProcessos.BotaoEditarVisible = True
        Me.prListaProcessos.BotaoExcluirAlturaBotao = 23
        Me.prListaProcessos.BotaoExcluirGerarBotao = True
        Me.prListaProcessos.BotaoExcluirTitulo = "Excluir"
        Me.prListaProcessos.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaProcessos.BotaoExcluirToolTip = "Excluir"
        Me.prListaProcessos.BotaoExcluirVisible = True
        Me.prListaProcessos.BotaoImprimirEnable = False
        Me.prListaProcessos.BotaoImprimirText = "Imprimir"
        Me.prListaProcessos.BotaoImprimirVisible = False
        Me.prListaProcessos.BotaoLimparVisible = False
        Me.prListaProcessos.BotaoLocalizarDefault = False
        Me.prListaProcessos.BotaoLocalizarEnable = False
        Me.prListaProcessos.BotaoLocalizarText = "Localizar"
        Me.prListaProcessos.BotaoLocalizarVisible = False
        Me.prListaProcessos.BotaoMovBaixo = False
        Me.prListaProcessos.BotaoMovCima = False
        Me.prListaProcessos.BotaoNovoAlturaBotao = 23
        Me.prListaProcessos.BotaoNovoGerarBotao = True
        Me.prListaProcessos.BotaoNovoTitulo = "Novo..."
        Me.prListaProcessos.BotaoNovoTituloBotao = "Novo..."
        Me.prListaProcessos.BotaoNovoToolTip = "Novo"
        Me.prListaProcessos.BotaoNovoVisible = True
        Me.prListaProcessos.BotaoOkEnabled = False
        Me.prListaProcessos.BotaoOkTitulo = "OK"
        Me.prListaProcessos.BotaoRodapeEnable = False
        Me.prListaProcessos.BotaoRodapeText = "Mais"
        Me.prListaProcessos.BotaoRodapeVisible = True
        Me.prListaProcessos.BotoesAlinharAoTopoDoGrid = False
        Me.prListaProcessos.BotoesFecharAjuda = False
        Me.prListaProcessos.BotoesLaterais = False
        Me.prListaProcessos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaProcessos.CabecalhoColunasVisivel = True
        Me.prListaProcessos.CabecalhoMultiLinha = False
        Me.prListaProcessos.CabecalhoTituloImpressao = Nothing
        Me.prListaProcessos.CausesValidation = Nothing
        Me.prListaProcessos.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codigoProcessoFormatado"
        ColunaED1.HeaderText = "Cód. Processo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codProcesso"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 101
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "tipoProcessoFormatado"
        ColunaED2.HeaderText = "Tipo Processo"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "tipoProcesso"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "statusProcesso"
        ColunaED3.HeaderText = "Status Atual"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "statusAtual"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = "GPNSITUACAOPENL"
        ColunaED3.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 89
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "situacaoProcesso"
        ColunaED4.HeaderText = "Stiuação"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "situacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 74
        Me.prListaProcessos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.prListaProcessos.ContadorPlural = "itens listados"
        Me.prListaProcessos.ContadorSingular = "item listado"
        Me.prListaProcessos.Dialogo = False
        Me.prListaProcessos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaProcessos.ExecutaEventoMenuClick = False
        Me.prListaProcessos.GridLines = False
        Me.prListaProcessos.InfoStatus = ""
        Me.prListaProcessos.ItemEDSelecionado = Nothing
        Me.prListaProcessos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaProcessos.LinhaColunaBaseZERO = True
        Me.prListaProcessos.ListaDragImage = Nothing
        Me.prListaProcessos.Location = New System.Drawing.Point(3, 3)
        Me.prListaProcessos.MultiSelect = False
        Me.prListaProcessos.Name = "prListaProcessos"
        Me.prListaProcessos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaProcessos.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaProcessos.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaProcessos.SelecaoDesabilitada = False
        Me.prListaProcessos.Size = New System.Drawing.Size(651, 423)
        Me.prListaProcessos.TabIndex = 1
        Me.prListaProcessos.TemCriterios = False
        Me.prListaProcessos.TotalizacaoAtiva = False
        Me.prListaProcessos.UseWaitCursor = Nothing
        '
        'tabRecolhimento
        '
        Me.tabRecolhimento.Controls.Add(Me.grpRecolheAtivo)
        Me.tabRecolhimento.Location = New System.Drawing.Point(4, 22)
        Me.tabRecolhimento.Name = "tabRecolhimento"
        Me.tabRecolhimento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRecolhimento.Size = New System.Drawing.Size(657, 429)
        Me.tabRecolhimento.TabIndex = 3
        Me.tabRecolhimento.Text = "Recolhimento"
        Me.tabRecolhimento.UseVisualStyleBackColor = True
        '
        'grpRecolheAtivo
        '
        Me.grpRecolheAtivo.Controls.Add(Me.prOrgDocRecolheAtivo)
        Me.grpRecolheAtivo.Controls.Add(Me.dthDocRecolheAtivo)
        Me.grpRecolheAtivo.Controls.Add(Me.prPosseRecolheAtivo)
        Me.grpRecolheAtivo.Controls.Add(Me.prNroDocRecolheAtivo)
        Me.grpRecolheAtivo.Controls.Add(Me.prTpRecolheAtivo)
        Me.grpRecolheAtivo.Controls.Add(Me.dthRecolheAtivo)
        Me.grpRecolheAtivo.Location = New System.Drawing.Point(6, 7)
        Me.grpRecolheAtivo.Name = "grpRecolheAtivo"
        Me.grpRecolheAtivo.Size = New System.Drawing.Size(645, 125)
        Me.grpRecolheAtivo.TabIndex = 0
        Me.grpRecolheAtivo.TabStop = False
        Me.grpRecolheAtivo.Text = "Recolhimento Ativo"
        '
        'prOrgDocRecolheAtivo
        '
        Me.prOrgDocRecolheAtivo.AccessibleRole = Nothing
        Me.prOrgDocRecolheAtivo.AceitaAcentos = True
        Me.prOrgDocRecolheAtivo.AutoCompleteMask = False
        Me.prOrgDocRecolheAtivo.AutoScrollMargin = Nothing
        Me.prOrgDocRecolheAtivo.AutoScrollMinSize = Nothing
        Me.prOrgDocRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOrgDocRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prOrgDocRecolheAtivo.BackgroundImage = Nothing
        Me.prOrgDocRecolheAtivo.BackgroundImageLayout = Nothing
        Me.prOrgDocRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOrgDocRecolheAtivo.BorderStyle = Nothing
        Me.prOrgDocRecolheAtivo.CausesValidation = Nothing
        Me.prOrgDocRecolheAtivo.ComMascara = False
        Me.prOrgDocRecolheAtivo.LabelText = "Órgão:"
        Me.prOrgDocRecolheAtivo.LeftControl = 70
        Me.prOrgDocRecolheAtivo.LimpaQuandoZero = True
        Me.prOrgDocRecolheAtivo.Location = New System.Drawing.Point(6, 97)
        Me.prOrgDocRecolheAtivo.Mask = ""
        Me.prOrgDocRecolheAtivo.MaxLenght = 0
        Me.prOrgDocRecolheAtivo.MaxLength = 0
        Me.prOrgDocRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOrgDocRecolheAtivo.Multiline = False
        Me.prOrgDocRecolheAtivo.Name = "prOrgDocRecolheAtivo"
        Me.prOrgDocRecolheAtivo.NoBorderReadOnly = True
        Me.prOrgDocRecolheAtivo.ReadOnly = True
        Me.prOrgDocRecolheAtivo.ReadOnly_ = True
        Me.prOrgDocRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOrgDocRecolheAtivo.SelectedText = ""
        Me.prOrgDocRecolheAtivo.SelectionLength = 0
        Me.prOrgDocRecolheAtivo.SelectionStart = 0
        Me.prOrgDocRecolheAtivo.Size = New System.Drawing.Size(383, 20)
        Me.prOrgDocRecolheAtivo.SomenteMaiusculas = False
        Me.prOrgDocRecolheAtivo.TabelaAceitos = ""
        Me.prOrgDocRecolheAtivo.TabelaNaoAceitos = ""
        Me.prOrgDocRecolheAtivo.TabIndex = 21
        Me.prOrgDocRecolheAtivo.TextValor = 0R
        Me.prOrgDocRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOrgDocRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.prOrgDocRecolheAtivo.UseWaitCursor = Nothing
        Me.prOrgDocRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prOrgDocRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'dthDocRecolheAtivo
        '
        Me.dthDocRecolheAtivo.AccessibleRole = Nothing
        Me.dthDocRecolheAtivo.AceitaAcentos = False
        Me.dthDocRecolheAtivo.AutoCompleteMask = False
        Me.dthDocRecolheAtivo.AutoScrollMargin = Nothing
        Me.dthDocRecolheAtivo.AutoScrollMinSize = Nothing
        Me.dthDocRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dthDocRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.dthDocRecolheAtivo.BackgroundImage = Nothing
        Me.dthDocRecolheAtivo.BackgroundImageLayout = Nothing
        Me.dthDocRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthDocRecolheAtivo.BorderStyle = Nothing
        Me.dthDocRecolheAtivo.CausesValidation = Nothing
        Me.dthDocRecolheAtivo.ComMascara = True
        Me.dthDocRecolheAtivo.LabelText = "Data Docto:"
        Me.dthDocRecolheAtivo.LeftControl = 70
        Me.dthDocRecolheAtivo.LimpaQuandoZero = True
        Me.dthDocRecolheAtivo.Location = New System.Drawing.Point(226, 71)
        Me.dthDocRecolheAtivo.Mask = "99/99/9999"
        Me.dthDocRecolheAtivo.MaxLenght = 0
        Me.dthDocRecolheAtivo.MaxLength = 0
        Me.dthDocRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthDocRecolheAtivo.Multiline = False
        Me.dthDocRecolheAtivo.Name = "dthDocRecolheAtivo"
        Me.dthDocRecolheAtivo.NoBorderReadOnly = True
        Me.dthDocRecolheAtivo.ReadOnly = True
        Me.dthDocRecolheAtivo.ReadOnly_ = True
        Me.dthDocRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dthDocRecolheAtivo.SelectedText = ""
        Me.dthDocRecolheAtivo.SelectionLength = 0
        Me.dthDocRecolheAtivo.SelectionStart = 0
        Me.dthDocRecolheAtivo.Size = New System.Drawing.Size(163, 20)
        Me.dthDocRecolheAtivo.SomenteMaiusculas = False
        Me.dthDocRecolheAtivo.TabelaAceitos = ""
        Me.dthDocRecolheAtivo.TabelaNaoAceitos = ""
        Me.dthDocRecolheAtivo.TabIndex = 20
        Me.dthDocRecolheAtivo.TextValor = 0R
        Me.dthDocRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dthDocRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.dthDocRecolheAtivo.UseWaitCursor = Nothing
        Me.dthDocRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.dthDocRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prPosseRecolheAtivo
        '
        Me.prPosseRecolheAtivo.AccessibleRole = Nothing
        Me.prPosseRecolheAtivo.AceitaAcentos = False
        Me.prPosseRecolheAtivo.AutoCompleteMask = False
        Me.prPosseRecolheAtivo.AutoScrollMargin = Nothing
        Me.prPosseRecolheAtivo.AutoScrollMinSize = Nothing
        Me.prPosseRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPosseRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prPosseRecolheAtivo.BackgroundImage = Nothing
        Me.prPosseRecolheAtivo.BackgroundImageLayout = Nothing
        Me.prPosseRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPosseRecolheAtivo.BorderStyle = Nothing
        Me.prPosseRecolheAtivo.CausesValidation = Nothing
        Me.prPosseRecolheAtivo.ComMascara = False
        Me.prPosseRecolheAtivo.LabelText = "Posse:"
        Me.prPosseRecolheAtivo.LeftControl = 60
        Me.prPosseRecolheAtivo.LimpaQuandoZero = True
        Me.prPosseRecolheAtivo.Location = New System.Drawing.Point(189, 19)
        Me.prPosseRecolheAtivo.Mask = ""
        Me.prPosseRecolheAtivo.MaxLenght = 0
        Me.prPosseRecolheAtivo.MaxLength = 0
        Me.prPosseRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPosseRecolheAtivo.Multiline = False
        Me.prPosseRecolheAtivo.Name = "prPosseRecolheAtivo"
        Me.prPosseRecolheAtivo.NoBorderReadOnly = True
        Me.prPosseRecolheAtivo.ReadOnly = True
        Me.prPosseRecolheAtivo.ReadOnly_ = True
        Me.prPosseRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPosseRecolheAtivo.SelectedText = ""
        Me.prPosseRecolheAtivo.SelectionLength = 0
        Me.prPosseRecolheAtivo.SelectionStart = 0
        Me.prPosseRecolheAtivo.Size = New System.Drawing.Size(200, 20)
        Me.prPosseRecolheAtivo.SomenteMaiusculas = False
        Me.prPosseRecolheAtivo.TabelaAceitos = ""
        Me.prPosseRecolheAtivo.TabelaNaoAceitos = ""
        Me.prPosseRecolheAtivo.TabIndex = 19
        Me.prPosseRecolheAtivo.TextValor = 0R
        Me.prPosseRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPosseRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.prPosseRecolheAtivo.UseWaitCursor = Nothing
        Me.prPosseRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prPosseRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prNroDocRecolheAtivo
        '
        Me.prNroDocRecolheAtivo.AccessibleRole = Nothing
        Me.prNroDocRecolheAtivo.AceitaAcentos = False
        Me.prNroDocRecolheAtivo.AutoCompleteMask = False
        Me.prNroDocRecolheAtivo.AutoScrollMargin = Nothing
        Me.prNroDocRecolheAtivo.AutoScrollMinSize = Nothing
        Me.prNroDocRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNroDocRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prNroDocRecolheAtivo.BackgroundImage = Nothing
        Me.prNroDocRecolheAtivo.BackgroundImageLayout = Nothing
        Me.prNroDocRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroDocRecolheAtivo.BorderStyle = Nothing
        Me.prNroDocRecolheAtivo.CausesValidation = Nothing
        Me.prNroDocRecolheAtivo.ComMascara = False
        Me.prNroDocRecolheAtivo.LabelText = "Número:"
        Me.prNroDocRecolheAtivo.LeftControl = 70
        Me.prNroDocRecolheAtivo.LimpaQuandoZero = True
        Me.prNroDocRecolheAtivo.Location = New System.Drawing.Point(6, 71)
        Me.prNroDocRecolheAtivo.Mask = ""
        Me.prNroDocRecolheAtivo.MaxLenght = 0
        Me.prNroDocRecolheAtivo.MaxLength = 0
        Me.prNroDocRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroDocRecolheAtivo.Multiline = False
        Me.prNroDocRecolheAtivo.Name = "prNroDocRecolheAtivo"
        Me.prNroDocRecolheAtivo.NoBorderReadOnly = True
        Me.prNroDocRecolheAtivo.ReadOnly = True
        Me.prNroDocRecolheAtivo.ReadOnly_ = True
        Me.prNroDocRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroDocRecolheAtivo.SelectedText = ""
        Me.prNroDocRecolheAtivo.SelectionLength = 0
        Me.prNroDocRecolheAtivo.SelectionStart = 0
        Me.prNroDocRecolheAtivo.Size = New System.Drawing.Size(211, 20)
        Me.prNroDocRecolheAtivo.SomenteMaiusculas = False
        Me.prNroDocRecolheAtivo.TabelaAceitos = ""
        Me.prNroDocRecolheAtivo.TabelaNaoAceitos = ""
        Me.prNroDocRecolheAtivo.TabIndex = 17
        Me.prNroDocRecolheAtivo.TextValor = 0R
        Me.prNroDocRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNroDocRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.prNroDocRecolheAtivo.UseWaitCursor = Nothing
        Me.prNroDocRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prNroDocRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prTpRecolheAtivo
        '
        Me.prTpRecolheAtivo.AccessibleRole = Nothing
        Me.prTpRecolheAtivo.AceitaAcentos = True
        Me.prTpRecolheAtivo.AutoCompleteMask = False
        Me.prTpRecolheAtivo.AutoScrollMargin = Nothing
        Me.prTpRecolheAtivo.AutoScrollMinSize = Nothing
        Me.prTpRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTpRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prTpRecolheAtivo.BackgroundImage = Nothing
        Me.prTpRecolheAtivo.BackgroundImageLayout = Nothing
        Me.prTpRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpRecolheAtivo.BorderStyle = Nothing
        Me.prTpRecolheAtivo.CausesValidation = Nothing
        Me.prTpRecolheAtivo.ComMascara = False
        Me.prTpRecolheAtivo.LabelText = "Tipo:"
        Me.prTpRecolheAtivo.LeftControl = 70
        Me.prTpRecolheAtivo.LimpaQuandoZero = True
        Me.prTpRecolheAtivo.Location = New System.Drawing.Point(6, 45)
        Me.prTpRecolheAtivo.Mask = ""
        Me.prTpRecolheAtivo.MaxLenght = 0
        Me.prTpRecolheAtivo.MaxLength = 0
        Me.prTpRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTpRecolheAtivo.Multiline = False
        Me.prTpRecolheAtivo.Name = "prTpRecolheAtivo"
        Me.prTpRecolheAtivo.NoBorderReadOnly = True
        Me.prTpRecolheAtivo.ReadOnly = True
        Me.prTpRecolheAtivo.ReadOnly_ = True
        Me.prTpRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpRecolheAtivo.SelectedText = ""
        Me.prTpRecolheAtivo.SelectionLength = 0
        Me.prTpRecolheAtivo.SelectionStart = 0
        Me.prTpRecolheAtivo.Size = New System.Drawing.Size(266, 20)
        Me.prTpRecolheAtivo.SomenteMaiusculas = False
        Me.prTpRecolheAtivo.TabelaAceitos = ""
        Me.prTpRecolheAtivo.TabelaNaoAceitos = ""
        Me.prTpRecolheAtivo.TabIndex = 16
        Me.prTpRecolheAtivo.TextValor = 0R
        Me.prTpRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTpRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.prTpRecolheAtivo.UseWaitCursor = Nothing
        Me.prTpRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prTpRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'dthRecolheAtivo
        '
        Me.dthRecolheAtivo.AccessibleRole = Nothing
        Me.dthRecolheAtivo.AceitaAcentos = False
        Me.dthRecolheAtivo.AutoCompleteMask = False
        Me.dthRecolheAtivo.AutoScrollMargin = Nothing
        Me.dthRecolheAtivo.AutoScrollMinSize = Nothing
        Me.dthRecolheAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dthRecolheAtivo.BackColor = System.Drawing.Color.Transparent
        Me.dthRecolheAtivo.BackgroundImage = Nothing
        Me.dthRecolheAtivo.BackgroundImageLayout = Nothing
        Me.dthRecolheAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthRecolheAtivo.BorderStyle = Nothing
        Me.dthRecolheAtivo.CausesValidation = Nothing
        Me.dthRecolheAtivo.ComMascara = True
        Me.dthRecolheAtivo.LabelText = "Data:"
        Me.dthRecolheAtivo.LeftControl = 70
        Me.dthRecolheAtivo.LimpaQuandoZero = True
        Me.dthRecolheAtivo.Location = New System.Drawing.Point(6, 19)
        Me.dthRecolheAtivo.Mask = "99/99/9999"
        Me.dthRecolheAtivo.MaxLenght = 0
        Me.dthRecolheAtivo.MaxLength = 0
        Me.dthRecolheAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthRecolheAtivo.Multiline = False
        Me.dthRecolheAtivo.Name = "dthRecolheAtivo"
        Me.dthRecolheAtivo.NoBorderReadOnly = True
        Me.dthRecolheAtivo.ReadOnly = True
        Me.dthRecolheAtivo.ReadOnly_ = True
        Me.dthRecolheAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dthRecolheAtivo.SelectedText = ""
        Me.dthRecolheAtivo.SelectionLength = 0
        Me.dthRecolheAtivo.SelectionStart = 0
        Me.dthRecolheAtivo.Size = New System.Drawing.Size(163, 20)
        Me.dthRecolheAtivo.SomenteMaiusculas = False
        Me.dthRecolheAtivo.TabelaAceitos = ""
        Me.dthRecolheAtivo.TabelaNaoAceitos = ""
        Me.dthRecolheAtivo.TabIndex = 15
        Me.dthRecolheAtivo.TextValor = 0R
        Me.dthRecolheAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dthRecolheAtivo.UsarAceitosNaoAceitos = False
        Me.dthRecolheAtivo.UseWaitCursor = Nothing
        Me.dthRecolheAtivo.VlrMaxDecimais = CType(0, Short)
        Me.dthRecolheAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'tabArquivamento
        '
        Me.tabArquivamento.Controls.Add(Me.grpArquivamentoAtivo)
        Me.tabArquivamento.Location = New System.Drawing.Point(4, 22)
        Me.tabArquivamento.Name = "tabArquivamento"
        Me.tabArquivamento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabArquivamento.Size = New System.Drawing.Size(657, 429)
        Me.tabArquivamento.TabIndex = 5
        Me.tabArquivamento.Text = "Arquivamento"
        Me.tabArquivamento.UseVisualStyleBackColor = True
        '
        'grpArquivamentoAtivo
        '
        Me.grpArquivamentoAtivo.Controls.Add(Me.prOrgArquivaAtivo)
        Me.grpArquivamentoAtivo.Controls.Add(Me.dtDocArquivaAtivo)
        Me.grpArquivamentoAtivo.Controls.Add(Me.prPosseArquivaAtivo)
        Me.grpArquivamentoAtivo.Controls.Add(Me.prNumeroArquivaAtivo)
        Me.grpArquivamentoAtivo.Controls.Add(Me.prTipoArquivaAtivo)
        Me.grpArquivamentoAtivo.Controls.Add(Me.dthArquivaAtivo)
        Me.grpArquivamentoAtivo.Location = New System.Drawing.Point(6, 7)
        Me.grpArquivamentoAtivo.Name = "grpArquivamentoAtivo"
        Me.grpArquivamentoAtivo.Size = New System.Drawing.Size(645, 125)
        Me.grpArquivamentoAtivo.TabIndex = 1
        Me.grpArquivamentoAtivo.TabStop = False
        Me.grpArquivamentoAtivo.Text = "Arquivamento Ativo"
        '
        'prOrgArquivaAtivo
        '
        Me.prOrgArquivaAtivo.AccessibleRole = Nothing
        Me.prOrgArquivaAtivo.AceitaAcentos = True
        Me.prOrgArquivaAtivo.AutoCompleteMask = False
        Me.prOrgArquivaAtivo.AutoScrollMargin = Nothing
        Me.prOrgArquivaAtivo.AutoScrollMinSize = Nothing
        Me.prOrgArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOrgArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prOrgArquivaAtivo.BackgroundImage = Nothing
        Me.prOrgArquivaAtivo.BackgroundImageLayout = Nothing
        Me.prOrgArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOrgArquivaAtivo.BorderStyle = Nothing
        Me.prOrgArquivaAtivo.CausesValidation = Nothing
        Me.prOrgArquivaAtivo.ComMascara = False
        Me.prOrgArquivaAtivo.LabelText = "Órgão:"
        Me.prOrgArquivaAtivo.LeftControl = 70
        Me.prOrgArquivaAtivo.LimpaQuandoZero = True
        Me.prOrgArquivaAtivo.Location = New System.Drawing.Point(6, 97)
        Me.prOrgArquivaAtivo.Mask = ""
        Me.prOrgArquivaAtivo.MaxLenght = 0
        Me.prOrgArquivaAtivo.MaxLength = 0
        Me.prOrgArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOrgArquivaAtivo.Multiline = False
        Me.prOrgArquivaAtivo.Name = "prOrgArquivaAtivo"
        Me.prOrgArquivaAtivo.NoBorderReadOnly = True
        Me.prOrgArquivaAtivo.ReadOnly = True
        Me.prOrgArquivaAtivo.ReadOnly_ = True
        Me.prOrgArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOrgArquivaAtivo.SelectedText = ""
        Me.prOrgArquivaAtivo.SelectionLength = 0
        Me.prOrgArquivaAtivo.SelectionStart = 0
        Me.prOrgArquivaAtivo.Size = New System.Drawing.Size(383, 20)
        Me.prOrgArquivaAtivo.SomenteMaiusculas = False
        Me.prOrgArquivaAtivo.TabelaAceitos = ""
        Me.prOrgArquivaAtivo.TabelaNaoAceitos = ""
        Me.prOrgArquivaAtivo.TabIndex = 21
        Me.prOrgArquivaAtivo.TextValor = 0R
        Me.prOrgArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOrgArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.prOrgArquivaAtivo.UseWaitCursor = Nothing
        Me.prOrgArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prOrgArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'dtDocArquivaAtivo
        '
        Me.dtDocArquivaAtivo.AccessibleRole = Nothing
        Me.dtDocArquivaAtivo.AceitaAcentos = False
        Me.dtDocArquivaAtivo.AutoCompleteMask = False
        Me.dtDocArquivaAtivo.AutoScrollMargin = Nothing
        Me.dtDocArquivaAtivo.AutoScrollMinSize = Nothing
        Me.dtDocArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtDocArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.dtDocArquivaAtivo.BackgroundImage = Nothing
        Me.dtDocArquivaAtivo.BackgroundImageLayout = Nothing
        Me.dtDocArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtDocArquivaAtivo.BorderStyle = Nothing
        Me.dtDocArquivaAtivo.CausesValidation = Nothing
        Me.dtDocArquivaAtivo.ComMascara = True
        Me.dtDocArquivaAtivo.LabelText = "Data Docto:"
        Me.dtDocArquivaAtivo.LeftControl = 70
        Me.dtDocArquivaAtivo.LimpaQuandoZero = True
        Me.dtDocArquivaAtivo.Location = New System.Drawing.Point(226, 71)
        Me.dtDocArquivaAtivo.Mask = "99/99/9999"
        Me.dtDocArquivaAtivo.MaxLenght = 0
        Me.dtDocArquivaAtivo.MaxLength = 0
        Me.dtDocArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dtDocArquivaAtivo.Multiline = False
        Me.dtDocArquivaAtivo.Name = "dtDocArquivaAtivo"
        Me.dtDocArquivaAtivo.NoBorderReadOnly = True
        Me.dtDocArquivaAtivo.ReadOnly = True
        Me.dtDocArquivaAtivo.ReadOnly_ = True
        Me.dtDocArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dtDocArquivaAtivo.SelectedText = ""
        Me.dtDocArquivaAtivo.SelectionLength = 0
        Me.dtDocArquivaAtivo.SelectionStart = 0
        Me.dtDocArquivaAtivo.Size = New System.Drawing.Size(163, 20)
        Me.dtDocArquivaAtivo.SomenteMaiusculas = False
        Me.dtDocArquivaAtivo.TabelaAceitos = ""
        Me.dtDocArquivaAtivo.TabelaNaoAceitos = ""
        Me.dtDocArquivaAtivo.TabIndex = 20
        Me.dtDocArquivaAtivo.TextValor = 0R
        Me.dtDocArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dtDocArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.dtDocArquivaAtivo.UseWaitCursor = Nothing
        Me.dtDocArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.dtDocArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prPosseArquivaAtivo
        '
        Me.prPosseArquivaAtivo.AccessibleRole = Nothing
        Me.prPosseArquivaAtivo.AceitaAcentos = False
        Me.prPosseArquivaAtivo.AutoCompleteMask = False
        Me.prPosseArquivaAtivo.AutoScrollMargin = Nothing
        Me.prPosseArquivaAtivo.AutoScrollMinSize = Nothing
        Me.prPosseArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPosseArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prPosseArquivaAtivo.BackgroundImage = Nothing
        Me.prPosseArquivaAtivo.BackgroundImageLayout = Nothing
        Me.prPosseArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPosseArquivaAtivo.BorderStyle = Nothing
        Me.prPosseArquivaAtivo.CausesValidation = Nothing
        Me.prPosseArquivaAtivo.ComMascara = False
        Me.prPosseArquivaAtivo.LabelText = "Posse:"
        Me.prPosseArquivaAtivo.LeftControl = 60
        Me.prPosseArquivaAtivo.LimpaQuandoZero = True
        Me.prPosseArquivaAtivo.Location = New System.Drawing.Point(189, 19)
        Me.prPosseArquivaAtivo.Mask = ""
        Me.prPosseArquivaAtivo.MaxLenght = 0
        Me.prPosseArquivaAtivo.MaxLength = 0
        Me.prPosseArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPosseArquivaAtivo.Multiline = False
        Me.prPosseArquivaAtivo.Name = "prPosseArquivaAtivo"
        Me.prPosseArquivaAtivo.NoBorderReadOnly = True
        Me.prPosseArquivaAtivo.ReadOnly = True
        Me.prPosseArquivaAtivo.ReadOnly_ = True
        Me.prPosseArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPosseArquivaAtivo.SelectedText = ""
        Me.prPosseArquivaAtivo.SelectionLength = 0
        Me.prPosseArquivaAtivo.SelectionStart = 0
        Me.prPosseArquivaAtivo.Size = New System.Drawing.Size(200, 20)
        Me.prPosseArquivaAtivo.SomenteMaiusculas = False
        Me.prPosseArquivaAtivo.TabelaAceitos = ""
        Me.prPosseArquivaAtivo.TabelaNaoAceitos = ""
        Me.prPosseArquivaAtivo.TabIndex = 19
        Me.prPosseArquivaAtivo.TextValor = 0R
        Me.prPosseArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPosseArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.prPosseArquivaAtivo.UseWaitCursor = Nothing
        Me.prPosseArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prPosseArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prNumeroArquivaAtivo
        '
        Me.prNumeroArquivaAtivo.AccessibleRole = Nothing
        Me.prNumeroArquivaAtivo.AceitaAcentos = False
        Me.prNumeroArquivaAtivo.AutoCompleteMask = False
        Me.prNumeroArquivaAtivo.AutoScrollMargin = Nothing
        Me.prNumeroArquivaAtivo.AutoScrollMinSize = Nothing
        Me.prNumeroArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNumeroArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prNumeroArquivaAtivo.BackgroundImage = Nothing
        Me.prNumeroArquivaAtivo.BackgroundImageLayout = Nothing
        Me.prNumeroArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNumeroArquivaAtivo.BorderStyle = Nothing
        Me.prNumeroArquivaAtivo.CausesValidation = Nothing
        Me.prNumeroArquivaAtivo.ComMascara = False
        Me.prNumeroArquivaAtivo.LabelText = "Número:"
        Me.prNumeroArquivaAtivo.LeftControl = 70
        Me.prNumeroArquivaAtivo.LimpaQuandoZero = True
        Me.prNumeroArquivaAtivo.Location = New System.Drawing.Point(6, 71)
        Me.prNumeroArquivaAtivo.Mask = ""
        Me.prNumeroArquivaAtivo.MaxLenght = 0
        Me.prNumeroArquivaAtivo.MaxLength = 0
        Me.prNumeroArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNumeroArquivaAtivo.Multiline = False
        Me.prNumeroArquivaAtivo.Name = "prNumeroArquivaAtivo"
        Me.prNumeroArquivaAtivo.NoBorderReadOnly = True
        Me.prNumeroArquivaAtivo.ReadOnly = True
        Me.prNumeroArquivaAtivo.ReadOnly_ = True
        Me.prNumeroArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNumeroArquivaAtivo.SelectedText = ""
        Me.prNumeroArquivaAtivo.SelectionLength = 0
        Me.prNumeroArquivaAtivo.SelectionStart = 0
        Me.prNumeroArquivaAtivo.Size = New System.Drawing.Size(211, 20)
        Me.prNumeroArquivaAtivo.SomenteMaiusculas = False
        Me.prNumeroArquivaAtivo.TabelaAceitos = ""
        Me.prNumeroArquivaAtivo.TabelaNaoAceitos = ""
        Me.prNumeroArquivaAtivo.TabIndex = 17
        Me.prNumeroArquivaAtivo.TextValor = 0R
        Me.prNumeroArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNumeroArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.prNumeroArquivaAtivo.UseWaitCursor = Nothing
        Me.prNumeroArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prNumeroArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'prTipoArquivaAtivo
        '
        Me.prTipoArquivaAtivo.AccessibleRole = Nothing
        Me.prTipoArquivaAtivo.AceitaAcentos = True
        Me.prTipoArquivaAtivo.AutoCompleteMask = False
        Me.prTipoArquivaAtivo.AutoScrollMargin = Nothing
        Me.prTipoArquivaAtivo.AutoScrollMinSize = Nothing
        Me.prTipoArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.prTipoArquivaAtivo.BackgroundImage = Nothing
        Me.prTipoArquivaAtivo.BackgroundImageLayout = Nothing
        Me.prTipoArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoArquivaAtivo.BorderStyle = Nothing
        Me.prTipoArquivaAtivo.CausesValidation = Nothing
        Me.prTipoArquivaAtivo.ComMascara = False
        Me.prTipoArquivaAtivo.LabelText = "Tipo:"
        Me.prTipoArquivaAtivo.LeftControl = 70
        Me.prTipoArquivaAtivo.LimpaQuandoZero = True
        Me.prTipoArquivaAtivo.Location = New System.Drawing.Point(6, 45)
        Me.prTipoArquivaAtivo.Mask = ""
        Me.prTipoArquivaAtivo.MaxLenght = 0
        Me.prTipoArquivaAtivo.MaxLength = 0
        Me.prTipoArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoArquivaAtivo.Multiline = False
        Me.prTipoArquivaAtivo.Name = "prTipoArquivaAtivo"
        Me.prTipoArquivaAtivo.NoBorderReadOnly = True
        Me.prTipoArquivaAtivo.ReadOnly = True
        Me.prTipoArquivaAtivo.ReadOnly_ = True
        Me.prTipoArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoArquivaAtivo.SelectedText = ""
        Me.prTipoArquivaAtivo.SelectionLength = 0
        Me.prTipoArquivaAtivo.SelectionStart = 0
        Me.prTipoArquivaAtivo.Size = New System.Drawing.Size(266, 20)
        Me.prTipoArquivaAtivo.SomenteMaiusculas = False
        Me.prTipoArquivaAtivo.TabelaAceitos = ""
        Me.prTipoArquivaAtivo.TabelaNaoAceitos = ""
        Me.prTipoArquivaAtivo.TabIndex = 16
        Me.prTipoArquivaAtivo.TextValor = 0R
        Me.prTipoArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.prTipoArquivaAtivo.UseWaitCursor = Nothing
        Me.prTipoArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.prTipoArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'dthArquivaAtivo
        '
        Me.dthArquivaAtivo.AccessibleRole = Nothing
        Me.dthArquivaAtivo.AceitaAcentos = False
        Me.dthArquivaAtivo.AutoCompleteMask = False
        Me.dthArquivaAtivo.AutoScrollMargin = Nothing
        Me.dthArquivaAtivo.AutoScrollMinSize = Nothing
        Me.dthArquivaAtivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dthArquivaAtivo.BackColor = System.Drawing.Color.Transparent
        Me.dthArquivaAtivo.BackgroundImage = Nothing
        Me.dthArquivaAtivo.BackgroundImageLayout = Nothing
        Me.dthArquivaAtivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthArquivaAtivo.BorderStyle = Nothing
        Me.dthArquivaAtivo.CausesValidation = Nothing
        Me.dthArquivaAtivo.ComMascara = True
        Me.dthArquivaAtivo.LabelText = "Data:"
        Me.dthArquivaAtivo.LeftControl = 70
        Me.dthArquivaAtivo.LimpaQuandoZero = True
        Me.dthArquivaAtivo.Location = New System.Drawing.Point(6, 19)
        Me.dthArquivaAtivo.Mask = "99/99/9999"
        Me.dthArquivaAtivo.MaxLenght = 0
        Me.dthArquivaAtivo.MaxLength = 0
        Me.dthArquivaAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthArquivaAtivo.Multiline = False
        Me.dthArquivaAtivo.Name = "dthArquivaAtivo"
        Me.dthArquivaAtivo.NoBorderReadOnly = True
        Me.dthArquivaAtivo.ReadOnly = True
        Me.dthArquivaAtivo.ReadOnly_ = True
        Me.dthArquivaAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dthArquivaAtivo.SelectedText = ""
        Me.dthArquivaAtivo.SelectionLength = 0
        Me.dthArquivaAtivo.SelectionStart = 0
        Me.dthArquivaAtivo.Size = New System.Drawing.Size(163, 20)
        Me.dthArquivaAtivo.SomenteMaiusculas = False
        Me.dthArquivaAtivo.TabelaAceitos = ""
        Me.dthArquivaAtivo.TabelaNaoAceitos = ""
        Me.dthArquivaAtivo.TabIndex = 15
        Me.dthArquivaAtivo.TextValor = 0R
        Me.dthArquivaAtivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dthArquivaAtivo.UsarAceitosNaoAceitos = False
        Me.dthArquivaAtivo.UseWaitCursor = Nothing
        Me.dthArquivaAtivo.VlrMaxDecimais = CType(0, Short)
        Me.dthArquivaAtivo.VlrMaxTamanho = CType(0, Short)
        '
        'btnEncaminhar
        '
        Me.btnEncaminhar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEncaminhar.Location = New System.Drawing.Point(513, 463)
        Me.btnEncaminhar.Name = "btnEncaminhar"
        Me.btnEncaminhar.Size = New System.Drawing.Size(151, 23)
        Me.btnEncaminhar.TabIndex = 2
        Me.btnEncaminhar.Text = "Encaminhar (s/ homologar)"
        Me.btnEncaminhar.UseVisualStyleBackColor = True
        '
        'frmRecolhimentoCNH
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(756, 493)
        Me.Controls.Add(Me.btnEncaminhar)
        Me.Controls.Add(Me.tbcRecolhe)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnMotivoRecolhe)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnHistorico)
        Me.Controls.Add(Me.bnInfracoes)
        Me.Controls.Add(Me.btnImpedimentos)
        Me.Controls.Add(Me.btnProcessos)
        Me.Controls.Add(Me.btnBloqueios)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(589, 64)
        Me.Name = "frmRecolhimentoCNH"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Homologação do Recolhimento de CNH"
        Me.tbcRecolhe.ResumeLayout(False)
        Me.tabHomologacao.ResumeLayout(False)
        Me.grpObs.ResumeLayout(False)
        Me.grpRecolheHomolog.ResumeLayout(False)
        Me.grpHomologacao.ResumeLayout(False)
        Me.grpHomologacao.PerformLayout()
        Me.pnlEncam.ResumeLayout(False)
        Me.tabProtocolo.ResumeLayout(False)
        Me.grpInfoRecolhimento.ResumeLayout(False)
        Me.grpInfracao.ResumeLayout(False)
        Me.grpBoRecibo.ResumeLayout(False)
        Me.grpCondutor.ResumeLayout(False)
        Me.tabCondutor.ResumeLayout(False)
        Me.grpCondutorIdent.ResumeLayout(False)
        Me.tabProcessos.ResumeLayout(False)
        Me.tabRecolhimento.ResumeLayout(False)
        Me.grpRecolheAtivo.ResumeLayout(False)
        Me.tabArquivamento.ResumeLayout(False)
        Me.grpArquivamentoAtivo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
