<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEfeitoSuspensivo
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEfeitoSuspensivo))
        Me.tbEfeitoSusp = New System.Windows.Forms.TabControl()
        Me.tabEfeito = New System.Windows.Forms.TabPage()
        Me.txtObs = New ZALVORO.prTextoOBS()
        Me.txtDataInicio = New JalsaRia.prTextBox()
        Me.cboMotivo = New JalsaRia.prCombo()
        Me.tabDocumento = New System.Windows.Forms.TabPage()
        Me.txtNroProtocolo = New JalsaRia.prTextBox()
        Me.txtNroProcesso = New JalsaRia.prTextBox()
        Me.cboVara = New JalsaRia.prCombo()
        Me.prOK = New JalsaRia.prOkCancelarAjuda()
        Me.btnNovo = New JalsaRia.prButton()
        Me.tbEfeitoSusp.SuspendLayout()
        Me.tabEfeito.SuspendLayout()
        Me.tabDocumento.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbEfeitoSusp
        '
        Me.tbEfeitoSusp.Controls.Add(Me.tabEfeito)
        Me.tbEfeitoSusp.Controls.Add(Me.tabDocumento)
        Me.tbEfeitoSusp.Location = New System.Drawing.Point(3, 2)
        Me.tbEfeitoSusp.Name = "tbEfeitoSusp"
        Me.tbEfeitoSusp.SelectedIndex = 0
        Me.tbEfeitoSusp.Size = New System.Drawing.Size(502, 206)
        Me.tbEfeitoSusp.TabIndex = 1
        '
        'tabEfeito
        '
        Me.tabEfeito.Controls.Add(Me.txtObs)
        Me.tabEfeito.Controls.Add(Me.txtDataInicio)
        Me.tabEfeito.Controls.Add(Me.cboMotivo)
        Me.tabEfeito.Location = New System.Drawing.Point(4, 22)
        Me.tabEfeito.Name = "tabEfeito"
        Me.tabEfeito.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEfeito.Size = New System.Drawing.Size(494, 180)
        Me.tabEfeito.TabIndex = 0
        Me.tabEfeito.Text = "Efeito Suspensivo"
        Me.tabEfeito.UseVisualStyleBackColor = True
        '
        'txtObs
        '
        Me.txtObs.ExibeMsgValidacao = True
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.Location = New System.Drawing.Point(6, 59)
        Me.txtObs.MaxLenght = 600
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.Obrigatorio = False
        Me.txtObs.ReadOnly = False
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(482, 115)
        Me.txtObs.TabIndex = 2
        '
        'txtDataInicio
        '
        Me.txtDataInicio.AccessibleRole = Nothing
        Me.txtDataInicio.AceitaAcentos = False
        Me.txtDataInicio.AutoCompleteMask = False
        Me.txtDataInicio.AutoScrollMargin = Nothing
        Me.txtDataInicio.AutoScrollMinSize = Nothing
        Me.txtDataInicio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataInicio.BackColor = System.Drawing.Color.Transparent
        Me.txtDataInicio.BackgroundImage = Nothing
        Me.txtDataInicio.BackgroundImageLayout = Nothing
        Me.txtDataInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataInicio.BorderStyle = Nothing
        Me.txtDataInicio.CausesValidation = Nothing
        Me.txtDataInicio.ComMascara = True
        Me.txtDataInicio.Enabled = False
        Me.txtDataInicio.LabelText = "Data Início:"
        Me.txtDataInicio.LeftControl = 90
        Me.txtDataInicio.LimpaQuandoZero = True
        Me.txtDataInicio.Location = New System.Drawing.Point(6, 33)
        Me.txtDataInicio.Mask = "00/00/0000"
        Me.txtDataInicio.MaxLenght = 0
        Me.txtDataInicio.MaxLength = 0
        Me.txtDataInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataInicio.Multiline = False
        Me.txtDataInicio.Name = "txtDataInicio"
        Me.txtDataInicio.NoBorderReadOnly = False
        Me.txtDataInicio.ReadOnly = False
        Me.txtDataInicio.ReadOnly_ = False
        Me.txtDataInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataInicio.SelectedText = ""
        Me.txtDataInicio.SelectionLength = 0
        Me.txtDataInicio.SelectionStart = 0
        Me.txtDataInicio.Size = New System.Drawing.Size(164, 20)
        Me.txtDataInicio.SomenteMaiusculas = False
        Me.txtDataInicio.TabelaAceitos = ""
        Me.txtDataInicio.TabelaNaoAceitos = ""
        Me.txtDataInicio.TabIndex = 1
        Me.txtDataInicio.TextValor = 0
        Me.txtDataInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataInicio.UsarAceitosNaoAceitos = False
        Me.txtDataInicio.UseWaitCursor = Nothing
        Me.txtDataInicio.VlrMaxDecimais = CType(0, Short)
        Me.txtDataInicio.VlrMaxTamanho = CType(0, Short)
        '
        'cboMotivo
        '
        Me.cboMotivo.AceitaAcentos = True
        Me.cboMotivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboMotivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboMotivo.ChaveHistorico = ""
        Me.cboMotivo.ColDelim = "|"
        Me.cboMotivo.DisplayMember = ""
        Me.cboMotivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMotivo.LabelText = "Motivo:"
        Me.cboMotivo.LeftControl = 90
        Me.cboMotivo.ListIndex = -1
        Me.cboMotivo.Location = New System.Drawing.Point(6, 6)
        Me.cboMotivo.MaxLength = 0
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.ReadOnly = False
        Me.cboMotivo.ReadOnly_ = False
        Me.cboMotivo.SelectedIndex = -1
        Me.cboMotivo.SelectedItem = Nothing
        Me.cboMotivo.SelectionLength = -1
        Me.cboMotivo.SelectionStart = -1
        Me.cboMotivo.Size = New System.Drawing.Size(482, 21)
        Me.cboMotivo.SomenteMaiusculas = False
        Me.cboMotivo.Sorted = False
        Me.cboMotivo.TabIndex = 0
        Me.cboMotivo.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.cboMotivo.UsarHistorico = False
        Me.cboMotivo.Value = Nothing
        Me.cboMotivo.ValueCol = 1
        Me.cboMotivo.ValueMember = ""
        '
        'tabDocumento
        '
        Me.tabDocumento.Controls.Add(Me.btnNovo)
        Me.tabDocumento.Controls.Add(Me.txtNroProtocolo)
        Me.tabDocumento.Controls.Add(Me.txtNroProcesso)
        Me.tabDocumento.Controls.Add(Me.cboVara)
        Me.tabDocumento.Location = New System.Drawing.Point(4, 22)
        Me.tabDocumento.Name = "tabDocumento"
        Me.tabDocumento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDocumento.Size = New System.Drawing.Size(494, 180)
        Me.tabDocumento.TabIndex = 1
        Me.tabDocumento.Text = "Documento"
        Me.tabDocumento.UseVisualStyleBackColor = True
        '
        'txtNroProtocolo
        '
        Me.txtNroProtocolo.AccessibleRole = Nothing
        Me.txtNroProtocolo.AceitaAcentos = False
        Me.txtNroProtocolo.AutoCompleteMask = False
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
        Me.txtNroProtocolo.LabelText = "Nº Protocolo:"
        Me.txtNroProtocolo.LeftControl = 100
        Me.txtNroProtocolo.LimpaQuandoZero = True
        Me.txtNroProtocolo.Location = New System.Drawing.Point(6, 59)
        Me.txtNroProtocolo.Mask = ""
        Me.txtNroProtocolo.MaxLenght = 13
        Me.txtNroProtocolo.MaxLength = 13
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
        Me.txtNroProtocolo.Size = New System.Drawing.Size(302, 20)
        Me.txtNroProtocolo.SomenteMaiusculas = False
        Me.txtNroProtocolo.TabelaAceitos = ""
        Me.txtNroProtocolo.TabelaNaoAceitos = ""
        Me.txtNroProtocolo.TabIndex = 8
        Me.txtNroProtocolo.TextValor = 0
        Me.txtNroProtocolo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtNroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNroProtocolo.UseWaitCursor = Nothing
        Me.txtNroProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.txtNroProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'txtNroProcesso
        '
        Me.txtNroProcesso.AccessibleRole = Nothing
        Me.txtNroProcesso.AceitaAcentos = False
        Me.txtNroProcesso.AutoCompleteMask = False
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
        Me.txtNroProcesso.LabelText = "Nº Processo:"
        Me.txtNroProcesso.LeftControl = 100
        Me.txtNroProcesso.LimpaQuandoZero = True
        Me.txtNroProcesso.Location = New System.Drawing.Point(5, 33)
        Me.txtNroProcesso.Mask = ""
        Me.txtNroProcesso.MaxLenght = 27
        Me.txtNroProcesso.MaxLength = 27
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
        Me.txtNroProcesso.Size = New System.Drawing.Size(302, 20)
        Me.txtNroProcesso.SomenteMaiusculas = False
        Me.txtNroProcesso.TabelaAceitos = ""
        Me.txtNroProcesso.TabelaNaoAceitos = ""
        Me.txtNroProcesso.TabIndex = 7
        Me.txtNroProcesso.TextValor = 0
        Me.txtNroProcesso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroProcesso.UsarAceitosNaoAceitos = False
        Me.txtNroProcesso.UseWaitCursor = Nothing
        Me.txtNroProcesso.VlrMaxDecimais = CType(0, Short)
        Me.txtNroProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'cboVara
        '
        Me.cboVara.AceitaAcentos = True
        Me.cboVara.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboVara.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboVara.ChaveHistorico = ""
        Me.cboVara.ColDelim = "|"
        Me.cboVara.DisplayMember = ""
        Me.cboVara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVara.LabelText = "Vara Judicial:"
        Me.cboVara.LeftControl = 100
        Me.cboVara.ListIndex = -1
        Me.cboVara.Location = New System.Drawing.Point(6, 6)
        Me.cboVara.MaxLength = 0
        Me.cboVara.Name = "cboVara"
        Me.cboVara.ReadOnly = False
        Me.cboVara.ReadOnly_ = False
        Me.cboVara.SelectedIndex = -1
        Me.cboVara.SelectedItem = Nothing
        Me.cboVara.SelectionLength = -1
        Me.cboVara.SelectionStart = -1
        Me.cboVara.Size = New System.Drawing.Size(401, 21)
        Me.cboVara.SomenteMaiusculas = False
        Me.cboVara.Sorted = False
        Me.cboVara.TabIndex = 6
        Me.cboVara.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.cboVara.UsarHistorico = False
        Me.cboVara.Value = Nothing
        Me.cboVara.ValueCol = 0
        Me.cboVara.ValueMember = ""
        '
        'prOK
        '
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(511, 12)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(75, 84)
        Me.prOK.TabIndex = 9
        '
        'btnNovo
        '
        Me.btnNovo.Location = New System.Drawing.Point(413, 6)
        Me.btnNovo.Name = "btnNovo"
        Me.btnNovo.Size = New System.Drawing.Size(75, 21)
        Me.btnNovo.TabIndex = 9
        Me.btnNovo.Text = "Novo..."
        Me.btnNovo.UseVisualStyleBackColor = True
        '
        'frmEfeitoSuspensivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 212)
        Me.Controls.Add(Me.tbEfeitoSusp)
        Me.Controls.Add(Me.prOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEfeitoSuspensivo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Efeito Suspensivo"
        Me.tbEfeitoSusp.ResumeLayout(False)
        Me.tabEfeito.ResumeLayout(False)
        Me.tabDocumento.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOK As JalsaRia.prOkCancelarAjuda
    Friend WithEvents tbEfeitoSusp As System.Windows.Forms.TabControl
    Friend WithEvents tabEfeito As System.Windows.Forms.TabPage
    Friend WithEvents tabDocumento As System.Windows.Forms.TabPage
    Friend WithEvents txtDataInicio As JalsaRia.prTextBox
    Friend WithEvents cboMotivo As JalsaRia.prCombo
    Friend WithEvents txtObs As ZALVORO.prTextoOBS
    Friend WithEvents txtNroProtocolo As JalsaRia.prTextBox
    Friend WithEvents txtNroProcesso As JalsaRia.prTextBox
    Friend WithEvents cboVara As JalsaRia.prCombo
    Friend WithEvents btnNovo As JalsaRia.prButton
End Class
