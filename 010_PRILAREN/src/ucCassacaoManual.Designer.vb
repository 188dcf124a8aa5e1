<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCassacaoManual
    Inherits System.Windows.Forms.UserControl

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
        Me.components = New System.ComponentModel.Container()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.tbpDocumentos = New System.Windows.Forms.TabPage()
        Me.gbxDados = New System.Windows.Forms.GroupBox()
        Me.txtOrigem = New JalsaRia.prTextBox()
        Me.btnNovoVaraJud = New JalsaRia.prButton()
        Me.btnNovoTipoDoc = New JalsaRia.prButton()
        Me.prNotificaCondutor = New JalsaRia.prTextBox()
        Me.prVaraJudicial = New JalsaRia.prCombo()
        Me.txtNumeroProtocolo = New JalsaRia.prTextBox()
        Me.prTipoDocumento = New JalsaRia.prCombo()
        Me.txtNumeroProcesso = New JalsaRia.prTextBox()
        Me.txtDataDocumento = New JalsaRia.prTextBox()
        Me.txtNumeroDocumento = New JalsaRia.prTextBox()
        Me.tbpPenaJudicial = New System.Windows.Forms.TabPage()
        Me.ucpPenaJudicial = New PRILAREN.ucPenaCNH()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl.SuspendLayout()
        Me.tbpDocumentos.SuspendLayout()
        Me.gbxDados.SuspendLayout()
        Me.tbpPenaJudicial.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tbpDocumentos)
        Me.TabControl.Controls.Add(Me.tbpPenaJudicial)
        Me.TabControl.Location = New System.Drawing.Point(3, 3)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(662, 405)
        Me.TabControl.TabIndex = 0
        '
        'tbpDocumentos
        '
        Me.tbpDocumentos.Controls.Add(Me.gbxDados)
        Me.tbpDocumentos.Location = New System.Drawing.Point(4, 22)
        Me.tbpDocumentos.Name = "tbpDocumentos"
        Me.tbpDocumentos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpDocumentos.Size = New System.Drawing.Size(654, 379)
        Me.tbpDocumentos.TabIndex = 0
        Me.tbpDocumentos.Text = "Documentos"
        Me.tbpDocumentos.UseVisualStyleBackColor = True
        '
        'gbxDados
        '
        Me.gbxDados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxDados.Controls.Add(Me.txtOrigem)
        Me.gbxDados.Controls.Add(Me.btnNovoVaraJud)
        Me.gbxDados.Controls.Add(Me.btnNovoTipoDoc)
        Me.gbxDados.Controls.Add(Me.prNotificaCondutor)
        Me.gbxDados.Controls.Add(Me.prVaraJudicial)
        Me.gbxDados.Controls.Add(Me.txtNumeroProtocolo)
        Me.gbxDados.Controls.Add(Me.prTipoDocumento)
        Me.gbxDados.Controls.Add(Me.txtNumeroProcesso)
        Me.gbxDados.Controls.Add(Me.txtDataDocumento)
        Me.gbxDados.Controls.Add(Me.txtNumeroDocumento)
        Me.gbxDados.Location = New System.Drawing.Point(6, 6)
        Me.gbxDados.Name = "gbxDados"
        Me.gbxDados.Size = New System.Drawing.Size(627, 336)
        Me.gbxDados.TabIndex = 1
        Me.gbxDados.TabStop = False
        '
        'txtOrigem
        '
        Me.txtOrigem.AccessibleRole = Nothing
        Me.txtOrigem.AceitaAcentos = True
        Me.txtOrigem.AutoCompleteMask = False
        Me.txtOrigem.AutoScrollMargin = Nothing
        Me.txtOrigem.AutoScrollMinSize = Nothing
        Me.txtOrigem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrigem.BackColor = System.Drawing.Color.Transparent
        Me.txtOrigem.BackgroundImage = Nothing
        Me.txtOrigem.BackgroundImageLayout = Nothing
        Me.txtOrigem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigem.BorderStyle = Nothing
        Me.txtOrigem.CausesValidation = Nothing
        Me.txtOrigem.ComMascara = False
        Me.txtOrigem.LabelText = "Origem:"
        Me.txtOrigem.LeftControl = 95
        Me.txtOrigem.LimpaQuandoZero = True
        Me.txtOrigem.Location = New System.Drawing.Point(33, 239)
        Me.txtOrigem.Mask = ""
        Me.txtOrigem.MaxLenght = 0
        Me.txtOrigem.MaxLength = 0
        Me.txtOrigem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigem.Multiline = True
        Me.txtOrigem.Name = "txtOrigem"
        Me.txtOrigem.NoBorderReadOnly = False
        Me.txtOrigem.ReadOnly = False
        Me.txtOrigem.ReadOnly_ = False
        Me.txtOrigem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigem.SelectedText = ""
        Me.txtOrigem.SelectionLength = 0
        Me.txtOrigem.SelectionStart = 0
        Me.txtOrigem.Size = New System.Drawing.Size(482, 58)
        Me.txtOrigem.SomenteMaiusculas = False
        Me.txtOrigem.TabelaAceitos = ""
        Me.txtOrigem.TabelaNaoAceitos = ""
        Me.txtOrigem.TabIndex = 12
        Me.txtOrigem.TextValor = CType(0, Double)
        Me.txtOrigem.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtOrigem.UsarAceitosNaoAceitos = False
        Me.txtOrigem.UseWaitCursor = Nothing
        Me.txtOrigem.Visible = False
        Me.txtOrigem.VlrMaxDecimais = 0
        Me.txtOrigem.VlrMaxTamanho = 0
        '
        'btnNovoVaraJud
        '
        Me.btnNovoVaraJud.Location = New System.Drawing.Point(521, 132)
        Me.btnNovoVaraJud.Name = "btnNovoVaraJud"
        Me.btnNovoVaraJud.Size = New System.Drawing.Size(48, 23)
        Me.btnNovoVaraJud.TabIndex = 11
        Me.btnNovoVaraJud.Text = "Novo"
        Me.btnNovoVaraJud.UseVisualStyleBackColor = True
        '
        'btnNovoTipoDoc
        '
        Me.btnNovoTipoDoc.Location = New System.Drawing.Point(521, 55)
        Me.btnNovoTipoDoc.Name = "btnNovoTipoDoc"
        Me.btnNovoTipoDoc.Size = New System.Drawing.Size(48, 23)
        Me.btnNovoTipoDoc.TabIndex = 10
        Me.btnNovoTipoDoc.Text = "Novo"
        Me.btnNovoTipoDoc.UseVisualStyleBackColor = True
        '
        'prNotificaCondutor
        '
        Me.prNotificaCondutor.AccessibleRole = Nothing
        Me.prNotificaCondutor.AceitaAcentos = False
        Me.prNotificaCondutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prNotificaCondutor.AutoCompleteMask = False
        Me.prNotificaCondutor.AutoScrollMargin = Nothing
        Me.prNotificaCondutor.AutoScrollMinSize = Nothing
        Me.prNotificaCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNotificaCondutor.BackColor = System.Drawing.Color.Transparent
        Me.prNotificaCondutor.BackgroundImage = Nothing
        Me.prNotificaCondutor.BackgroundImageLayout = Nothing
        Me.prNotificaCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNotificaCondutor.BorderStyle = Nothing
        Me.prNotificaCondutor.CausesValidation = Nothing
        Me.prNotificaCondutor.ComMascara = False
        Me.prNotificaCondutor.Enabled = False
        Me.prNotificaCondutor.LabelText = "Notifica Condutor:"
        Me.prNotificaCondutor.LeftControl = 95
        Me.prNotificaCondutor.LimpaQuandoZero = True
        Me.prNotificaCondutor.Location = New System.Drawing.Point(30, 213)
        Me.prNotificaCondutor.Mask = ""
        Me.prNotificaCondutor.MaxLenght = 0
        Me.prNotificaCondutor.MaxLength = 0
        Me.prNotificaCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNotificaCondutor.Multiline = False
        Me.prNotificaCondutor.Name = "prNotificaCondutor"
        Me.prNotificaCondutor.NoBorderReadOnly = True
        Me.prNotificaCondutor.ReadOnly = True
        Me.prNotificaCondutor.ReadOnly_ = True
        Me.prNotificaCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNotificaCondutor.SelectedText = ""
        Me.prNotificaCondutor.SelectionLength = 0
        Me.prNotificaCondutor.SelectionStart = 0
        Me.prNotificaCondutor.Size = New System.Drawing.Size(255, 20)
        Me.prNotificaCondutor.SomenteMaiusculas = False
        Me.prNotificaCondutor.TabelaAceitos = ""
        Me.prNotificaCondutor.TabelaNaoAceitos = ""
        Me.prNotificaCondutor.TabIndex = 9
        Me.prNotificaCondutor.TextValor = CType(0, Double)
        Me.prNotificaCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNotificaCondutor.UsarAceitosNaoAceitos = False
        Me.prNotificaCondutor.UseWaitCursor = Nothing
        Me.prNotificaCondutor.VlrMaxDecimais = 0
        Me.prNotificaCondutor.VlrMaxTamanho = 0
        '
        'prVaraJudicial
        '
        Me.prVaraJudicial.AceitaAcentos = True
        Me.prVaraJudicial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prVaraJudicial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prVaraJudicial.ChaveHistorico = ""
        Me.prVaraJudicial.ColDelim = "|"
        Me.prVaraJudicial.DisplayMember = ""
        Me.prVaraJudicial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prVaraJudicial.LabelText = "Vara Judicial: "
        Me.prVaraJudicial.LeftControl = 95
        Me.prVaraJudicial.ListIndex = -1
        Me.prVaraJudicial.Location = New System.Drawing.Point(30, 134)
        Me.prVaraJudicial.MaxLength = 0
        Me.prVaraJudicial.Name = "prVaraJudicial"
        Me.prVaraJudicial.ReadOnly = False
        Me.prVaraJudicial.ReadOnly_ = False
        Me.prVaraJudicial.SelectedIndex = -1
        Me.prVaraJudicial.SelectedItem = Nothing
        Me.prVaraJudicial.SelectionLength = -1
        Me.prVaraJudicial.SelectionStart = -1
        Me.prVaraJudicial.Size = New System.Drawing.Size(485, 21)
        Me.prVaraJudicial.SomenteMaiusculas = False
        Me.prVaraJudicial.Sorted = False
        Me.prVaraJudicial.TabIndex = 5
        Me.prVaraJudicial.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prVaraJudicial.UsarHistorico = False
        Me.prVaraJudicial.Value = Nothing
        Me.prVaraJudicial.ValueCol = 0
        Me.prVaraJudicial.ValueMember = ""
        '
        'txtNumeroProtocolo
        '
        Me.txtNumeroProtocolo.AccessibleRole = Nothing
        Me.txtNumeroProtocolo.AceitaAcentos = False
        Me.txtNumeroProtocolo.AutoCompleteMask = False
        Me.txtNumeroProtocolo.AutoScrollMargin = Nothing
        Me.txtNumeroProtocolo.AutoScrollMinSize = Nothing
        Me.txtNumeroProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroProtocolo.BackgroundImage = Nothing
        Me.txtNumeroProtocolo.BackgroundImageLayout = Nothing
        Me.txtNumeroProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroProtocolo.BorderStyle = Nothing
        Me.txtNumeroProtocolo.CausesValidation = Nothing
        Me.txtNumeroProtocolo.ComMascara = True
        Me.txtNumeroProtocolo.LabelText = "Nº Protocolo: "
        Me.txtNumeroProtocolo.LeftControl = 95
        Me.txtNumeroProtocolo.LimpaQuandoZero = True
        Me.txtNumeroProtocolo.Location = New System.Drawing.Point(30, 187)
        Me.txtNumeroProtocolo.Mask = "999999999/9999"
        Me.txtNumeroProtocolo.MaxLenght = 0
        Me.txtNumeroProtocolo.MaxLength = 0
        Me.txtNumeroProtocolo.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtNumeroProtocolo.Multiline = False
        Me.txtNumeroProtocolo.Name = "txtNumeroProtocolo"
        Me.txtNumeroProtocolo.NoBorderReadOnly = False
        Me.txtNumeroProtocolo.ReadOnly = False
        Me.txtNumeroProtocolo.ReadOnly_ = False
        Me.txtNumeroProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroProtocolo.SelectedText = ""
        Me.txtNumeroProtocolo.SelectionLength = 0
        Me.txtNumeroProtocolo.SelectionStart = 0
        Me.txtNumeroProtocolo.Size = New System.Drawing.Size(199, 20)
        Me.txtNumeroProtocolo.SomenteMaiusculas = False
        Me.txtNumeroProtocolo.TabelaAceitos = ""
        Me.txtNumeroProtocolo.TabelaNaoAceitos = ""
        Me.txtNumeroProtocolo.TabIndex = 8
        Me.txtNumeroProtocolo.TextValor = CType(0, Double)
        Me.txtNumeroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.NumericoComDecimais
        Me.txtNumeroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNumeroProtocolo.UseWaitCursor = Nothing
        Me.txtNumeroProtocolo.VlrMaxDecimais = 0
        Me.txtNumeroProtocolo.VlrMaxTamanho = 0
        '
        'prTipoDocumento
        '
        Me.prTipoDocumento.AceitaAcentos = True
        Me.prTipoDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoDocumento.ChaveHistorico = ""
        Me.prTipoDocumento.ColDelim = "|"
        Me.prTipoDocumento.DisplayMember = ""
        Me.prTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoDocumento.LabelText = "Tipo Documento: "
        Me.prTipoDocumento.LeftControl = 95
        Me.prTipoDocumento.ListIndex = -1
        Me.prTipoDocumento.Location = New System.Drawing.Point(30, 56)
        Me.prTipoDocumento.MaxLength = 0
        Me.prTipoDocumento.Name = "prTipoDocumento"
        Me.prTipoDocumento.ReadOnly = False
        Me.prTipoDocumento.ReadOnly_ = False
        Me.prTipoDocumento.SelectedIndex = -1
        Me.prTipoDocumento.SelectedItem = Nothing
        Me.prTipoDocumento.SelectionLength = -1
        Me.prTipoDocumento.SelectionStart = -1
        Me.prTipoDocumento.Size = New System.Drawing.Size(485, 21)
        Me.prTipoDocumento.SomenteMaiusculas = False
        Me.prTipoDocumento.Sorted = False
        Me.prTipoDocumento.TabIndex = 1
        Me.prTipoDocumento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoDocumento.UsarHistorico = False
        Me.prTipoDocumento.Value = Nothing
        Me.prTipoDocumento.ValueCol = 0
        Me.prTipoDocumento.ValueMember = ""
        '
        'txtNumeroProcesso
        '
        Me.txtNumeroProcesso.AccessibleRole = Nothing
        Me.txtNumeroProcesso.AceitaAcentos = False
        Me.txtNumeroProcesso.AutoCompleteMask = False
        Me.txtNumeroProcesso.AutoScrollMargin = Nothing
        Me.txtNumeroProcesso.AutoScrollMinSize = Nothing
        Me.txtNumeroProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroProcesso.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroProcesso.BackgroundImage = Nothing
        Me.txtNumeroProcesso.BackgroundImageLayout = Nothing
        Me.txtNumeroProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroProcesso.BorderStyle = Nothing
        Me.txtNumeroProcesso.CausesValidation = Nothing
        Me.txtNumeroProcesso.ComMascara = False
        Me.txtNumeroProcesso.LabelText = "Nº Processo: "
        Me.txtNumeroProcesso.LeftControl = 95
        Me.txtNumeroProcesso.LimpaQuandoZero = True
        Me.txtNumeroProcesso.Location = New System.Drawing.Point(30, 161)
        Me.txtNumeroProcesso.Mask = ""
        Me.txtNumeroProcesso.MaxLenght = 27
        Me.txtNumeroProcesso.MaxLength = 27
        Me.txtNumeroProcesso.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtNumeroProcesso.Multiline = False
        Me.txtNumeroProcesso.Name = "txtNumeroProcesso"
        Me.txtNumeroProcesso.NoBorderReadOnly = False
        Me.txtNumeroProcesso.ReadOnly = False
        Me.txtNumeroProcesso.ReadOnly_ = False
        Me.txtNumeroProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroProcesso.SelectedText = ""
        Me.txtNumeroProcesso.SelectionLength = 0
        Me.txtNumeroProcesso.SelectionStart = 0
        Me.txtNumeroProcesso.Size = New System.Drawing.Size(408, 20)
        Me.txtNumeroProcesso.SomenteMaiusculas = False
        Me.txtNumeroProcesso.TabelaAceitos = ""
        Me.txtNumeroProcesso.TabelaNaoAceitos = ""
        Me.txtNumeroProcesso.TabIndex = 7
        Me.txtNumeroProcesso.TextValor = CType(0, Double)
        Me.txtNumeroProcesso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroProcesso.UsarAceitosNaoAceitos = False
        Me.txtNumeroProcesso.UseWaitCursor = Nothing
        Me.txtNumeroProcesso.VlrMaxDecimais = 0
        Me.txtNumeroProcesso.VlrMaxTamanho = 0
        '
        'txtDataDocumento
        '
        Me.txtDataDocumento.AccessibleRole = Nothing
        Me.txtDataDocumento.AceitaAcentos = False
        Me.txtDataDocumento.AutoCompleteMask = False
        Me.txtDataDocumento.AutoScrollMargin = Nothing
        Me.txtDataDocumento.AutoScrollMinSize = Nothing
        Me.txtDataDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataDocumento.BackColor = System.Drawing.Color.Transparent
        Me.txtDataDocumento.BackgroundImage = Nothing
        Me.txtDataDocumento.BackgroundImageLayout = Nothing
        Me.txtDataDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataDocumento.BorderStyle = Nothing
        Me.txtDataDocumento.CausesValidation = Nothing
        Me.txtDataDocumento.ComMascara = True
        Me.txtDataDocumento.LabelText = "Data Documento: "
        Me.txtDataDocumento.LeftControl = 95
        Me.txtDataDocumento.LimpaQuandoZero = True
        Me.txtDataDocumento.Location = New System.Drawing.Point(30, 109)
        Me.txtDataDocumento.Mask = "##/##/####"
        Me.txtDataDocumento.MaxLenght = 0
        Me.txtDataDocumento.MaxLength = 0
        Me.txtDataDocumento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtDataDocumento.Multiline = False
        Me.txtDataDocumento.Name = "txtDataDocumento"
        Me.txtDataDocumento.NoBorderReadOnly = False
        Me.txtDataDocumento.ReadOnly = False
        Me.txtDataDocumento.ReadOnly_ = False
        Me.txtDataDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataDocumento.SelectedText = ""
        Me.txtDataDocumento.SelectionLength = 0
        Me.txtDataDocumento.SelectionStart = 0
        Me.txtDataDocumento.Size = New System.Drawing.Size(199, 20)
        Me.txtDataDocumento.SomenteMaiusculas = False
        Me.txtDataDocumento.TabelaAceitos = ""
        Me.txtDataDocumento.TabelaNaoAceitos = ""
        Me.txtDataDocumento.TabIndex = 4
        Me.txtDataDocumento.TextValor = CType(0, Double)
        Me.txtDataDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataDocumento.UsarAceitosNaoAceitos = False
        Me.txtDataDocumento.UseWaitCursor = Nothing
        Me.txtDataDocumento.VlrMaxDecimais = 0
        Me.txtDataDocumento.VlrMaxTamanho = 0
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.AccessibleRole = Nothing
        Me.txtNumeroDocumento.AceitaAcentos = False
        Me.txtNumeroDocumento.AutoCompleteMask = False
        Me.txtNumeroDocumento.AutoScrollMargin = Nothing
        Me.txtNumeroDocumento.AutoScrollMinSize = Nothing
        Me.txtNumeroDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroDocumento.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroDocumento.BackgroundImage = Nothing
        Me.txtNumeroDocumento.BackgroundImageLayout = Nothing
        Me.txtNumeroDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDocumento.BorderStyle = Nothing
        Me.txtNumeroDocumento.CausesValidation = Nothing
        Me.txtNumeroDocumento.ComMascara = False
        Me.txtNumeroDocumento.LabelText = "Nº Documento: "
        Me.txtNumeroDocumento.LeftControl = 95
        Me.txtNumeroDocumento.LimpaQuandoZero = True
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(30, 83)
        Me.txtNumeroDocumento.Mask = ""
        Me.txtNumeroDocumento.MaxLenght = 30
        Me.txtNumeroDocumento.MaxLength = 30
        Me.txtNumeroDocumento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtNumeroDocumento.Multiline = False
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.NoBorderReadOnly = False
        Me.txtNumeroDocumento.ReadOnly = False
        Me.txtNumeroDocumento.ReadOnly_ = False
        Me.txtNumeroDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDocumento.SelectedText = ""
        Me.txtNumeroDocumento.SelectionLength = 0
        Me.txtNumeroDocumento.SelectionStart = 0
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(408, 20)
        Me.txtNumeroDocumento.SomenteMaiusculas = False
        Me.txtNumeroDocumento.TabelaAceitos = ""
        Me.txtNumeroDocumento.TabelaNaoAceitos = ""
        Me.txtNumeroDocumento.TabIndex = 3
        Me.txtNumeroDocumento.TextValor = CType(0, Double)
        Me.txtNumeroDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroDocumento.UsarAceitosNaoAceitos = False
        Me.txtNumeroDocumento.UseWaitCursor = Nothing
        Me.txtNumeroDocumento.VlrMaxDecimais = 0
        Me.txtNumeroDocumento.VlrMaxTamanho = 0
        '
        'tbpPenaJudicial
        '
        Me.tbpPenaJudicial.Controls.Add(Me.ucpPenaJudicial)
        Me.tbpPenaJudicial.Location = New System.Drawing.Point(4, 22)
        Me.tbpPenaJudicial.Name = "tbpPenaJudicial"
        Me.tbpPenaJudicial.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpPenaJudicial.Size = New System.Drawing.Size(654, 379)
        Me.tbpPenaJudicial.TabIndex = 1
        Me.tbpPenaJudicial.Text = "Pena Judicial"
        Me.tbpPenaJudicial.UseVisualStyleBackColor = True
        '
        'ucpPenaJudicial
        '
        Me.ucpPenaJudicial.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucpPenaJudicial.Location = New System.Drawing.Point(6, 3)
        Me.ucpPenaJudicial.Name = "ucpPenaJudicial"
        Me.ucpPenaJudicial.ReadOnly = False
        Me.ucpPenaJudicial.ShowPagamentos = True
        Me.ucpPenaJudicial.Size = New System.Drawing.Size(523, 370)
        Me.ucpPenaJudicial.TabIndex = 1
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'frmCassacaoManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.TabControl)
        Me.Name = "frmCassacaoManual"
        Me.Size = New System.Drawing.Size(668, 411)
        Me.TabControl.ResumeLayout(False)
        Me.tbpDocumentos.ResumeLayout(False)
        Me.gbxDados.ResumeLayout(False)
        Me.tbpPenaJudicial.ResumeLayout(False)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents tbpDocumentos As System.Windows.Forms.TabPage
    Friend WithEvents tbpPenaJudicial As System.Windows.Forms.TabPage
    Friend WithEvents gbxDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtOrigem As JalsaRia.prTextBox
    Friend WithEvents btnNovoVaraJud As JalsaRia.prButton
    Friend WithEvents btnNovoTipoDoc As JalsaRia.prButton
    Friend WithEvents prNotificaCondutor As JalsaRia.prTextBox
    Friend WithEvents prVaraJudicial As JalsaRia.prCombo
    Friend WithEvents txtNumeroProtocolo As JalsaRia.prTextBox
    Friend WithEvents prTipoDocumento As JalsaRia.prCombo
    Friend WithEvents txtNumeroProcesso As JalsaRia.prTextBox
    Friend WithEvents txtDataDocumento As JalsaRia.prTextBox
    Friend WithEvents txtNumeroDocumento As JalsaRia.prTextBox
    Friend WithEvents ucpPenaJudicial As PRILAREN.ucPenaCNH
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider

End Class
