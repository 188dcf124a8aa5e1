<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdministrativa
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
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabOrigem = New System.Windows.Forms.TabPage()
        Me.grpBeneficioPrev = New System.Windows.Forms.GroupBox()
        Me.grpDatas = New System.Windows.Forms.GroupBox()
        Me.cboBeneficioTipo = New JalsaRia.prCombo()
        Me.ckBeneficioNaoRequer = New System.Windows.Forms.CheckBox()
        Me.txtBeneficioDias = New JalsaRia.prTextBox()
        Me.dtBeneficioCessacao = New JalsaRia.prDataHora()
        Me.dtBeneficioConcessao = New JalsaRia.prDataHora()
        Me.grpOrigemMedida = New System.Windows.Forms.GroupBox()
        Me.cbEmail = New JalsaRia.prCombo()
        Me.btnOrgaoOficial = New JalsaRia.prButton()
        Me.cbTipOrgao = New JalsaRia.prCombo()
        Me.txtNroDocumento = New JalsaRia.prTextBox()
        Me.cbTipoDocumento = New JalsaRia.prCombo()
        Me.cbOrigem = New JalsaRia.prCombo()
        Me.cbOrgaoOficial = New JalsaRia.prCombo()
        Me.txtNumeroProtocolo = New JalsaRia.prTextBox()
        Me.TabMedida = New System.Windows.Forms.TabPage()
        Me.grpObservacoes = New System.Windows.Forms.GroupBox()
        Me.txtObs = New JalsaRia.prTextBox()
        Me.ckJuntaMedica = New System.Windows.Forms.CheckBox()
        Me.ckRecolhimento = New System.Windows.Forms.CheckBox()
        Me.grpPena = New System.Windows.Forms.GroupBox()
        Me.txtTexto = New JalsaRia.prTextBox()
        Me.prNotificaCondutor = New JalsaRia.prTextBox()
        Me.ucpPenaAdm = New PRILAREN.ucPenaCNH()
        Me.TabControl.SuspendLayout()
        Me.TabOrigem.SuspendLayout()
        Me.grpBeneficioPrev.SuspendLayout()
        Me.grpDatas.SuspendLayout()
        Me.grpOrigemMedida.SuspendLayout()
        Me.TabMedida.SuspendLayout()
        Me.grpObservacoes.SuspendLayout()
        Me.grpPena.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabOrigem)
        Me.TabControl.Controls.Add(Me.TabMedida)
        Me.TabControl.Location = New System.Drawing.Point(3, 3)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(689, 616)
        Me.TabControl.TabIndex = 3
        '
        'TabOrigem
        '
        Me.TabOrigem.Controls.Add(Me.grpBeneficioPrev)
        Me.TabOrigem.Controls.Add(Me.grpOrigemMedida)
        Me.TabOrigem.Location = New System.Drawing.Point(4, 22)
        Me.TabOrigem.Name = "TabOrigem"
        Me.TabOrigem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOrigem.Size = New System.Drawing.Size(681, 590)
        Me.TabOrigem.TabIndex = 0
        Me.TabOrigem.Text = "Origem"
        Me.TabOrigem.UseVisualStyleBackColor = True
        '
        'grpBeneficioPrev
        '
        Me.grpBeneficioPrev.Controls.Add(Me.grpDatas)
        Me.grpBeneficioPrev.Location = New System.Drawing.Point(3, 143)
        Me.grpBeneficioPrev.Name = "grpBeneficioPrev"
        Me.grpBeneficioPrev.Size = New System.Drawing.Size(624, 112)
        Me.grpBeneficioPrev.TabIndex = 2
        Me.grpBeneficioPrev.TabStop = False
        Me.grpBeneficioPrev.Text = "Benefício Previdenciário"
        '
        'grpDatas
        '
        Me.grpDatas.Controls.Add(Me.cboBeneficioTipo)
        Me.grpDatas.Controls.Add(Me.ckBeneficioNaoRequer)
        Me.grpDatas.Controls.Add(Me.txtBeneficioDias)
        Me.grpDatas.Controls.Add(Me.dtBeneficioCessacao)
        Me.grpDatas.Controls.Add(Me.dtBeneficioConcessao)
        Me.grpDatas.Location = New System.Drawing.Point(6, 19)
        Me.grpDatas.Name = "grpDatas"
        Me.grpDatas.Size = New System.Drawing.Size(607, 80)
        Me.grpDatas.TabIndex = 6
        Me.grpDatas.TabStop = False
        Me.grpDatas.Text = "Datas"
        '
        'cboBeneficioTipo
        '
        Me.cboBeneficioTipo.AceitaAcentos = True
        Me.cboBeneficioTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboBeneficioTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboBeneficioTipo.ChaveHistorico = ""
        Me.cboBeneficioTipo.ColDelim = "|"
        Me.cboBeneficioTipo.DisplayMember = ""
        Me.cboBeneficioTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBeneficioTipo.LabelText = "Tipo Benefício:"
        Me.cboBeneficioTipo.LeftControl = 80
        Me.cboBeneficioTipo.ListIndex = -1
        Me.cboBeneficioTipo.Location = New System.Drawing.Point(6, 44)
        Me.cboBeneficioTipo.MaxLength = 0
        Me.cboBeneficioTipo.Name = "cboBeneficioTipo"
        Me.cboBeneficioTipo.ReadOnly = False
        Me.cboBeneficioTipo.ReadOnly_ = False
        Me.cboBeneficioTipo.SelectedIndex = -1
        Me.cboBeneficioTipo.SelectedItem = Nothing
        Me.cboBeneficioTipo.SelectionLength = -1
        Me.cboBeneficioTipo.SelectionStart = -1
        Me.cboBeneficioTipo.Size = New System.Drawing.Size(543, 21)
        Me.cboBeneficioTipo.SomenteMaiusculas = False
        Me.cboBeneficioTipo.Sorted = False
        Me.cboBeneficioTipo.TabIndex = 10
        Me.cboBeneficioTipo.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboBeneficioTipo.UsarHistorico = False
        Me.cboBeneficioTipo.Value = Nothing
        Me.cboBeneficioTipo.ValueCol = 0
        Me.cboBeneficioTipo.ValueMember = ""
        '
        'ckBeneficioNaoRequer
        '
        Me.ckBeneficioNaoRequer.AutoSize = True
        Me.ckBeneficioNaoRequer.Location = New System.Drawing.Point(412, 19)
        Me.ckBeneficioNaoRequer.Name = "ckBeneficioNaoRequer"
        Me.ckBeneficioNaoRequer.Size = New System.Drawing.Size(152, 17)
        Me.ckBeneficioNaoRequer.TabIndex = 9
        Me.ckBeneficioNaoRequer.Text = "Não requer data cessação"
        Me.ckBeneficioNaoRequer.UseVisualStyleBackColor = True
        '
        'txtBeneficioDias
        '
        Me.txtBeneficioDias.AccessibleRole = Nothing
        Me.txtBeneficioDias.AceitaAcentos = True
        Me.txtBeneficioDias.AutoCompleteMask = False
        Me.txtBeneficioDias.AutoScrollMargin = Nothing
        Me.txtBeneficioDias.AutoScrollMinSize = Nothing
        Me.txtBeneficioDias.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBeneficioDias.BackColor = System.Drawing.Color.Transparent
        Me.txtBeneficioDias.BackgroundImage = Nothing
        Me.txtBeneficioDias.BackgroundImageLayout = Nothing
        Me.txtBeneficioDias.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtBeneficioDias.BorderStyle = Nothing
        Me.txtBeneficioDias.CausesValidation = Nothing
        Me.txtBeneficioDias.ComMascara = False
        Me.txtBeneficioDias.LabelText = "Dias:"
        Me.txtBeneficioDias.LeftControl = 36
        Me.txtBeneficioDias.LimpaQuandoZero = True
        Me.txtBeneficioDias.Location = New System.Drawing.Point(301, 18)
        Me.txtBeneficioDias.Mask = ""
        Me.txtBeneficioDias.MaxLenght = 0
        Me.txtBeneficioDias.MaxLength = 0
        Me.txtBeneficioDias.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtBeneficioDias.Multiline = False
        Me.txtBeneficioDias.Name = "txtBeneficioDias"
        Me.txtBeneficioDias.NoBorderReadOnly = False
        Me.txtBeneficioDias.ReadOnly = True
        Me.txtBeneficioDias.ReadOnly_ = True
        Me.txtBeneficioDias.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBeneficioDias.SelectedText = ""
        Me.txtBeneficioDias.SelectionLength = 0
        Me.txtBeneficioDias.SelectionStart = 0
        Me.txtBeneficioDias.Size = New System.Drawing.Size(92, 20)
        Me.txtBeneficioDias.SomenteMaiusculas = False
        Me.txtBeneficioDias.TabelaAceitos = ""
        Me.txtBeneficioDias.TabelaNaoAceitos = ""
        Me.txtBeneficioDias.TabIndex = 8
        Me.txtBeneficioDias.TextValor = 0R
        Me.txtBeneficioDias.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtBeneficioDias.UsarAceitosNaoAceitos = False
        Me.txtBeneficioDias.UseWaitCursor = Nothing
        Me.txtBeneficioDias.VlrMaxDecimais = CType(0, Short)
        Me.txtBeneficioDias.VlrMaxTamanho = CType(0, Short)
        '
        'dtBeneficioCessacao
        '
        Me.dtBeneficioCessacao.AccessibleRole = Nothing
        Me.dtBeneficioCessacao.AceitaAcentos = True
        Me.dtBeneficioCessacao.AutoCompleteMask = False
        Me.dtBeneficioCessacao.AutoScrollMargin = Nothing
        Me.dtBeneficioCessacao.AutoScrollMinSize = Nothing
        Me.dtBeneficioCessacao.BackgroundImage = Nothing
        Me.dtBeneficioCessacao.BackgroundImageLayout = Nothing
        Me.dtBeneficioCessacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtBeneficioCessacao.BorderStyle = Nothing
        Me.dtBeneficioCessacao.CausesValidation = Nothing
        Me.dtBeneficioCessacao.ComMascara = True
        Me.dtBeneficioCessacao.DataMaxima = ""
        Me.dtBeneficioCessacao.DataMinima = ""
        Me.dtBeneficioCessacao.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.dtBeneficioCessacao.ExibeCalendario = False
        Me.dtBeneficioCessacao.HM = "0000"
        Me.dtBeneficioCessacao.HMS = "000000"
        Me.dtBeneficioCessacao.LabelText = "Cessação:"
        Me.dtBeneficioCessacao.LeftControl = 59
        Me.dtBeneficioCessacao.Location = New System.Drawing.Point(171, 19)
        Me.dtBeneficioCessacao.Mask = "00/00/0000"
        Me.dtBeneficioCessacao.MaxLenght = 0
        Me.dtBeneficioCessacao.MaxLength = 0
        Me.dtBeneficioCessacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dtBeneficioCessacao.Multiline = False
        Me.dtBeneficioCessacao.Name = "dtBeneficioCessacao"
        Me.dtBeneficioCessacao.NoBorderReadOnly = False
        Me.dtBeneficioCessacao.ReadOnly = False
        Me.dtBeneficioCessacao.ReadOnly_ = False
        Me.dtBeneficioCessacao.SAMD = "00000000"
        Me.dtBeneficioCessacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dtBeneficioCessacao.SelectedText = ""
        Me.dtBeneficioCessacao.SelectionLength = 0
        Me.dtBeneficioCessacao.SelectionStart = 0
        Me.dtBeneficioCessacao.Size = New System.Drawing.Size(124, 20)
        Me.dtBeneficioCessacao.SomenteMaiusculas = False
        Me.dtBeneficioCessacao.TabelaAceitos = ""
        Me.dtBeneficioCessacao.TabelaNaoAceitos = ""
        Me.dtBeneficioCessacao.TabIndex = 7
        Me.dtBeneficioCessacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dtBeneficioCessacao.UsarAceitosNaoAceitos = False
        Me.dtBeneficioCessacao.UseWaitCursor = Nothing
        Me.dtBeneficioCessacao.ValorObrigatorio = False
        '
        'dtBeneficioConcessao
        '
        Me.dtBeneficioConcessao.AccessibleRole = Nothing
        Me.dtBeneficioConcessao.AceitaAcentos = True
        Me.dtBeneficioConcessao.AutoCompleteMask = False
        Me.dtBeneficioConcessao.AutoScrollMargin = Nothing
        Me.dtBeneficioConcessao.AutoScrollMinSize = Nothing
        Me.dtBeneficioConcessao.BackgroundImage = Nothing
        Me.dtBeneficioConcessao.BackgroundImageLayout = Nothing
        Me.dtBeneficioConcessao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtBeneficioConcessao.BorderStyle = Nothing
        Me.dtBeneficioConcessao.CausesValidation = Nothing
        Me.dtBeneficioConcessao.ComMascara = True
        Me.dtBeneficioConcessao.DataMaxima = ""
        Me.dtBeneficioConcessao.DataMinima = ""
        Me.dtBeneficioConcessao.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.dtBeneficioConcessao.ExibeCalendario = False
        Me.dtBeneficioConcessao.HM = "0000"
        Me.dtBeneficioConcessao.HMS = "000000"
        Me.dtBeneficioConcessao.LabelText = "Concessão:"
        Me.dtBeneficioConcessao.LeftControl = 68
        Me.dtBeneficioConcessao.Location = New System.Drawing.Point(6, 18)
        Me.dtBeneficioConcessao.Mask = "00/00/0000"
        Me.dtBeneficioConcessao.MaxLenght = 0
        Me.dtBeneficioConcessao.MaxLength = 0
        Me.dtBeneficioConcessao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dtBeneficioConcessao.Multiline = False
        Me.dtBeneficioConcessao.Name = "dtBeneficioConcessao"
        Me.dtBeneficioConcessao.NoBorderReadOnly = False
        Me.dtBeneficioConcessao.ReadOnly = False
        Me.dtBeneficioConcessao.ReadOnly_ = False
        Me.dtBeneficioConcessao.SAMD = "00000000"
        Me.dtBeneficioConcessao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dtBeneficioConcessao.SelectedText = ""
        Me.dtBeneficioConcessao.SelectionLength = 0
        Me.dtBeneficioConcessao.SelectionStart = 0
        Me.dtBeneficioConcessao.Size = New System.Drawing.Size(138, 20)
        Me.dtBeneficioConcessao.SomenteMaiusculas = False
        Me.dtBeneficioConcessao.TabelaAceitos = ""
        Me.dtBeneficioConcessao.TabelaNaoAceitos = ""
        Me.dtBeneficioConcessao.TabIndex = 6
        Me.dtBeneficioConcessao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.dtBeneficioConcessao.UsarAceitosNaoAceitos = False
        Me.dtBeneficioConcessao.UseWaitCursor = Nothing
        Me.dtBeneficioConcessao.ValorObrigatorio = False
        '
        'grpOrigemMedida
        '
        Me.grpOrigemMedida.Controls.Add(Me.cbEmail)
        Me.grpOrigemMedida.Controls.Add(Me.btnOrgaoOficial)
        Me.grpOrigemMedida.Controls.Add(Me.cbTipOrgao)
        Me.grpOrigemMedida.Controls.Add(Me.txtNroDocumento)
        Me.grpOrigemMedida.Controls.Add(Me.cbTipoDocumento)
        Me.grpOrigemMedida.Controls.Add(Me.cbOrigem)
        Me.grpOrigemMedida.Controls.Add(Me.cbOrgaoOficial)
        Me.grpOrigemMedida.Controls.Add(Me.txtNumeroProtocolo)
        Me.grpOrigemMedida.Location = New System.Drawing.Point(3, 6)
        Me.grpOrigemMedida.Name = "grpOrigemMedida"
        Me.grpOrigemMedida.Size = New System.Drawing.Size(624, 131)
        Me.grpOrigemMedida.TabIndex = 1
        Me.grpOrigemMedida.TabStop = False
        Me.grpOrigemMedida.Text = "Origem Medida Administrativa:"
        '
        'cbEmail
        '
        Me.cbEmail.AceitaAcentos = True
        Me.cbEmail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbEmail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbEmail.ChaveHistorico = ""
        Me.cbEmail.ColDelim = "|"
        Me.cbEmail.DisplayMember = ""
        Me.cbEmail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbEmail.Enabled = False
        Me.cbEmail.LabelText = "E-mail contato:"
        Me.cbEmail.LeftControl = 95
        Me.cbEmail.ListIndex = -1
        Me.cbEmail.Location = New System.Drawing.Point(301, 71)
        Me.cbEmail.MaxLength = 0
        Me.cbEmail.Name = "cbEmail"
        Me.cbEmail.ReadOnly = False
        Me.cbEmail.ReadOnly_ = False
        Me.cbEmail.SelectedIndex = -1
        Me.cbEmail.SelectedItem = Nothing
        Me.cbEmail.SelectionLength = -1
        Me.cbEmail.SelectionStart = -1
        Me.cbEmail.Size = New System.Drawing.Size(305, 19)
        Me.cbEmail.SomenteMaiusculas = False
        Me.cbEmail.Sorted = False
        Me.cbEmail.TabIndex = 8
        Me.cbEmail.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbEmail.UsarHistorico = False
        Me.cbEmail.Value = Nothing
        Me.cbEmail.ValueCol = 0
        Me.cbEmail.ValueMember = ""
        '
        'btnOrgaoOficial
        '
        Me.btnOrgaoOficial.Location = New System.Drawing.Point(526, 97)
        Me.btnOrgaoOficial.Name = "btnOrgaoOficial"
        Me.btnOrgaoOficial.Size = New System.Drawing.Size(29, 21)
        Me.btnOrgaoOficial.TabIndex = 7
        Me.btnOrgaoOficial.Text = "..."
        Me.btnOrgaoOficial.UseVisualStyleBackColor = True
        '
        'cbTipOrgao
        '
        Me.cbTipOrgao.AceitaAcentos = True
        Me.cbTipOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipOrgao.ChaveHistorico = ""
        Me.cbTipOrgao.ColDelim = "|"
        Me.cbTipOrgao.DisplayMember = ""
        Me.cbTipOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipOrgao.LabelText = "Tipo Órgão:"
        Me.cbTipOrgao.LeftControl = 75
        Me.cbTipOrgao.ListIndex = -1
        Me.cbTipOrgao.Location = New System.Drawing.Point(6, 70)
        Me.cbTipOrgao.MaxLength = 0
        Me.cbTipOrgao.Name = "cbTipOrgao"
        Me.cbTipOrgao.ReadOnly = False
        Me.cbTipOrgao.ReadOnly_ = False
        Me.cbTipOrgao.SelectedIndex = -1
        Me.cbTipOrgao.SelectedItem = Nothing
        Me.cbTipOrgao.SelectionLength = -1
        Me.cbTipOrgao.SelectionStart = -1
        Me.cbTipOrgao.Size = New System.Drawing.Size(276, 21)
        Me.cbTipOrgao.SomenteMaiusculas = False
        Me.cbTipOrgao.Sorted = False
        Me.cbTipOrgao.TabIndex = 5
        Me.cbTipOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbTipOrgao.UsarHistorico = False
        Me.cbTipOrgao.Value = Nothing
        Me.cbTipOrgao.ValueCol = 0
        Me.cbTipOrgao.ValueMember = ""
        '
        'txtNroDocumento
        '
        Me.txtNroDocumento.AccessibleRole = Nothing
        Me.txtNroDocumento.AceitaAcentos = True
        Me.txtNroDocumento.AutoCompleteMask = False
        Me.txtNroDocumento.AutoScrollMargin = Nothing
        Me.txtNroDocumento.AutoScrollMinSize = Nothing
        Me.txtNroDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroDocumento.BackColor = System.Drawing.Color.Transparent
        Me.txtNroDocumento.BackgroundImage = Nothing
        Me.txtNroDocumento.BackgroundImageLayout = Nothing
        Me.txtNroDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDocumento.BorderStyle = Nothing
        Me.txtNroDocumento.CausesValidation = Nothing
        Me.txtNroDocumento.ComMascara = False
        Me.txtNroDocumento.LabelText = "Nº Documento:"
        Me.txtNroDocumento.LeftControl = 95
        Me.txtNroDocumento.LimpaQuandoZero = True
        Me.txtNroDocumento.Location = New System.Drawing.Point(301, 16)
        Me.txtNroDocumento.Mask = ""
        Me.txtNroDocumento.MaxLenght = 30
        Me.txtNroDocumento.MaxLength = 30
        Me.txtNroDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDocumento.Multiline = False
        Me.txtNroDocumento.Name = "txtNroDocumento"
        Me.txtNroDocumento.NoBorderReadOnly = False
        Me.txtNroDocumento.ReadOnly = False
        Me.txtNroDocumento.ReadOnly_ = False
        Me.txtNroDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDocumento.SelectedText = ""
        Me.txtNroDocumento.SelectionLength = 0
        Me.txtNroDocumento.SelectionStart = 0
        Me.txtNroDocumento.Size = New System.Drawing.Size(232, 20)
        Me.txtNroDocumento.SomenteMaiusculas = False
        Me.txtNroDocumento.TabelaAceitos = ""
        Me.txtNroDocumento.TabelaNaoAceitos = ""
        Me.txtNroDocumento.TabIndex = 2
        Me.txtNroDocumento.TextValor = 0R
        Me.txtNroDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroDocumento.UsarAceitosNaoAceitos = False
        Me.txtNroDocumento.UseWaitCursor = Nothing
        Me.txtNroDocumento.VlrMaxDecimais = CType(0, Short)
        Me.txtNroDocumento.VlrMaxTamanho = CType(0, Short)
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.AceitaAcentos = True
        Me.cbTipoDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoDocumento.ChaveHistorico = ""
        Me.cbTipoDocumento.ColDelim = "|"
        Me.cbTipoDocumento.DisplayMember = ""
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.LabelText = "Tipo Documento:"
        Me.cbTipoDocumento.LeftControl = 95
        Me.cbTipoDocumento.ListIndex = -1
        Me.cbTipoDocumento.Location = New System.Drawing.Point(301, 42)
        Me.cbTipoDocumento.MaxLength = 0
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.ReadOnly = False
        Me.cbTipoDocumento.ReadOnly_ = False
        Me.cbTipoDocumento.SelectedIndex = -1
        Me.cbTipoDocumento.SelectedItem = Nothing
        Me.cbTipoDocumento.SelectionLength = -1
        Me.cbTipoDocumento.SelectionStart = -1
        Me.cbTipoDocumento.Size = New System.Drawing.Size(305, 21)
        Me.cbTipoDocumento.SomenteMaiusculas = False
        Me.cbTipoDocumento.Sorted = False
        Me.cbTipoDocumento.TabIndex = 4
        Me.cbTipoDocumento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbTipoDocumento.UsarHistorico = False
        Me.cbTipoDocumento.Value = Nothing
        Me.cbTipoDocumento.ValueCol = 0
        Me.cbTipoDocumento.ValueMember = ""
        '
        'cbOrigem
        '
        Me.cbOrigem.AceitaAcentos = True
        Me.cbOrigem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbOrigem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbOrigem.ChaveHistorico = ""
        Me.cbOrigem.ColDelim = "|"
        Me.cbOrigem.DisplayMember = ""
        Me.cbOrigem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrigem.LabelText = "Origem:"
        Me.cbOrigem.LeftControl = 75
        Me.cbOrigem.ListIndex = -1
        Me.cbOrigem.Location = New System.Drawing.Point(6, 15)
        Me.cbOrigem.MaxLength = 0
        Me.cbOrigem.Name = "cbOrigem"
        Me.cbOrigem.ReadOnly = False
        Me.cbOrigem.ReadOnly_ = False
        Me.cbOrigem.SelectedIndex = -1
        Me.cbOrigem.SelectedItem = Nothing
        Me.cbOrigem.SelectionLength = -1
        Me.cbOrigem.SelectionStart = -1
        Me.cbOrigem.Size = New System.Drawing.Size(276, 21)
        Me.cbOrigem.SomenteMaiusculas = False
        Me.cbOrigem.Sorted = False
        Me.cbOrigem.TabIndex = 1
        Me.cbOrigem.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbOrigem.UsarHistorico = False
        Me.cbOrigem.Value = Nothing
        Me.cbOrigem.ValueCol = 0
        Me.cbOrigem.ValueMember = ""
        '
        'cbOrgaoOficial
        '
        Me.cbOrgaoOficial.AceitaAcentos = True
        Me.cbOrgaoOficial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbOrgaoOficial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbOrgaoOficial.ChaveHistorico = ""
        Me.cbOrgaoOficial.ColDelim = "|"
        Me.cbOrgaoOficial.DisplayMember = ""
        Me.cbOrgaoOficial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrgaoOficial.LabelText = "Órgão Oficial:"
        Me.cbOrgaoOficial.LeftControl = 75
        Me.cbOrgaoOficial.ListIndex = -1
        Me.cbOrgaoOficial.Location = New System.Drawing.Point(6, 97)
        Me.cbOrgaoOficial.MaxLength = 0
        Me.cbOrgaoOficial.Name = "cbOrgaoOficial"
        Me.cbOrgaoOficial.ReadOnly = False
        Me.cbOrgaoOficial.ReadOnly_ = False
        Me.cbOrgaoOficial.SelectedIndex = -1
        Me.cbOrgaoOficial.SelectedItem = Nothing
        Me.cbOrgaoOficial.SelectionLength = -1
        Me.cbOrgaoOficial.SelectionStart = -1
        Me.cbOrgaoOficial.Size = New System.Drawing.Size(514, 21)
        Me.cbOrgaoOficial.SomenteMaiusculas = False
        Me.cbOrgaoOficial.Sorted = False
        Me.cbOrgaoOficial.TabIndex = 6
        Me.cbOrgaoOficial.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cbOrgaoOficial.UsarHistorico = False
        Me.cbOrgaoOficial.Value = Nothing
        Me.cbOrgaoOficial.ValueCol = 0
        Me.cbOrgaoOficial.ValueMember = ""
        '
        'txtNumeroProtocolo
        '
        Me.txtNumeroProtocolo.AccessibleRole = Nothing
        Me.txtNumeroProtocolo.AceitaAcentos = False
        Me.txtNumeroProtocolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.txtNumeroProtocolo.LeftControl = 75
        Me.txtNumeroProtocolo.LimpaQuandoZero = True
        Me.txtNumeroProtocolo.Location = New System.Drawing.Point(6, 44)
        Me.txtNumeroProtocolo.Mask = "000000000/0000"
        Me.txtNumeroProtocolo.MaxLenght = 13
        Me.txtNumeroProtocolo.MaxLength = 13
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
        Me.txtNumeroProtocolo.Size = New System.Drawing.Size(193, 20)
        Me.txtNumeroProtocolo.SomenteMaiusculas = False
        Me.txtNumeroProtocolo.TabelaAceitos = ""
        Me.txtNumeroProtocolo.TabelaNaoAceitos = ""
        Me.txtNumeroProtocolo.TabIndex = 3
        Me.txtNumeroProtocolo.TextValor = 0R
        Me.txtNumeroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNumeroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNumeroProtocolo.UseWaitCursor = Nothing
        Me.txtNumeroProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'TabMedida
        '
        Me.TabMedida.Controls.Add(Me.grpObservacoes)
        Me.TabMedida.Controls.Add(Me.grpPena)
        Me.TabMedida.Location = New System.Drawing.Point(4, 22)
        Me.TabMedida.Name = "TabMedida"
        Me.TabMedida.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMedida.Size = New System.Drawing.Size(681, 590)
        Me.TabMedida.TabIndex = 1
        Me.TabMedida.Text = "Medida"
        Me.TabMedida.UseVisualStyleBackColor = True
        '
        'grpObservacoes
        '
        Me.grpObservacoes.Controls.Add(Me.txtObs)
        Me.grpObservacoes.Controls.Add(Me.ckJuntaMedica)
        Me.grpObservacoes.Controls.Add(Me.ckRecolhimento)
        Me.grpObservacoes.Location = New System.Drawing.Point(6, 425)
        Me.grpObservacoes.Name = "grpObservacoes"
        Me.grpObservacoes.Size = New System.Drawing.Size(645, 154)
        Me.grpObservacoes.TabIndex = 4
        Me.grpObservacoes.TabStop = False
        '
        'txtObs
        '
        Me.txtObs.AccessibleRole = Nothing
        Me.txtObs.AceitaAcentos = False
        Me.txtObs.AutoCompleteMask = False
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
        Me.txtObs.LabelText = "Observação: "
        Me.txtObs.LeftControl = 80
        Me.txtObs.LimpaQuandoZero = True
        Me.txtObs.Location = New System.Drawing.Point(6, 39)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 500
        Me.txtObs.MaxLength = 500
        Me.txtObs.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.ReadOnly = False
        Me.txtObs.ReadOnly_ = False
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(603, 110)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = ""
        Me.txtObs.TabIndex = 3
        Me.txtObs.TextValor = 0R
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = False
        Me.txtObs.UseWaitCursor = Nothing
        Me.txtObs.VlrMaxDecimais = CType(0, Short)
        Me.txtObs.VlrMaxTamanho = CType(0, Short)
        '
        'ckJuntaMedica
        '
        Me.ckJuntaMedica.AutoSize = True
        Me.ckJuntaMedica.Location = New System.Drawing.Point(103, 16)
        Me.ckJuntaMedica.Name = "ckJuntaMedica"
        Me.ckJuntaMedica.Size = New System.Drawing.Size(138, 17)
        Me.ckJuntaMedica.TabIndex = 2
        Me.ckJuntaMedica.Text = "Junta Médica CALMETEC"
        Me.ckJuntaMedica.UseVisualStyleBackColor = True
        '
        'ckRecolhimento
        '
        Me.ckRecolhimento.AutoSize = True
        Me.ckRecolhimento.Checked = True
        Me.ckRecolhimento.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRecolhimento.Location = New System.Drawing.Point(6, 16)
        Me.ckRecolhimento.Name = "ckRecolhimento"
        Me.ckRecolhimento.Size = New System.Drawing.Size(91, 17)
        Me.ckRecolhimento.TabIndex = 1
        Me.ckRecolhimento.Text = "Recolhimento"
        Me.ckRecolhimento.UseVisualStyleBackColor = True
        '
        'grpPena
        '
        Me.grpPena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpPena.Controls.Add(Me.txtTexto)
        Me.grpPena.Controls.Add(Me.prNotificaCondutor)
        Me.grpPena.Controls.Add(Me.ucpPenaAdm)
        Me.grpPena.Location = New System.Drawing.Point(6, 6)
        Me.grpPena.Name = "grpPena"
        Me.grpPena.Size = New System.Drawing.Size(644, 419)
        Me.grpPena.TabIndex = 3
        Me.grpPena.TabStop = False
        Me.grpPena.Text = "Pena"
        '
        'txtTexto
        '
        Me.txtTexto.AccessibleRole = Nothing
        Me.txtTexto.AceitaAcentos = False
        Me.txtTexto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTexto.AutoCompleteMask = False
        Me.txtTexto.AutoScrollMargin = Nothing
        Me.txtTexto.AutoScrollMinSize = Nothing
        Me.txtTexto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTexto.BackColor = System.Drawing.Color.Transparent
        Me.txtTexto.BackgroundImage = Nothing
        Me.txtTexto.BackgroundImageLayout = Nothing
        Me.txtTexto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTexto.BorderStyle = Nothing
        Me.txtTexto.CausesValidation = Nothing
        Me.txtTexto.ComMascara = False
        Me.txtTexto.LabelText = "Texto:"
        Me.txtTexto.LeftControl = 80
        Me.txtTexto.LimpaQuandoZero = True
        Me.txtTexto.Location = New System.Drawing.Point(6, 266)
        Me.txtTexto.Mask = ""
        Me.txtTexto.MaxLenght = 0
        Me.txtTexto.MaxLength = 0
        Me.txtTexto.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtTexto.Multiline = True
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.NoBorderReadOnly = False
        Me.txtTexto.ReadOnly = False
        Me.txtTexto.ReadOnly_ = False
        Me.txtTexto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTexto.SelectedText = ""
        Me.txtTexto.SelectionLength = 0
        Me.txtTexto.SelectionStart = 0
        Me.txtTexto.Size = New System.Drawing.Size(620, 64)
        Me.txtTexto.SomenteMaiusculas = False
        Me.txtTexto.TabelaAceitos = ""
        Me.txtTexto.TabelaNaoAceitos = ""
        Me.txtTexto.TabIndex = 2
        Me.txtTexto.TextValor = 0R
        Me.txtTexto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTexto.UsarAceitosNaoAceitos = False
        Me.txtTexto.UseWaitCursor = Nothing
        Me.txtTexto.Visible = False
        Me.txtTexto.VlrMaxDecimais = CType(0, Short)
        Me.txtTexto.VlrMaxTamanho = CType(0, Short)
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
        Me.prNotificaCondutor.LeftControl = 140
        Me.prNotificaCondutor.LimpaQuandoZero = True
        Me.prNotificaCondutor.Location = New System.Drawing.Point(47, 363)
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
        Me.prNotificaCondutor.Size = New System.Drawing.Size(304, 20)
        Me.prNotificaCondutor.SomenteMaiusculas = False
        Me.prNotificaCondutor.TabelaAceitos = ""
        Me.prNotificaCondutor.TabelaNaoAceitos = ""
        Me.prNotificaCondutor.TabIndex = 55
        Me.prNotificaCondutor.TextValor = 0R
        Me.prNotificaCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNotificaCondutor.UsarAceitosNaoAceitos = False
        Me.prNotificaCondutor.UseWaitCursor = Nothing
        Me.prNotificaCondutor.Visible = False
        Me.prNotificaCondutor.VlrMaxDecimais = CType(0, Short)
        Me.prNotificaCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'ucpPenaAdm
        '
        Me.ucpPenaAdm.DefaultExigePagto = False
        Me.ucpPenaAdm.Location = New System.Drawing.Point(6, 19)
        Me.ucpPenaAdm.Name = "ucpPenaAdm"
        Me.ucpPenaAdm.ReadOnly = False
        Me.ucpPenaAdm.ShowPagamentos = True
        Me.ucpPenaAdm.Size = New System.Drawing.Size(514, 383)
        Me.ucpPenaAdm.TabIndex = 0
        '
        'ucAdministrativa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 1024)
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.TabControl)
        Me.MinimumSize = New System.Drawing.Size(647, 514)
        Me.Name = "frmAdministrativa"
        Me.Size = New System.Drawing.Size(678, 605)
        Me.TabControl.ResumeLayout(False)
        Me.TabOrigem.ResumeLayout(False)
        Me.grpBeneficioPrev.ResumeLayout(False)
        Me.grpDatas.ResumeLayout(False)
        Me.grpDatas.PerformLayout()
        Me.grpOrigemMedida.ResumeLayout(False)
        Me.TabMedida.ResumeLayout(False)
        Me.grpObservacoes.ResumeLayout(False)
        Me.grpObservacoes.PerformLayout()
        Me.grpPena.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabOrigem As System.Windows.Forms.TabPage
    Friend WithEvents TabMedida As System.Windows.Forms.TabPage
    Friend WithEvents grpObservacoes As System.Windows.Forms.GroupBox
    Friend WithEvents txtObs As JalsaRia.prTextBox
    Friend WithEvents ckJuntaMedica As System.Windows.Forms.CheckBox
    Friend WithEvents ckRecolhimento As System.Windows.Forms.CheckBox
    Friend WithEvents grpPena As System.Windows.Forms.GroupBox
    Friend WithEvents txtTexto As JalsaRia.prTextBox
    Friend WithEvents prNotificaCondutor As JalsaRia.prTextBox
    Friend WithEvents ucpPenaAdm As PRILAREN.ucPenaCNH
    Friend WithEvents grpOrigemMedida As System.Windows.Forms.GroupBox
    Friend WithEvents btnOrgaoOficial As JalsaRia.prButton
    Friend WithEvents cbTipOrgao As JalsaRia.prCombo
    Friend WithEvents txtNroDocumento As JalsaRia.prTextBox
    Friend WithEvents cbTipoDocumento As JalsaRia.prCombo
    Friend WithEvents cbOrigem As JalsaRia.prCombo
    Friend WithEvents cbOrgaoOficial As JalsaRia.prCombo
    Friend WithEvents txtNumeroProtocolo As JalsaRia.prTextBox
    Friend WithEvents grpBeneficioPrev As System.Windows.Forms.GroupBox
    Friend WithEvents grpDatas As System.Windows.Forms.GroupBox
    Friend WithEvents txtBeneficioDias As JalsaRia.prTextBox
    Friend WithEvents dtBeneficioCessacao As JalsaRia.prDataHora
    Friend WithEvents dtBeneficioConcessao As JalsaRia.prDataHora
    Friend WithEvents cboBeneficioTipo As JalsaRia.prCombo
    Friend WithEvents ckBeneficioNaoRequer As System.Windows.Forms.CheckBox
    Friend WithEvents cbEmail As JalsaRia.prCombo

End Class
