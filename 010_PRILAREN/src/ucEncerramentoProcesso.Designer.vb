<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEncerramentoProcesso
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
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.txtNroProcesso = New JalsaRia.prTextBox
        Me.txtNroProtocolo = New JalsaRia.prTextBox
        Me.cboVara = New JalsaRia.prCombo
        Me.txtDataDoc = New JalsaRia.prTextBox
        Me.txtNroDoc = New JalsaRia.prTextBox
        Me.txtDataEnc = New JalsaRia.prTextBox
        Me.txtObs = New JalsaRia.prTextBox
        Me.cboTipoDoc = New JalsaRia.prCombo
        Me.cboMotEncerramento = New JalsaRia.prCombo
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.txtNroProcesso)
        Me.PrFrame1.Controls.Add(Me.txtNroProtocolo)
        Me.PrFrame1.Controls.Add(Me.cboVara)
        Me.PrFrame1.Controls.Add(Me.txtDataDoc)
        Me.PrFrame1.Controls.Add(Me.txtNroDoc)
        Me.PrFrame1.Controls.Add(Me.txtDataEnc)
        Me.PrFrame1.Controls.Add(Me.txtObs)
        Me.PrFrame1.Controls.Add(Me.cboTipoDoc)
        Me.PrFrame1.Controls.Add(Me.cboMotEncerramento)
        Me.PrFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrFrame1.Location = New System.Drawing.Point(0, 0)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(577, 305)
        Me.PrFrame1.TabIndex = 1
        '
        'txtNroProcesso
        '
        Me.txtNroProcesso.AccessibleRole = Nothing
        Me.txtNroProcesso.AceitaAcentos = False
        Me.txtNroProcesso.AutoScrollMargin = Nothing
        Me.txtNroProcesso.AutoScrollMinSize = Nothing
        Me.txtNroProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroProcesso.BackColor = System.Drawing.Color.Transparent
        Me.txtNroProcesso.BackgroundImage = Nothing
        Me.txtNroProcesso.BackgroundImageLayout = Nothing
        Me.txtNroProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroProcesso.BorderStyle = Nothing
        Me.txtNroProcesso.CausesValidation = Nothing
        Me.txtNroProcesso.ComMascara = False
        Me.txtNroProcesso.Enabled = False
        Me.txtNroProcesso.LabelText = "Nº Processo:"
        Me.txtNroProcesso.LeftControl = 140
        Me.txtNroProcesso.Location = New System.Drawing.Point(3, 243)
        Me.txtNroProcesso.Mask = ""
        Me.txtNroProcesso.MaxLenght = 27
        Me.txtNroProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroProcesso.Multiline = False
        Me.txtNroProcesso.Name = "txtNroProcesso"
        Me.txtNroProcesso.NoBorderReadOnly = False
        Me.txtNroProcesso.ReadOnly = False
        Me.txtNroProcesso.ReadOnly_ = False
        Me.txtNroProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroProcesso.SelectedText = ""
        Me.txtNroProcesso.SelectionLength = 0
        Me.txtNroProcesso.SelectionStart = 0
        Me.txtNroProcesso.Size = New System.Drawing.Size(314, 20)
        Me.txtNroProcesso.SomenteMaiusculas = False
        Me.txtNroProcesso.TabelaAceitos = ""
        Me.txtNroProcesso.TabelaNaoAceitos = ""
        Me.txtNroProcesso.TabIndex = 7
        Me.txtNroProcesso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroProcesso.UsarAceitosNaoAceitos = False
        Me.txtNroProcesso.UseWaitCursor = Nothing
        '
        'txtNroProtocolo
        '
        Me.txtNroProtocolo.AccessibleRole = Nothing
        Me.txtNroProtocolo.AceitaAcentos = False
        Me.txtNroProtocolo.AutoScrollMargin = Nothing
        Me.txtNroProtocolo.AutoScrollMinSize = Nothing
        Me.txtNroProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.txtNroProtocolo.BackgroundImage = Nothing
        Me.txtNroProtocolo.BackgroundImageLayout = Nothing
        Me.txtNroProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroProtocolo.BorderStyle = Nothing
        Me.txtNroProtocolo.CausesValidation = Nothing
        Me.txtNroProtocolo.ComMascara = False
        Me.txtNroProtocolo.Enabled = False
        Me.txtNroProtocolo.LabelText = "Nº Protocolo:"
        Me.txtNroProtocolo.LeftControl = 140
        Me.txtNroProtocolo.Location = New System.Drawing.Point(3, 269)
        Me.txtNroProtocolo.Mask = ""
        Me.txtNroProtocolo.MaxLenght = 13
        Me.txtNroProtocolo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroProtocolo.Multiline = False
        Me.txtNroProtocolo.Name = "txtNroProtocolo"
        Me.txtNroProtocolo.NoBorderReadOnly = False
        Me.txtNroProtocolo.ReadOnly = False
        Me.txtNroProtocolo.ReadOnly_ = False
        Me.txtNroProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroProtocolo.SelectedText = ""
        Me.txtNroProtocolo.SelectionLength = 0
        Me.txtNroProtocolo.SelectionStart = 0
        Me.txtNroProtocolo.Size = New System.Drawing.Size(248, 20)
        Me.txtNroProtocolo.SomenteMaiusculas = False
        Me.txtNroProtocolo.TabelaAceitos = ""
        Me.txtNroProtocolo.TabelaNaoAceitos = ""
        Me.txtNroProtocolo.TabIndex = 8
        Me.txtNroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtNroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNroProtocolo.UseWaitCursor = Nothing
        '
        'cboVara
        '
        Me.cboVara.AceitaAcentos = True
        Me.cboVara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVara.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboVara.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboVara.ChaveHistorico = ""
        Me.cboVara.ColDelim = "|"
        Me.cboVara.DisplayMember = ""
        Me.cboVara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVara.Enabled = False
        Me.cboVara.LabelText = "Vara Judicial:"
        Me.cboVara.LeftControl = 140
        Me.cboVara.ListIndex = -1
        Me.cboVara.Location = New System.Drawing.Point(3, 216)
        Me.cboVara.MaxLength = 0
        Me.cboVara.Name = "cboVara"
        Me.cboVara.ReadOnly = False
        Me.cboVara.ReadOnly_ = False
        Me.cboVara.SelectedIndex = -1
        Me.cboVara.SelectedItem = Nothing
        Me.cboVara.SelectionLength = -1
        Me.cboVara.SelectionStart = -1
        Me.cboVara.Size = New System.Drawing.Size(552, 21)
        Me.cboVara.Sorted = False
        Me.cboVara.TabIndex = 6
        Me.cboVara.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboVara.UsarHistorico = False
        Me.cboVara.Value = Nothing
        Me.cboVara.ValueCol = 1
        Me.cboVara.ValueMember = ""
        '
        'txtDataDoc
        '
        Me.txtDataDoc.AccessibleRole = Nothing
        Me.txtDataDoc.AceitaAcentos = False
        Me.txtDataDoc.AutoScrollMargin = Nothing
        Me.txtDataDoc.AutoScrollMinSize = Nothing
        Me.txtDataDoc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataDoc.BackColor = System.Drawing.Color.Transparent
        Me.txtDataDoc.BackgroundImage = Nothing
        Me.txtDataDoc.BackgroundImageLayout = Nothing
        Me.txtDataDoc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataDoc.BorderStyle = Nothing
        Me.txtDataDoc.CausesValidation = Nothing
        Me.txtDataDoc.ComMascara = True
        Me.txtDataDoc.Enabled = False
        Me.txtDataDoc.LabelText = "Data Documento:"
        Me.txtDataDoc.LeftControl = 140
        Me.txtDataDoc.Location = New System.Drawing.Point(3, 190)
        Me.txtDataDoc.Mask = "99/99/9999"
        Me.txtDataDoc.MaxLenght = 0
        Me.txtDataDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataDoc.Multiline = False
        Me.txtDataDoc.Name = "txtDataDoc"
        Me.txtDataDoc.NoBorderReadOnly = False
        Me.txtDataDoc.ReadOnly = False
        Me.txtDataDoc.ReadOnly_ = False
        Me.txtDataDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataDoc.SelectedText = ""
        Me.txtDataDoc.SelectionLength = 0
        Me.txtDataDoc.SelectionStart = 0
        Me.txtDataDoc.Size = New System.Drawing.Size(210, 20)
        Me.txtDataDoc.SomenteMaiusculas = False
        Me.txtDataDoc.TabelaAceitos = ""
        Me.txtDataDoc.TabelaNaoAceitos = ""
        Me.txtDataDoc.TabIndex = 5
        Me.txtDataDoc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataDoc.UsarAceitosNaoAceitos = False
        Me.txtDataDoc.UseWaitCursor = Nothing
        '
        'txtNroDoc
        '
        Me.txtNroDoc.AccessibleRole = Nothing
        Me.txtNroDoc.AceitaAcentos = False
        Me.txtNroDoc.AutoScrollMargin = Nothing
        Me.txtNroDoc.AutoScrollMinSize = Nothing
        Me.txtNroDoc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroDoc.BackColor = System.Drawing.Color.Transparent
        Me.txtNroDoc.BackgroundImage = Nothing
        Me.txtNroDoc.BackgroundImageLayout = Nothing
        Me.txtNroDoc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDoc.BorderStyle = Nothing
        Me.txtNroDoc.CausesValidation = Nothing
        Me.txtNroDoc.ComMascara = False
        Me.txtNroDoc.Enabled = False
        Me.txtNroDoc.LabelText = "Nº Documento:"
        Me.txtNroDoc.LeftControl = 140
        Me.txtNroDoc.Location = New System.Drawing.Point(3, 164)
        Me.txtNroDoc.Mask = ""
        Me.txtNroDoc.MaxLenght = 12
        Me.txtNroDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDoc.Multiline = False
        Me.txtNroDoc.Name = "txtNroDoc"
        Me.txtNroDoc.NoBorderReadOnly = False
        Me.txtNroDoc.ReadOnly = False
        Me.txtNroDoc.ReadOnly_ = False
        Me.txtNroDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDoc.SelectedText = ""
        Me.txtNroDoc.SelectionLength = 0
        Me.txtNroDoc.SelectionStart = 0
        Me.txtNroDoc.Size = New System.Drawing.Size(248, 20)
        Me.txtNroDoc.SomenteMaiusculas = False
        Me.txtNroDoc.TabelaAceitos = ""
        Me.txtNroDoc.TabelaNaoAceitos = ""
        Me.txtNroDoc.TabIndex = 4
        Me.txtNroDoc.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtNroDoc.UsarAceitosNaoAceitos = False
        Me.txtNroDoc.UseWaitCursor = Nothing
        '
        'txtDataEnc
        '
        Me.txtDataEnc.AccessibleRole = Nothing
        Me.txtDataEnc.AceitaAcentos = False
        Me.txtDataEnc.AutoScrollMargin = Nothing
        Me.txtDataEnc.AutoScrollMinSize = Nothing
        Me.txtDataEnc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataEnc.BackColor = System.Drawing.Color.Transparent
        Me.txtDataEnc.BackgroundImage = Nothing
        Me.txtDataEnc.BackgroundImageLayout = Nothing
        Me.txtDataEnc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataEnc.BorderStyle = Nothing
        Me.txtDataEnc.CausesValidation = Nothing
        Me.txtDataEnc.ComMascara = True
        Me.txtDataEnc.Enabled = False
        Me.txtDataEnc.LabelText = "Data Encerramento:"
        Me.txtDataEnc.LeftControl = 140
        Me.txtDataEnc.Location = New System.Drawing.Point(3, 111)
        Me.txtDataEnc.Mask = "99/99/9999"
        Me.txtDataEnc.MaxLenght = 0
        Me.txtDataEnc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataEnc.Multiline = False
        Me.txtDataEnc.Name = "txtDataEnc"
        Me.txtDataEnc.NoBorderReadOnly = False
        Me.txtDataEnc.ReadOnly = False
        Me.txtDataEnc.ReadOnly_ = False
        Me.txtDataEnc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataEnc.SelectedText = ""
        Me.txtDataEnc.SelectionLength = 0
        Me.txtDataEnc.SelectionStart = 0
        Me.txtDataEnc.Size = New System.Drawing.Size(210, 20)
        Me.txtDataEnc.SomenteMaiusculas = False
        Me.txtDataEnc.TabelaAceitos = ""
        Me.txtDataEnc.TabelaNaoAceitos = ""
        Me.txtDataEnc.TabIndex = 2
        Me.txtDataEnc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataEnc.UsarAceitosNaoAceitos = False
        Me.txtDataEnc.UseWaitCursor = Nothing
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
        Me.txtObs.LeftControl = 140
        Me.txtObs.Location = New System.Drawing.Point(3, 36)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 800
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.ReadOnly = True
        Me.txtObs.ReadOnly_ = True
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(549, 69)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = "'"""
        Me.txtObs.TabIndex = 1
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = True
        Me.txtObs.UseWaitCursor = Nothing
        '
        'cboTipoDoc
        '
        Me.cboTipoDoc.AceitaAcentos = True
        Me.cboTipoDoc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTipoDoc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoDoc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoDoc.ChaveHistorico = ""
        Me.cboTipoDoc.ColDelim = "|"
        Me.cboTipoDoc.DisplayMember = ""
        Me.cboTipoDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDoc.Enabled = False
        Me.cboTipoDoc.LabelText = "Tipo Documento:"
        Me.cboTipoDoc.LeftControl = 140
        Me.cboTipoDoc.ListIndex = -1
        Me.cboTipoDoc.Location = New System.Drawing.Point(3, 137)
        Me.cboTipoDoc.MaxLength = 0
        Me.cboTipoDoc.Name = "cboTipoDoc"
        Me.cboTipoDoc.ReadOnly = False
        Me.cboTipoDoc.ReadOnly_ = False
        Me.cboTipoDoc.SelectedIndex = -1
        Me.cboTipoDoc.SelectedItem = Nothing
        Me.cboTipoDoc.SelectionLength = -1
        Me.cboTipoDoc.SelectionStart = -1
        Me.cboTipoDoc.Size = New System.Drawing.Size(555, 21)
        Me.cboTipoDoc.Sorted = False
        Me.cboTipoDoc.TabIndex = 3
        Me.cboTipoDoc.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboTipoDoc.UsarHistorico = False
        Me.cboTipoDoc.Value = Nothing
        Me.cboTipoDoc.ValueCol = 1
        Me.cboTipoDoc.ValueMember = ""
        '
        'cboMotEncerramento
        '
        Me.cboMotEncerramento.AceitaAcentos = True
        Me.cboMotEncerramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMotEncerramento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboMotEncerramento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboMotEncerramento.ChaveHistorico = ""
        Me.cboMotEncerramento.ColDelim = "|"
        Me.cboMotEncerramento.DisplayMember = ""
        Me.cboMotEncerramento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMotEncerramento.Enabled = False
        Me.cboMotEncerramento.LabelText = "Motivo Encerramento:"
        Me.cboMotEncerramento.LeftControl = 140
        Me.cboMotEncerramento.ListIndex = -1
        Me.cboMotEncerramento.Location = New System.Drawing.Point(3, 9)
        Me.cboMotEncerramento.MaxLength = 0
        Me.cboMotEncerramento.Name = "cboMotEncerramento"
        Me.cboMotEncerramento.ReadOnly = False
        Me.cboMotEncerramento.ReadOnly_ = False
        Me.cboMotEncerramento.SelectedIndex = -1
        Me.cboMotEncerramento.SelectedItem = Nothing
        Me.cboMotEncerramento.SelectionLength = -1
        Me.cboMotEncerramento.SelectionStart = -1
        Me.cboMotEncerramento.Size = New System.Drawing.Size(552, 21)
        Me.cboMotEncerramento.Sorted = False
        Me.cboMotEncerramento.TabIndex = 0
        Me.cboMotEncerramento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboMotEncerramento.UsarHistorico = False
        Me.cboMotEncerramento.Value = Nothing
        Me.cboMotEncerramento.ValueCol = 1
        Me.cboMotEncerramento.ValueMember = ""
        '
        'ucEncerramentoProcesso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PrFrame1)
        Me.Name = "ucEncerramentoProcesso"
        Me.Size = New System.Drawing.Size(577, 305)
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents txtNroProcesso As JalsaRia.prTextBox
    Friend WithEvents txtNroProtocolo As JalsaRia.prTextBox
    Friend WithEvents cboVara As JalsaRia.prCombo
    Friend WithEvents txtDataDoc As JalsaRia.prTextBox
    Friend WithEvents txtNroDoc As JalsaRia.prTextBox
    Friend WithEvents txtDataEnc As JalsaRia.prTextBox
    Friend WithEvents txtObs As JalsaRia.prTextBox
    Friend WithEvents cboTipoDoc As JalsaRia.prCombo
    Friend WithEvents cboMotEncerramento As JalsaRia.prCombo

End Class
