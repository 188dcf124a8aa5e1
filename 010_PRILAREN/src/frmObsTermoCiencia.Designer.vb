<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObsTermoCiencia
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
        Me.btnLimpar = New JalsaRia.prButton()
        Me.ucCumprimento = New PRILAREN.ucLiberacaoCumprimento()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.SuspendLayout()
        '
        'btnLimpar
        '
        Me.btnLimpar.Location = New System.Drawing.Point(400, 99)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(73, 22)
        Me.btnLimpar.TabIndex = 7
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'ucCumprimento
        '
        Me.ucCumprimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ucCumprimento.CNH = ""
        Me.ucCumprimento.Location = New System.Drawing.Point(7, 4)
        Me.ucCumprimento.MinimumSize = New System.Drawing.Size(385, 278)
        Me.ucCumprimento.Motivo = ""
        Me.ucCumprimento.Name = "ucCumprimento"
        Me.ucCumprimento.NomeCondutor = ""
        Me.ucCumprimento.Processo = ""
        Me.ucCumprimento.Situacao = ""
        Me.ucCumprimento.Size = New System.Drawing.Size(385, 278)
        Me.ucCumprimento.SomenteLeitura = False
        Me.ucCumprimento.TabIndex = 6
        Me.ucCumprimento.Tipo = ""
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(399, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 5
        '
        'frmObsTermoCiencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 285)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.ucCumprimento)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Name = "frmObsTermoCiencia"
        Me.Text = "Termo Ciência"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLimpar As JalsaRia.prButton
    Friend WithEvents ucCumprimento As PRILAREN.ucLiberacaoCumprimento
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
