<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObsCancelaNotificacao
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
        Me.prTxtMotivo = New JalsaRia.prTextBox()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.lblMotivo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        Me.prTxtMotivo.LabelText = Nothing
        Me.prTxtMotivo.LeftControl = 0
        Me.prTxtMotivo.LimpaQuandoZero = True
        Me.prTxtMotivo.Location = New System.Drawing.Point(12, 29)
        Me.prTxtMotivo.Mask = ""
        Me.prTxtMotivo.MaxLenght = 500
        Me.prTxtMotivo.MaxLength = 500
        Me.prTxtMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtMotivo.Multiline = True
        Me.prTxtMotivo.Name = "prTxtMotivo"
        Me.prTxtMotivo.NoBorderReadOnly = False
        Me.prTxtMotivo.ReadOnly = False
        Me.prTxtMotivo.ReadOnly_ = False
        Me.prTxtMotivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtMotivo.SelectedText = ""
        Me.prTxtMotivo.SelectionLength = 0
        Me.prTxtMotivo.SelectionStart = 0
        Me.prTxtMotivo.Size = New System.Drawing.Size(372, 143)
        Me.prTxtMotivo.SomenteMaiusculas = False
        Me.prTxtMotivo.TabelaAceitos = ""
        Me.prTxtMotivo.TabelaNaoAceitos = ""
        Me.prTxtMotivo.TabIndex = 0
        Me.prTxtMotivo.TextValor = 0.0R
        Me.prTxtMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtMotivo.UsarAceitosNaoAceitos = False
        Me.prTxtMotivo.UseWaitCursor = Nothing
        Me.prTxtMotivo.VlrMaxDecimais = CType(0, Short)
        Me.prTxtMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(390, 29)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'lblMotivo
        '
        Me.lblMotivo.AutoSize = True
        Me.lblMotivo.Location = New System.Drawing.Point(12, 13)
        Me.lblMotivo.Name = "lblMotivo"
        Me.lblMotivo.Size = New System.Drawing.Size(175, 13)
        Me.lblMotivo.TabIndex = 2
        Me.lblMotivo.Text = "Informe o Motivo do Cancelamento:"
        '
        'frmObsCancelaNotificacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 183)
        Me.Controls.Add(Me.lblMotivo)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prTxtMotivo)
        Me.Name = "frmObsCancelaNotificacao"
        Me.Text = "Motivo do Cancelamento"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prTxtMotivo As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents lblMotivo As System.Windows.Forms.Label
End Class
