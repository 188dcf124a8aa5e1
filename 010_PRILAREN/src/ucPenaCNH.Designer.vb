<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPenaCNH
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
        Me.gbxTipoPena = New System.Windows.Forms.GroupBox()
        Me.prTipoPena = New JalsaRia.prCombo()
        Me.gbxSuspensao = New System.Windows.Forms.GroupBox()
        Me.pnlPrazoD = New System.Windows.Forms.Panel()
        Me.lblPrazoPena = New System.Windows.Forms.Label()
        Me.pnlPrazoI = New System.Windows.Forms.Panel()
        Me.lblDia = New System.Windows.Forms.Label()
        Me.lblMes = New System.Windows.Forms.Label()
        Me.lblAnos = New System.Windows.Forms.Label()
        Me.prQtdDia = New JalsaRia.prTextBox()
        Me.prQtdMes = New JalsaRia.prTextBox()
        Me.prQtdAno = New JalsaRia.prTextBox()
        Me.optIndeterminado = New System.Windows.Forms.RadioButton()
        Me.optDeterminado = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbxExameAula = New System.Windows.Forms.GroupBox()
        Me.gbxAula = New System.Windows.Forms.GroupBox()
        Me.lblAula4R = New System.Windows.Forms.Label()
        Me.lblAula2R = New System.Windows.Forms.Label()
        Me.lblReciclagem = New System.Windows.Forms.Label()
        Me.prReciclagem = New JalsaRia.prCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkAulaPrat4R = New System.Windows.Forms.CheckBox()
        Me.chkAulaPrat2R = New System.Windows.Forms.CheckBox()
        Me.gbxExame = New System.Windows.Forms.GroupBox()
        Me.PrPagtoPratico4Rodas = New JalsaRia.prCombo()
        Me.PrPagtoPratico2Rodas = New JalsaRia.prCombo()
        Me.PrPagtoTeorico = New JalsaRia.prCombo()
        Me.PrPagtoPsicologico = New JalsaRia.prCombo()
        Me.PrPagtoMedico = New JalsaRia.prCombo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkExPrat4R = New System.Windows.Forms.CheckBox()
        Me.chkExPrat2R = New System.Windows.Forms.CheckBox()
        Me.chkExTeorico = New System.Windows.Forms.CheckBox()
        Me.chkExPsico = New System.Windows.Forms.CheckBox()
        Me.chkExMedico = New System.Windows.Forms.CheckBox()
        Me.gbxTipoPena.SuspendLayout()
        Me.gbxSuspensao.SuspendLayout()
        Me.pnlPrazoD.SuspendLayout()
        Me.pnlPrazoI.SuspendLayout()
        Me.gbxExameAula.SuspendLayout()
        Me.gbxAula.SuspendLayout()
        Me.gbxExame.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxTipoPena
        '
        Me.gbxTipoPena.Controls.Add(Me.prTipoPena)
        Me.gbxTipoPena.Location = New System.Drawing.Point(3, 3)
        Me.gbxTipoPena.Name = "gbxTipoPena"
        Me.gbxTipoPena.Size = New System.Drawing.Size(508, 41)
        Me.gbxTipoPena.TabIndex = 1
        Me.gbxTipoPena.TabStop = False
        '
        'prTipoPena
        '
        Me.prTipoPena.AceitaAcentos = True
        Me.prTipoPena.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoPena.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoPena.ChaveHistorico = ""
        Me.prTipoPena.ColDelim = "|"
        Me.prTipoPena.DisplayMember = ""
        Me.prTipoPena.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoPena.LabelText = "Pena tipo:"
        Me.prTipoPena.LeftControl = 60
        Me.prTipoPena.ListIndex = -1
        Me.prTipoPena.Location = New System.Drawing.Point(7, 14)
        Me.prTipoPena.MaxLength = 0
        Me.prTipoPena.Name = "prTipoPena"
        Me.prTipoPena.ReadOnly = False
        Me.prTipoPena.ReadOnly_ = False
        Me.prTipoPena.SelectedIndex = -1
        Me.prTipoPena.SelectedItem = Nothing
        Me.prTipoPena.SelectionLength = -1
        Me.prTipoPena.SelectionStart = -1
        Me.prTipoPena.Size = New System.Drawing.Size(231, 21)
        Me.prTipoPena.SomenteMaiusculas = False
        Me.prTipoPena.Sorted = False
        Me.prTipoPena.TabIndex = 1
        Me.prTipoPena.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTipoPena.UsarHistorico = False
        Me.prTipoPena.Value = Nothing
        Me.prTipoPena.ValueCol = 1
        Me.prTipoPena.ValueMember = ""
        '
        'gbxSuspensao
        '
        Me.gbxSuspensao.Controls.Add(Me.pnlPrazoD)
        Me.gbxSuspensao.Controls.Add(Me.pnlPrazoI)
        Me.gbxSuspensao.Controls.Add(Me.optIndeterminado)
        Me.gbxSuspensao.Controls.Add(Me.optDeterminado)
        Me.gbxSuspensao.Controls.Add(Me.Label1)
        Me.gbxSuspensao.Location = New System.Drawing.Point(3, 50)
        Me.gbxSuspensao.Name = "gbxSuspensao"
        Me.gbxSuspensao.Size = New System.Drawing.Size(508, 58)
        Me.gbxSuspensao.TabIndex = 3
        Me.gbxSuspensao.TabStop = False
        Me.gbxSuspensao.Text = "Suspensão"
        '
        'pnlPrazoD
        '
        Me.pnlPrazoD.BackColor = System.Drawing.Color.Transparent
        Me.pnlPrazoD.Controls.Add(Me.lblPrazoPena)
        Me.pnlPrazoD.Location = New System.Drawing.Point(196, 13)
        Me.pnlPrazoD.Name = "pnlPrazoD"
        Me.pnlPrazoD.Size = New System.Drawing.Size(283, 20)
        Me.pnlPrazoD.TabIndex = 65
        '
        'lblPrazoPena
        '
        Me.lblPrazoPena.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblPrazoPena.Location = New System.Drawing.Point(0, 2)
        Me.lblPrazoPena.Name = "lblPrazoPena"
        Me.lblPrazoPena.Size = New System.Drawing.Size(283, 15)
        Me.lblPrazoPena.TabIndex = 1
        '
        'pnlPrazoI
        '
        Me.pnlPrazoI.BackColor = System.Drawing.Color.Transparent
        Me.pnlPrazoI.Controls.Add(Me.lblDia)
        Me.pnlPrazoI.Controls.Add(Me.lblMes)
        Me.pnlPrazoI.Controls.Add(Me.lblAnos)
        Me.pnlPrazoI.Controls.Add(Me.prQtdDia)
        Me.pnlPrazoI.Controls.Add(Me.prQtdMes)
        Me.pnlPrazoI.Controls.Add(Me.prQtdAno)
        Me.pnlPrazoI.Location = New System.Drawing.Point(196, 13)
        Me.pnlPrazoI.Name = "pnlPrazoI"
        Me.pnlPrazoI.Size = New System.Drawing.Size(283, 20)
        Me.pnlPrazoI.TabIndex = 64
        '
        'lblDia
        '
        Me.lblDia.AutoSize = True
        Me.lblDia.Location = New System.Drawing.Point(221, 4)
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Size = New System.Drawing.Size(32, 13)
        Me.lblDia.TabIndex = 69
        Me.lblDia.Text = "dia(s)"
        '
        'lblMes
        '
        Me.lblMes.AutoSize = True
        Me.lblMes.Location = New System.Drawing.Point(121, 4)
        Me.lblMes.Name = "lblMes"
        Me.lblMes.Size = New System.Drawing.Size(43, 13)
        Me.lblMes.TabIndex = 68
        Me.lblMes.Text = "mês(es)"
        '
        'lblAnos
        '
        Me.lblAnos.AutoSize = True
        Me.lblAnos.Location = New System.Drawing.Point(38, 4)
        Me.lblAnos.Name = "lblAnos"
        Me.lblAnos.Size = New System.Drawing.Size(36, 13)
        Me.lblAnos.TabIndex = 67
        Me.lblAnos.Text = "ano(s)"
        '
        'prQtdDia
        '
        Me.prQtdDia.AccessibleRole = Nothing
        Me.prQtdDia.AceitaAcentos = False
        Me.prQtdDia.AutoCompleteMask = False
        Me.prQtdDia.AutoScrollMargin = Nothing
        Me.prQtdDia.AutoScrollMinSize = Nothing
        Me.prQtdDia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prQtdDia.BackColor = System.Drawing.Color.Transparent
        Me.prQtdDia.BackgroundImage = Nothing
        Me.prQtdDia.BackgroundImageLayout = Nothing
        Me.prQtdDia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdDia.BorderStyle = Nothing
        Me.prQtdDia.CausesValidation = Nothing
        Me.prQtdDia.ComMascara = False
        Me.prQtdDia.LabelText = ""
        Me.prQtdDia.LeftControl = 0
        Me.prQtdDia.LimpaQuandoZero = True
        Me.prQtdDia.Location = New System.Drawing.Point(183, 0)
        Me.prQtdDia.Mask = ""
        Me.prQtdDia.MaxLenght = 0
        Me.prQtdDia.MaxLength = 0
        Me.prQtdDia.MinimumSize = New System.Drawing.Size(0, 20)
        Me.prQtdDia.Multiline = False
        Me.prQtdDia.Name = "prQtdDia"
        Me.prQtdDia.NoBorderReadOnly = False
        Me.prQtdDia.ReadOnly = False
        Me.prQtdDia.ReadOnly_ = False
        Me.prQtdDia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdDia.SelectedText = ""
        Me.prQtdDia.SelectionLength = 0
        Me.prQtdDia.SelectionStart = 0
        Me.prQtdDia.Size = New System.Drawing.Size(32, 20)
        Me.prQtdDia.SomenteMaiusculas = False
        Me.prQtdDia.TabelaAceitos = ""
        Me.prQtdDia.TabelaNaoAceitos = ""
        Me.prQtdDia.TabIndex = 6
        Me.prQtdDia.Text = "0"
        Me.prQtdDia.TextValor = 0.0R
        Me.prQtdDia.Tipo = JalsaRia.prTextBase.enTipo.NumericoComDecimais
        Me.prQtdDia.UsarAceitosNaoAceitos = False
        Me.prQtdDia.UseWaitCursor = Nothing
        Me.prQtdDia.VlrMaxDecimais = CType(0, Short)
        Me.prQtdDia.VlrMaxTamanho = CType(0, Short)
        '
        'prQtdMes
        '
        Me.prQtdMes.AccessibleRole = Nothing
        Me.prQtdMes.AceitaAcentos = False
        Me.prQtdMes.AutoCompleteMask = False
        Me.prQtdMes.AutoScrollMargin = Nothing
        Me.prQtdMes.AutoScrollMinSize = Nothing
        Me.prQtdMes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prQtdMes.BackColor = System.Drawing.Color.Transparent
        Me.prQtdMes.BackgroundImage = Nothing
        Me.prQtdMes.BackgroundImageLayout = Nothing
        Me.prQtdMes.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdMes.BorderStyle = Nothing
        Me.prQtdMes.CausesValidation = Nothing
        Me.prQtdMes.ComMascara = False
        Me.prQtdMes.LabelText = ""
        Me.prQtdMes.LeftControl = 0
        Me.prQtdMes.LimpaQuandoZero = True
        Me.prQtdMes.Location = New System.Drawing.Point(83, 0)
        Me.prQtdMes.Mask = ""
        Me.prQtdMes.MaxLenght = 0
        Me.prQtdMes.MaxLength = 0
        Me.prQtdMes.MinimumSize = New System.Drawing.Size(0, 20)
        Me.prQtdMes.Multiline = False
        Me.prQtdMes.Name = "prQtdMes"
        Me.prQtdMes.NoBorderReadOnly = False
        Me.prQtdMes.ReadOnly = False
        Me.prQtdMes.ReadOnly_ = False
        Me.prQtdMes.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdMes.SelectedText = ""
        Me.prQtdMes.SelectionLength = 0
        Me.prQtdMes.SelectionStart = 0
        Me.prQtdMes.Size = New System.Drawing.Size(32, 20)
        Me.prQtdMes.SomenteMaiusculas = False
        Me.prQtdMes.TabelaAceitos = ""
        Me.prQtdMes.TabelaNaoAceitos = ""
        Me.prQtdMes.TabIndex = 5
        Me.prQtdMes.Text = "0"
        Me.prQtdMes.TextValor = 0.0R
        Me.prQtdMes.Tipo = JalsaRia.prTextBase.enTipo.NumericoComDecimais
        Me.prQtdMes.UsarAceitosNaoAceitos = False
        Me.prQtdMes.UseWaitCursor = Nothing
        Me.prQtdMes.VlrMaxDecimais = CType(0, Short)
        Me.prQtdMes.VlrMaxTamanho = CType(0, Short)
        '
        'prQtdAno
        '
        Me.prQtdAno.AccessibleRole = Nothing
        Me.prQtdAno.AceitaAcentos = False
        Me.prQtdAno.AutoCompleteMask = False
        Me.prQtdAno.AutoScrollMargin = Nothing
        Me.prQtdAno.AutoScrollMinSize = Nothing
        Me.prQtdAno.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prQtdAno.BackColor = System.Drawing.Color.Transparent
        Me.prQtdAno.BackgroundImage = Nothing
        Me.prQtdAno.BackgroundImageLayout = Nothing
        Me.prQtdAno.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdAno.BorderStyle = Nothing
        Me.prQtdAno.CausesValidation = Nothing
        Me.prQtdAno.ComMascara = False
        Me.prQtdAno.LabelText = ""
        Me.prQtdAno.LeftControl = 0
        Me.prQtdAno.LimpaQuandoZero = True
        Me.prQtdAno.Location = New System.Drawing.Point(0, 0)
        Me.prQtdAno.Mask = ""
        Me.prQtdAno.MaxLenght = 0
        Me.prQtdAno.MaxLength = 0
        Me.prQtdAno.MinimumSize = New System.Drawing.Size(0, 20)
        Me.prQtdAno.Multiline = False
        Me.prQtdAno.Name = "prQtdAno"
        Me.prQtdAno.NoBorderReadOnly = False
        Me.prQtdAno.ReadOnly = False
        Me.prQtdAno.ReadOnly_ = False
        Me.prQtdAno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdAno.SelectedText = ""
        Me.prQtdAno.SelectionLength = 0
        Me.prQtdAno.SelectionStart = 0
        Me.prQtdAno.Size = New System.Drawing.Size(32, 20)
        Me.prQtdAno.SomenteMaiusculas = False
        Me.prQtdAno.TabelaAceitos = ""
        Me.prQtdAno.TabelaNaoAceitos = ""
        Me.prQtdAno.TabIndex = 4
        Me.prQtdAno.Text = "0"
        Me.prQtdAno.TextValor = 0.0R
        Me.prQtdAno.Tipo = JalsaRia.prTextBase.enTipo.NumericoComDecimais
        Me.prQtdAno.UsarAceitosNaoAceitos = False
        Me.prQtdAno.UseWaitCursor = Nothing
        Me.prQtdAno.VlrMaxDecimais = CType(0, Short)
        Me.prQtdAno.VlrMaxTamanho = CType(0, Short)
        '
        'optIndeterminado
        '
        Me.optIndeterminado.AutoSize = True
        Me.optIndeterminado.Location = New System.Drawing.Point(105, 38)
        Me.optIndeterminado.Name = "optIndeterminado"
        Me.optIndeterminado.Size = New System.Drawing.Size(92, 17)
        Me.optIndeterminado.TabIndex = 7
        Me.optIndeterminado.Text = "Indeterminado"
        Me.optIndeterminado.UseVisualStyleBackColor = True
        '
        'optDeterminado
        '
        Me.optDeterminado.AutoSize = True
        Me.optDeterminado.Location = New System.Drawing.Point(105, 15)
        Me.optDeterminado.Name = "optDeterminado"
        Me.optDeterminado.Size = New System.Drawing.Size(85, 17)
        Me.optDeterminado.TabIndex = 3
        Me.optDeterminado.Text = "Determinado"
        Me.optDeterminado.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Prazo Suspensão:"
        '
        'gbxExameAula
        '
        Me.gbxExameAula.Controls.Add(Me.gbxAula)
        Me.gbxExameAula.Controls.Add(Me.gbxExame)
        Me.gbxExameAula.Location = New System.Drawing.Point(3, 114)
        Me.gbxExameAula.Name = "gbxExameAula"
        Me.gbxExameAula.Size = New System.Drawing.Size(508, 264)
        Me.gbxExameAula.TabIndex = 9
        Me.gbxExameAula.TabStop = False
        '
        'gbxAula
        '
        Me.gbxAula.Controls.Add(Me.lblAula4R)
        Me.gbxAula.Controls.Add(Me.lblAula2R)
        Me.gbxAula.Controls.Add(Me.lblReciclagem)
        Me.gbxAula.Controls.Add(Me.prReciclagem)
        Me.gbxAula.Controls.Add(Me.Label23)
        Me.gbxAula.Controls.Add(Me.chkAulaPrat4R)
        Me.gbxAula.Controls.Add(Me.chkAulaPrat2R)
        Me.gbxAula.Location = New System.Drawing.Point(9, 173)
        Me.gbxAula.Name = "gbxAula"
        Me.gbxAula.Size = New System.Drawing.Size(493, 75)
        Me.gbxAula.TabIndex = 16
        Me.gbxAula.TabStop = False
        Me.gbxAula.Text = "Curso"
        '
        'lblAula4R
        '
        Me.lblAula4R.AutoSize = True
        Me.lblAula4R.Location = New System.Drawing.Point(317, 52)
        Me.lblAula4R.Name = "lblAula4R"
        Me.lblAula4R.Size = New System.Drawing.Size(52, 13)
        Me.lblAula4R.TabIndex = 96
        Me.lblAula4R.Text = "lblAula4R"
        '
        'lblAula2R
        '
        Me.lblAula2R.AutoSize = True
        Me.lblAula2R.Location = New System.Drawing.Point(114, 52)
        Me.lblAula2R.Name = "lblAula2R"
        Me.lblAula2R.Size = New System.Drawing.Size(52, 13)
        Me.lblAula2R.TabIndex = 95
        Me.lblAula2R.Text = "lblAula2R"
        '
        'lblReciclagem
        '
        Me.lblReciclagem.AutoSize = True
        Me.lblReciclagem.Location = New System.Drawing.Point(200, 22)
        Me.lblReciclagem.Name = "lblReciclagem"
        Me.lblReciclagem.Size = New System.Drawing.Size(73, 13)
        Me.lblReciclagem.TabIndex = 94
        Me.lblReciclagem.Text = "lblReciclagem"
        '
        'prReciclagem
        '
        Me.prReciclagem.AceitaAcentos = True
        Me.prReciclagem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prReciclagem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prReciclagem.ChaveHistorico = ""
        Me.prReciclagem.ColDelim = "|"
        Me.prReciclagem.DisplayMember = ""
        Me.prReciclagem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prReciclagem.LabelText = "Reciclagem:"
        Me.prReciclagem.LeftControl = 66
        Me.prReciclagem.ListIndex = -1
        Me.prReciclagem.Location = New System.Drawing.Point(6, 19)
        Me.prReciclagem.MaxLength = 0
        Me.prReciclagem.Name = "prReciclagem"
        Me.prReciclagem.ReadOnly = False
        Me.prReciclagem.ReadOnly_ = False
        Me.prReciclagem.SelectedIndex = -1
        Me.prReciclagem.SelectedItem = Nothing
        Me.prReciclagem.SelectionLength = -1
        Me.prReciclagem.SelectionStart = -1
        Me.prReciclagem.Size = New System.Drawing.Size(191, 21)
        Me.prReciclagem.SomenteMaiusculas = False
        Me.prReciclagem.Sorted = False
        Me.prReciclagem.TabIndex = 17
        Me.prReciclagem.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prReciclagem.UsarHistorico = False
        Me.prReciclagem.Value = Nothing
        Me.prReciclagem.ValueCol = 1
        Me.prReciclagem.ValueMember = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(211, -149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 13)
        Me.Label23.TabIndex = 93
        Me.Label23.Text = "Pagamento:"
        '
        'chkAulaPrat4R
        '
        Me.chkAulaPrat4R.AutoSize = True
        Me.chkAulaPrat4R.Location = New System.Drawing.Point(209, 51)
        Me.chkAulaPrat4R.Name = "chkAulaPrat4R"
        Me.chkAulaPrat4R.Size = New System.Drawing.Size(102, 17)
        Me.chkAulaPrat4R.TabIndex = 19
        Me.chkAulaPrat4R.Text = "Prática 4 Rodas"
        Me.chkAulaPrat4R.UseVisualStyleBackColor = True
        '
        'chkAulaPrat2R
        '
        Me.chkAulaPrat2R.AutoSize = True
        Me.chkAulaPrat2R.Location = New System.Drawing.Point(6, 51)
        Me.chkAulaPrat2R.Name = "chkAulaPrat2R"
        Me.chkAulaPrat2R.Size = New System.Drawing.Size(102, 17)
        Me.chkAulaPrat2R.TabIndex = 18
        Me.chkAulaPrat2R.Text = "Prática 2 Rodas"
        Me.chkAulaPrat2R.UseVisualStyleBackColor = True
        '
        'gbxExame
        '
        Me.gbxExame.Controls.Add(Me.PrPagtoPratico4Rodas)
        Me.gbxExame.Controls.Add(Me.PrPagtoPratico2Rodas)
        Me.gbxExame.Controls.Add(Me.PrPagtoTeorico)
        Me.gbxExame.Controls.Add(Me.PrPagtoPsicologico)
        Me.gbxExame.Controls.Add(Me.PrPagtoMedico)
        Me.gbxExame.Controls.Add(Me.Label14)
        Me.gbxExame.Controls.Add(Me.chkExPrat4R)
        Me.gbxExame.Controls.Add(Me.chkExPrat2R)
        Me.gbxExame.Controls.Add(Me.chkExTeorico)
        Me.gbxExame.Controls.Add(Me.chkExPsico)
        Me.gbxExame.Controls.Add(Me.chkExMedico)
        Me.gbxExame.Location = New System.Drawing.Point(9, 10)
        Me.gbxExame.Name = "gbxExame"
        Me.gbxExame.Size = New System.Drawing.Size(493, 157)
        Me.gbxExame.TabIndex = 10
        Me.gbxExame.TabStop = False
        Me.gbxExame.Text = "Exame"
        '
        'PrPagtoPratico4Rodas
        '
        Me.PrPagtoPratico4Rodas.AceitaAcentos = True
        Me.PrPagtoPratico4Rodas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrPagtoPratico4Rodas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrPagtoPratico4Rodas.ChaveHistorico = ""
        Me.PrPagtoPratico4Rodas.ColDelim = "|"
        Me.PrPagtoPratico4Rodas.DisplayMember = ""
        Me.PrPagtoPratico4Rodas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrPagtoPratico4Rodas.Enabled = False
        Me.PrPagtoPratico4Rodas.LabelText = "Pagamento:"
        Me.PrPagtoPratico4Rodas.LeftControl = 80
        Me.PrPagtoPratico4Rodas.ListIndex = -1
        Me.PrPagtoPratico4Rodas.Location = New System.Drawing.Point(270, 125)
        Me.PrPagtoPratico4Rodas.MaxLength = 0
        Me.PrPagtoPratico4Rodas.Name = "PrPagtoPratico4Rodas"
        Me.PrPagtoPratico4Rodas.ReadOnly = False
        Me.PrPagtoPratico4Rodas.ReadOnly_ = False
        Me.PrPagtoPratico4Rodas.SelectedIndex = -1
        Me.PrPagtoPratico4Rodas.SelectedItem = Nothing
        Me.PrPagtoPratico4Rodas.SelectionLength = -1
        Me.PrPagtoPratico4Rodas.SelectionStart = -1
        Me.PrPagtoPratico4Rodas.Size = New System.Drawing.Size(193, 21)
        Me.PrPagtoPratico4Rodas.SomenteMaiusculas = False
        Me.PrPagtoPratico4Rodas.Sorted = False
        Me.PrPagtoPratico4Rodas.TabIndex = 98
        Me.PrPagtoPratico4Rodas.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrPagtoPratico4Rodas.UsarHistorico = False
        Me.PrPagtoPratico4Rodas.Value = Nothing
        Me.PrPagtoPratico4Rodas.ValueCol = 1
        Me.PrPagtoPratico4Rodas.ValueMember = ""
        '
        'PrPagtoPratico2Rodas
        '
        Me.PrPagtoPratico2Rodas.AceitaAcentos = True
        Me.PrPagtoPratico2Rodas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrPagtoPratico2Rodas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrPagtoPratico2Rodas.ChaveHistorico = ""
        Me.PrPagtoPratico2Rodas.ColDelim = "|"
        Me.PrPagtoPratico2Rodas.DisplayMember = ""
        Me.PrPagtoPratico2Rodas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrPagtoPratico2Rodas.Enabled = False
        Me.PrPagtoPratico2Rodas.LabelText = "Pagamento:"
        Me.PrPagtoPratico2Rodas.LeftControl = 80
        Me.PrPagtoPratico2Rodas.ListIndex = -1
        Me.PrPagtoPratico2Rodas.Location = New System.Drawing.Point(270, 101)
        Me.PrPagtoPratico2Rodas.MaxLength = 0
        Me.PrPagtoPratico2Rodas.Name = "PrPagtoPratico2Rodas"
        Me.PrPagtoPratico2Rodas.ReadOnly = False
        Me.PrPagtoPratico2Rodas.ReadOnly_ = False
        Me.PrPagtoPratico2Rodas.SelectedIndex = -1
        Me.PrPagtoPratico2Rodas.SelectedItem = Nothing
        Me.PrPagtoPratico2Rodas.SelectionLength = -1
        Me.PrPagtoPratico2Rodas.SelectionStart = -1
        Me.PrPagtoPratico2Rodas.Size = New System.Drawing.Size(193, 21)
        Me.PrPagtoPratico2Rodas.SomenteMaiusculas = False
        Me.PrPagtoPratico2Rodas.Sorted = False
        Me.PrPagtoPratico2Rodas.TabIndex = 97
        Me.PrPagtoPratico2Rodas.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrPagtoPratico2Rodas.UsarHistorico = False
        Me.PrPagtoPratico2Rodas.Value = Nothing
        Me.PrPagtoPratico2Rodas.ValueCol = 1
        Me.PrPagtoPratico2Rodas.ValueMember = ""
        '
        'PrPagtoTeorico
        '
        Me.PrPagtoTeorico.AceitaAcentos = True
        Me.PrPagtoTeorico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrPagtoTeorico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrPagtoTeorico.ChaveHistorico = ""
        Me.PrPagtoTeorico.ColDelim = "|"
        Me.PrPagtoTeorico.DisplayMember = ""
        Me.PrPagtoTeorico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrPagtoTeorico.Enabled = False
        Me.PrPagtoTeorico.LabelText = "Pagamento:"
        Me.PrPagtoTeorico.LeftControl = 80
        Me.PrPagtoTeorico.ListIndex = -1
        Me.PrPagtoTeorico.Location = New System.Drawing.Point(270, 77)
        Me.PrPagtoTeorico.MaxLength = 0
        Me.PrPagtoTeorico.Name = "PrPagtoTeorico"
        Me.PrPagtoTeorico.ReadOnly = False
        Me.PrPagtoTeorico.ReadOnly_ = False
        Me.PrPagtoTeorico.SelectedIndex = -1
        Me.PrPagtoTeorico.SelectedItem = Nothing
        Me.PrPagtoTeorico.SelectionLength = -1
        Me.PrPagtoTeorico.SelectionStart = -1
        Me.PrPagtoTeorico.Size = New System.Drawing.Size(193, 21)
        Me.PrPagtoTeorico.SomenteMaiusculas = False
        Me.PrPagtoTeorico.Sorted = False
        Me.PrPagtoTeorico.TabIndex = 96
        Me.PrPagtoTeorico.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrPagtoTeorico.UsarHistorico = False
        Me.PrPagtoTeorico.Value = Nothing
        Me.PrPagtoTeorico.ValueCol = 1
        Me.PrPagtoTeorico.ValueMember = ""
        '
        'PrPagtoPsicologico
        '
        Me.PrPagtoPsicologico.AceitaAcentos = True
        Me.PrPagtoPsicologico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrPagtoPsicologico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrPagtoPsicologico.ChaveHistorico = ""
        Me.PrPagtoPsicologico.ColDelim = "|"
        Me.PrPagtoPsicologico.DisplayMember = ""
        Me.PrPagtoPsicologico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrPagtoPsicologico.Enabled = False
        Me.PrPagtoPsicologico.LabelText = "Pagamento:"
        Me.PrPagtoPsicologico.LeftControl = 80
        Me.PrPagtoPsicologico.ListIndex = -1
        Me.PrPagtoPsicologico.Location = New System.Drawing.Point(270, 53)
        Me.PrPagtoPsicologico.MaxLength = 0
        Me.PrPagtoPsicologico.Name = "PrPagtoPsicologico"
        Me.PrPagtoPsicologico.ReadOnly = False
        Me.PrPagtoPsicologico.ReadOnly_ = False
        Me.PrPagtoPsicologico.SelectedIndex = -1
        Me.PrPagtoPsicologico.SelectedItem = Nothing
        Me.PrPagtoPsicologico.SelectionLength = -1
        Me.PrPagtoPsicologico.SelectionStart = -1
        Me.PrPagtoPsicologico.Size = New System.Drawing.Size(193, 21)
        Me.PrPagtoPsicologico.SomenteMaiusculas = False
        Me.PrPagtoPsicologico.Sorted = False
        Me.PrPagtoPsicologico.TabIndex = 95
        Me.PrPagtoPsicologico.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrPagtoPsicologico.UsarHistorico = False
        Me.PrPagtoPsicologico.Value = Nothing
        Me.PrPagtoPsicologico.ValueCol = 1
        Me.PrPagtoPsicologico.ValueMember = ""
        '
        'PrPagtoMedico
        '
        Me.PrPagtoMedico.AceitaAcentos = True
        Me.PrPagtoMedico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrPagtoMedico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrPagtoMedico.ChaveHistorico = ""
        Me.PrPagtoMedico.ColDelim = "|"
        Me.PrPagtoMedico.DisplayMember = ""
        Me.PrPagtoMedico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrPagtoMedico.Enabled = False
        Me.PrPagtoMedico.LabelText = "Pagamento:"
        Me.PrPagtoMedico.LeftControl = 80
        Me.PrPagtoMedico.ListIndex = -1
        Me.PrPagtoMedico.Location = New System.Drawing.Point(270, 29)
        Me.PrPagtoMedico.MaxLength = 0
        Me.PrPagtoMedico.Name = "PrPagtoMedico"
        Me.PrPagtoMedico.ReadOnly = False
        Me.PrPagtoMedico.ReadOnly_ = False
        Me.PrPagtoMedico.SelectedIndex = -1
        Me.PrPagtoMedico.SelectedItem = Nothing
        Me.PrPagtoMedico.SelectionLength = -1
        Me.PrPagtoMedico.SelectionStart = -1
        Me.PrPagtoMedico.Size = New System.Drawing.Size(193, 21)
        Me.PrPagtoMedico.SomenteMaiusculas = False
        Me.PrPagtoMedico.Sorted = False
        Me.PrPagtoMedico.TabIndex = 94
        Me.PrPagtoMedico.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.PrPagtoMedico.UsarHistorico = False
        Me.PrPagtoMedico.Value = Nothing
        Me.PrPagtoMedico.ValueCol = 1
        Me.PrPagtoMedico.ValueMember = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(211, -149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 13)
        Me.Label14.TabIndex = 93
        Me.Label14.Text = "Pagamento:"
        '
        'chkExPrat4R
        '
        Me.chkExPrat4R.AutoSize = True
        Me.chkExPrat4R.Location = New System.Drawing.Point(10, 125)
        Me.chkExPrat4R.Name = "chkExPrat4R"
        Me.chkExPrat4R.Size = New System.Drawing.Size(102, 17)
        Me.chkExPrat4R.TabIndex = 15
        Me.chkExPrat4R.Text = "Prático 4 Rodas"
        Me.chkExPrat4R.UseVisualStyleBackColor = True
        '
        'chkExPrat2R
        '
        Me.chkExPrat2R.AutoSize = True
        Me.chkExPrat2R.Location = New System.Drawing.Point(10, 102)
        Me.chkExPrat2R.Name = "chkExPrat2R"
        Me.chkExPrat2R.Size = New System.Drawing.Size(102, 17)
        Me.chkExPrat2R.TabIndex = 14
        Me.chkExPrat2R.Text = "Prático 2 Rodas"
        Me.chkExPrat2R.UseVisualStyleBackColor = True
        '
        'chkExTeorico
        '
        Me.chkExTeorico.AutoSize = True
        Me.chkExTeorico.Location = New System.Drawing.Point(10, 79)
        Me.chkExTeorico.Name = "chkExTeorico"
        Me.chkExTeorico.Size = New System.Drawing.Size(62, 17)
        Me.chkExTeorico.TabIndex = 13
        Me.chkExTeorico.Text = "Teórico"
        Me.chkExTeorico.UseVisualStyleBackColor = True
        '
        'chkExPsico
        '
        Me.chkExPsico.AutoSize = True
        Me.chkExPsico.Location = New System.Drawing.Point(10, 56)
        Me.chkExPsico.Name = "chkExPsico"
        Me.chkExPsico.Size = New System.Drawing.Size(80, 17)
        Me.chkExPsico.TabIndex = 12
        Me.chkExPsico.Text = "Psicológico"
        Me.chkExPsico.UseVisualStyleBackColor = True
        '
        'chkExMedico
        '
        Me.chkExMedico.AutoSize = True
        Me.chkExMedico.Location = New System.Drawing.Point(10, 33)
        Me.chkExMedico.Name = "chkExMedico"
        Me.chkExMedico.Size = New System.Drawing.Size(61, 17)
        Me.chkExMedico.TabIndex = 11
        Me.chkExMedico.Text = "Médico"
        Me.chkExMedico.UseVisualStyleBackColor = True
        '
        'ucPenaCNH
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.gbxExameAula)
        Me.Controls.Add(Me.gbxSuspensao)
        Me.Controls.Add(Me.gbxTipoPena)
        Me.Name = "ucPenaCNH"
        Me.Size = New System.Drawing.Size(514, 372)
        Me.gbxTipoPena.ResumeLayout(False)
        Me.gbxSuspensao.ResumeLayout(False)
        Me.gbxSuspensao.PerformLayout()
        Me.pnlPrazoD.ResumeLayout(False)
        Me.pnlPrazoI.ResumeLayout(False)
        Me.pnlPrazoI.PerformLayout()
        Me.gbxExameAula.ResumeLayout(False)
        Me.gbxAula.ResumeLayout(False)
        Me.gbxAula.PerformLayout()
        Me.gbxExame.ResumeLayout(False)
        Me.gbxExame.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxTipoPena As System.Windows.Forms.GroupBox
    Friend WithEvents prTipoPena As JalsaRia.prCombo
    Friend WithEvents gbxSuspensao As System.Windows.Forms.GroupBox
    Friend WithEvents pnlPrazoD As System.Windows.Forms.Panel
    Friend WithEvents pnlPrazoI As System.Windows.Forms.Panel
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents lblMes As System.Windows.Forms.Label
    Friend WithEvents lblAnos As System.Windows.Forms.Label
    Friend WithEvents prQtdDia As JalsaRia.prTextBox
    Friend WithEvents prQtdMes As JalsaRia.prTextBox
    Friend WithEvents prQtdAno As JalsaRia.prTextBox
    Friend WithEvents optIndeterminado As System.Windows.Forms.RadioButton
    Friend WithEvents optDeterminado As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbxExameAula As System.Windows.Forms.GroupBox
    Friend WithEvents gbxAula As System.Windows.Forms.GroupBox
    Friend WithEvents lblAula4R As System.Windows.Forms.Label
    Friend WithEvents lblAula2R As System.Windows.Forms.Label
    Friend WithEvents lblReciclagem As System.Windows.Forms.Label
    Friend WithEvents prReciclagem As JalsaRia.prCombo
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents chkAulaPrat4R As System.Windows.Forms.CheckBox
    Friend WithEvents chkAulaPrat2R As System.Windows.Forms.CheckBox
    Friend WithEvents gbxExame As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkExPrat4R As System.Windows.Forms.CheckBox
    Friend WithEvents chkExPrat2R As System.Windows.Forms.CheckBox
    Friend WithEvents chkExTeorico As System.Windows.Forms.CheckBox
    Friend WithEvents chkExPsico As System.Windows.Forms.CheckBox
    Friend WithEvents chkExMedico As System.Windows.Forms.CheckBox
    Friend WithEvents lblPrazoPena As System.Windows.Forms.Label
    Friend WithEvents PrPagtoPratico4Rodas As JalsaRia.prCombo
    Friend WithEvents PrPagtoPratico2Rodas As JalsaRia.prCombo
    Friend WithEvents PrPagtoTeorico As JalsaRia.prCombo
    Friend WithEvents PrPagtoPsicologico As JalsaRia.prCombo
    Friend WithEvents PrPagtoMedico As JalsaRia.prCombo

End Class
