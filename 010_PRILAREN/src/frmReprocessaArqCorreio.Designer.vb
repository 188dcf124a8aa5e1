<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReprocessaArqCorreio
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
        Me.prArquivo = New JalsaRia.prTextBox
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.SuspendLayout()
        '
        'prArquivo
        '
        Me.prArquivo.AccessibleRole = Nothing
        Me.prArquivo.AceitaAcentos = True
        Me.prArquivo.AutoCompleteMask = False
        Me.prArquivo.AutoScrollMargin = Nothing
        Me.prArquivo.AutoScrollMinSize = Nothing
        Me.prArquivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prArquivo.BackColor = System.Drawing.Color.Transparent
        Me.prArquivo.BackgroundImage = Nothing
        Me.prArquivo.BackgroundImageLayout = Nothing
        Me.prArquivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prArquivo.BorderStyle = Nothing
        Me.prArquivo.CausesValidation = Nothing
        Me.prArquivo.ComMascara = False
        Me.prArquivo.LabelText = "Nome Arquivo:"
        Me.prArquivo.LeftControl = CType(82, Short)
        Me.prArquivo.LimpaQuandoZero = True
        Me.prArquivo.Location = New System.Drawing.Point(12, 41)
        Me.prArquivo.Mask = Nothing
        Me.prArquivo.MaxLenght = CType(8, Short)
        Me.prArquivo.MaxLength = 8
        Me.prArquivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prArquivo.Multiline = False
        Me.prArquivo.Name = "prArquivo"
        Me.prArquivo.NoBorderReadOnly = False
        Me.prArquivo.ReadOnly = False
        Me.prArquivo.ReadOnly_ = False
        Me.prArquivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prArquivo.SelectedText = ""
        Me.prArquivo.SelectionLength = 0
        Me.prArquivo.SelectionStart = 0
        Me.prArquivo.Size = New System.Drawing.Size(194, 20)
        Me.prArquivo.SomenteMaiusculas = False
        Me.prArquivo.TabelaAceitos = ""
        Me.prArquivo.TabelaNaoAceitos = ""
        Me.prArquivo.TabIndex = 0
        Me.prArquivo.TextValor = CType(0, Double)
        Me.prArquivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prArquivo.UsarAceitosNaoAceitos = False
        Me.prArquivo.UseWaitCursor = Nothing
        Me.prArquivo.VlrMaxDecimais = CType(0, Short)
        Me.prArquivo.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(212, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'frmReprocessaArqCorreio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(293, 102)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prArquivo)
        Me.Name = "frmReprocessaArqCorreio"
        Me.Text = "Reprocessa Arquivo dos Correios"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prArquivo As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
