<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEventoManual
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
        Me.cmbCodProcPen = New JalsaRia.prCombo
        Me.prTxtMotivo = New JalsaRia.prTextBox
        Me.PrOk = New JalsaRia.prOkCancelarAjuda
        Me.prDthEvento = New JalsaRia.prTextBox
        Me.prCbmEvento = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'cmbCodProcPen
        '
        Me.cmbCodProcPen.AceitaAcentos = True
        Me.cmbCodProcPen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbCodProcPen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbCodProcPen.ChaveHistorico = "GPNPesquisaProcesso"
        Me.cmbCodProcPen.ColDelim = "|"
        Me.cmbCodProcPen.DisplayMember = ""
        Me.cmbCodProcPen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbCodProcPen.LabelText = "Código Processo Penalidade: "
        Me.cmbCodProcPen.LeftControl = 150
        Me.cmbCodProcPen.ListIndex = -1
        Me.cmbCodProcPen.Location = New System.Drawing.Point(12, 12)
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
        Me.cmbCodProcPen.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.cmbCodProcPen.UsarHistorico = False
        Me.cmbCodProcPen.Value = Nothing
        Me.cmbCodProcPen.ValueCol = 1
        Me.cmbCodProcPen.ValueMember = ""
        '
        'prTxtMotivo
        '
        Me.prTxtMotivo.AccessibleRole = Nothing
        Me.prTxtMotivo.AceitaAcentos = True
        Me.prTxtMotivo.AutoCompleteMask = False
        Me.prTxtMotivo.AutoScrollMargin = Nothing
        Me.prTxtMotivo.AutoScrollMinSize = Nothing
        Me.prTxtMotivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtMotivo.BackColor = System.Drawing.Color.Transparent
        Me.prTxtMotivo.BackgroundImage = Nothing
        Me.prTxtMotivo.BackgroundImageLayout = Nothing
        Me.prTxtMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtMotivo.BorderStyle = Nothing
        Me.prTxtMotivo.CausesValidation = Nothing
        Me.prTxtMotivo.ComMascara = False
        Me.prTxtMotivo.LabelText = "Motivo:"
        Me.prTxtMotivo.LeftControl = 100
        Me.prTxtMotivo.LimpaQuandoZero = True
        Me.prTxtMotivo.Location = New System.Drawing.Point(12, 92)
        Me.prTxtMotivo.Mask = ""
        Me.prTxtMotivo.MaxLenght = 4000
        Me.prTxtMotivo.MaxLength = 4000
        Me.prTxtMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtMotivo.Multiline = True
        Me.prTxtMotivo.Name = "prTxtMotivo"
        Me.prTxtMotivo.NoBorderReadOnly = True
        Me.prTxtMotivo.ReadOnly = False
        Me.prTxtMotivo.ReadOnly_ = False
        Me.prTxtMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtMotivo.SelectedText = ""
        Me.prTxtMotivo.SelectionLength = 0
        Me.prTxtMotivo.SelectionStart = 0
        Me.prTxtMotivo.Size = New System.Drawing.Size(512, 204)
        Me.prTxtMotivo.SomenteMaiusculas = False
        Me.prTxtMotivo.TabelaAceitos = ""
        Me.prTxtMotivo.TabelaNaoAceitos = ""
        Me.prTxtMotivo.TabIndex = 3
        Me.prTxtMotivo.TextValor = 0
        Me.prTxtMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtMotivo.UsarAceitosNaoAceitos = False
        Me.prTxtMotivo.UseWaitCursor = Nothing
        Me.prTxtMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prTxtMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'PrOk
        '
        Me.PrOk.BackColor = System.Drawing.Color.Transparent
        Me.PrOk.CancelarEnabled = True
        Me.PrOk.CancelarText = "Cancelar"
        Me.PrOk.Location = New System.Drawing.Point(449, 6)
        Me.PrOk.Name = "PrOk"
        Me.PrOk.OKEnabled = True
        Me.PrOk.OKText = "OK"
        Me.PrOk.ReadOnly = False
        Me.PrOk.Size = New System.Drawing.Size(75, 81)
        Me.PrOk.TabIndex = 4
        '
        'prDthEvento
        '
        Me.prDthEvento.AccessibleRole = Nothing
        Me.prDthEvento.AceitaAcentos = True
        Me.prDthEvento.AutoCompleteMask = False
        Me.prDthEvento.AutoScrollMargin = Nothing
        Me.prDthEvento.AutoScrollMinSize = Nothing
        Me.prDthEvento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthEvento.BackColor = System.Drawing.Color.Transparent
        Me.prDthEvento.BackgroundImage = Nothing
        Me.prDthEvento.BackgroundImageLayout = Nothing
        Me.prDthEvento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthEvento.BorderStyle = Nothing
        Me.prDthEvento.CausesValidation = Nothing
        Me.prDthEvento.ComMascara = True
        Me.prDthEvento.LabelText = "Data:"
        Me.prDthEvento.LeftControl = 100
        Me.prDthEvento.LimpaQuandoZero = True
        Me.prDthEvento.Location = New System.Drawing.Point(13, 67)
        Me.prDthEvento.Mask = "99/99/9999"
        Me.prDthEvento.MaxLenght = 0
        Me.prDthEvento.MaxLength = 0
        Me.prDthEvento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthEvento.Multiline = False
        Me.prDthEvento.Name = "prDthEvento"
        Me.prDthEvento.NoBorderReadOnly = True
        Me.prDthEvento.ReadOnly = False
        Me.prDthEvento.ReadOnly_ = False
        Me.prDthEvento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthEvento.SelectedText = ""
        Me.prDthEvento.SelectionLength = 0
        Me.prDthEvento.SelectionStart = 0
        Me.prDthEvento.Size = New System.Drawing.Size(175, 20)
        Me.prDthEvento.SomenteMaiusculas = False
        Me.prDthEvento.TabelaAceitos = ""
        Me.prDthEvento.TabelaNaoAceitos = ""
        Me.prDthEvento.TabIndex = 2
        Me.prDthEvento.TextValor = 0
        Me.prDthEvento.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prDthEvento.UsarAceitosNaoAceitos = False
        Me.prDthEvento.UseWaitCursor = Nothing
        Me.prDthEvento.VlrMaxDecimais = CType(0, Short)
        Me.prDthEvento.VlrMaxTamanho = CType(0, Short)
        '
        'prCbmEvento
        '
        Me.prCbmEvento.AceitaAcentos = True
        Me.prCbmEvento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCbmEvento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCbmEvento.ChaveHistorico = ""
        Me.prCbmEvento.ColDelim = ";"
        Me.prCbmEvento.DisplayMember = ""
        Me.prCbmEvento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prCbmEvento.LabelText = "Evento:"
        Me.prCbmEvento.LeftControl = 100
        Me.prCbmEvento.ListIndex = -1
        Me.prCbmEvento.Location = New System.Drawing.Point(12, 39)
        Me.prCbmEvento.MaxLength = 0
        Me.prCbmEvento.Name = "prCbmEvento"
        Me.prCbmEvento.ReadOnly = False
        Me.prCbmEvento.ReadOnly_ = False
        Me.prCbmEvento.SelectedIndex = -1
        Me.prCbmEvento.SelectedItem = Nothing
        Me.prCbmEvento.SelectionLength = -1
        Me.prCbmEvento.SelectionStart = -1
        Me.prCbmEvento.Size = New System.Drawing.Size(417, 21)
        Me.prCbmEvento.SomenteMaiusculas = False
        Me.prCbmEvento.Sorted = False
        Me.prCbmEvento.TabIndex = 1
        Me.prCbmEvento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCbmEvento.UsarHistorico = False
        Me.prCbmEvento.Value = Nothing
        Me.prCbmEvento.ValueCol = 1
        Me.prCbmEvento.ValueMember = ""
        '
        'frmEventoManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 304)
        Me.Controls.Add(Me.prDthEvento)
        Me.Controls.Add(Me.PrOk)
        Me.Controls.Add(Me.prTxtMotivo)
        Me.Controls.Add(Me.prCbmEvento)
        Me.Controls.Add(Me.cmbCodProcPen)
        Me.Name = "frmEventoManual"
        Me.Text = "Evento Manual"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbCodProcPen As JalsaRia.prCombo
    Friend WithEvents prTxtMotivo As JalsaRia.prTextBox
    Friend WithEvents PrOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prDthEvento As JalsaRia.prTextBox
    Friend WithEvents prCbmEvento As JalsaRia.prCombo

End Class
