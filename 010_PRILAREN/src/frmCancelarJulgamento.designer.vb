<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancelarJulgamento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCancelarJulgamento))
        Me.txtProcPenal = New JalsaRia.prTextBox
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prMotivoCanc = New JalsaRia.prCombo
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtProcPenal
        '
        Me.txtProcPenal.AccessibleRole = Nothing
        Me.txtProcPenal.AceitaAcentos = False
        Me.txtProcPenal.AutoScrollMargin = Nothing
        Me.txtProcPenal.AutoScrollMinSize = Nothing
        Me.txtProcPenal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProcPenal.BackColor = System.Drawing.Color.Transparent
        Me.txtProcPenal.BackgroundImage = Nothing
        Me.txtProcPenal.BackgroundImageLayout = Nothing
        Me.txtProcPenal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcPenal.BorderStyle = Nothing
        Me.txtProcPenal.CausesValidation = Nothing
        Me.txtProcPenal.ComMascara = True
        Me.txtProcPenal.LabelText = "Processo Penalidade:"
        Me.txtProcPenal.LeftControl = 120
        Me.txtProcPenal.Location = New System.Drawing.Point(3, 10)
        Me.txtProcPenal.Mask = ""
        Me.txtProcPenal.MaxLenght = 0
        Me.txtProcPenal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProcPenal.Multiline = False
        Me.txtProcPenal.Name = "txtProcPenal"
        Me.txtProcPenal.NoBorderReadOnly = True
        Me.txtProcPenal.ReadOnly = True
        Me.txtProcPenal.ReadOnly_ = True
        Me.txtProcPenal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProcPenal.SelectedText = ""
        Me.txtProcPenal.SelectionLength = 0
        Me.txtProcPenal.SelectionStart = 0
        Me.txtProcPenal.Size = New System.Drawing.Size(242, 20)
        Me.txtProcPenal.SomenteMaiusculas = False
        Me.txtProcPenal.TabelaAceitos = ""
        Me.txtProcPenal.TabelaNaoAceitos = ""
        Me.txtProcPenal.TabIndex = 2
        Me.txtProcPenal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtProcPenal.UsarAceitosNaoAceitos = False
        Me.txtProcPenal.UseWaitCursor = Nothing
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prMotivoCanc)
        Me.PrFrame1.Controls.Add(Me.txtProcPenal)
        Me.PrFrame1.Location = New System.Drawing.Point(2, 2)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(605, 80)
        Me.PrFrame1.TabIndex = 3
        '
        'prMotivoCanc
        '
        Me.prMotivoCanc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prMotivoCanc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prMotivoCanc.ChaveHistorico = ""
        Me.prMotivoCanc.ColDelim = "|"
        Me.prMotivoCanc.DisplayMember = "descricao"
        Me.prMotivoCanc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prMotivoCanc.LabelText = "Motivo Cancelamento:"
        Me.prMotivoCanc.LeftControl = 120
        Me.prMotivoCanc.ListIndex = -1
        Me.prMotivoCanc.Location = New System.Drawing.Point(3, 38)
        Me.prMotivoCanc.MaxLength = 0
        Me.prMotivoCanc.Name = "prMotivoCanc"
        Me.prMotivoCanc.ReadOnly = False
        Me.prMotivoCanc.ReadOnly_ = False
        Me.prMotivoCanc.SelectedIndex = -1
        Me.prMotivoCanc.SelectedItem = Nothing
        Me.prMotivoCanc.SelectionLength = -1
        Me.prMotivoCanc.SelectionStart = -1
        Me.prMotivoCanc.Size = New System.Drawing.Size(591, 21)
        Me.prMotivoCanc.Sorted = False
        Me.prMotivoCanc.TabIndex = 3
        Me.prMotivoCanc.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prMotivoCanc.UsarHistorico = False
        Me.prMotivoCanc.Value = Nothing
        Me.prMotivoCanc.ValueCol = 0
        Me.prMotivoCanc.ValueMember = "nroIntMotCancJulg"
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(613, 2)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 80)
        Me.prOk.TabIndex = 21
        '
        'frmCancelarJulgamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 88)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.PrFrame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCancelarJulgamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cancelar Julgamento"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtProcPenal As JalsaRia.prTextBox
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prMotivoCanc As JalsaRia.prCombo
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
End Class
