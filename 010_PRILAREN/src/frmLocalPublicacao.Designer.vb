<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocalPublicacao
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
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.prLocal = New JalsaRia.prTextBox
        Me.prData = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(480, 10)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'prLocal
        '
        Me.prLocal.AccessibleRole = Nothing
        Me.prLocal.AceitaAcentos = False
        Me.prLocal.AutoCompleteMask = False
        Me.prLocal.AutoScrollMargin = Nothing
        Me.prLocal.AutoScrollMinSize = Nothing
        Me.prLocal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLocal.BackColor = System.Drawing.Color.Transparent
        Me.prLocal.BackgroundImage = Nothing
        Me.prLocal.BackgroundImageLayout = Nothing
        Me.prLocal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocal.BorderStyle = Nothing
        Me.prLocal.CausesValidation = Nothing
        Me.prLocal.ComMascara = False
        Me.prLocal.LabelText = "Local da Publicação: "
        Me.prLocal.LeftControl = 120
        Me.prLocal.LimpaQuandoZero = True
        Me.prLocal.Location = New System.Drawing.Point(12, 12)
        Me.prLocal.Mask = ""
        Me.prLocal.MaxLenght = 0
        Me.prLocal.MaxLength = 0
        Me.prLocal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocal.Multiline = False
        Me.prLocal.Name = "prLocal"
        Me.prLocal.NoBorderReadOnly = False
        Me.prLocal.ReadOnly = False
        Me.prLocal.ReadOnly_ = False
        Me.prLocal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocal.SelectedText = ""
        Me.prLocal.SelectionLength = 0
        Me.prLocal.SelectionStart = 0
        Me.prLocal.Size = New System.Drawing.Size(462, 20)
        Me.prLocal.SomenteMaiusculas = False
        Me.prLocal.TabelaAceitos = ""
        Me.prLocal.TabelaNaoAceitos = ""
        Me.prLocal.TabIndex = 2
        Me.prLocal.TextValor = 0
        Me.prLocal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prLocal.UsarAceitosNaoAceitos = False
        Me.prLocal.UseWaitCursor = Nothing
        Me.prLocal.VlrMaxDecimais = CType(0, Short)
        Me.prLocal.VlrMaxTamanho = CType(0, Short)
        '
        'prData
        '
        Me.prData.AccessibleRole = Nothing
        Me.prData.AceitaAcentos = False
        Me.prData.AutoCompleteMask = False
        Me.prData.AutoScrollMargin = Nothing
        Me.prData.AutoScrollMinSize = Nothing
        Me.prData.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prData.BackColor = System.Drawing.Color.Transparent
        Me.prData.BackgroundImage = Nothing
        Me.prData.BackgroundImageLayout = Nothing
        Me.prData.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prData.BorderStyle = Nothing
        Me.prData.CausesValidation = Nothing
        Me.prData.ComMascara = True
        Me.prData.LabelText = "Data da Publicação: "
        Me.prData.LeftControl = 120
        Me.prData.LimpaQuandoZero = True
        Me.prData.Location = New System.Drawing.Point(12, 38)
        Me.prData.Mask = "##/##/####"
        Me.prData.MaxLenght = 0
        Me.prData.MaxLength = 0
        Me.prData.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prData.Multiline = False
        Me.prData.Name = "prData"
        Me.prData.NoBorderReadOnly = False
        Me.prData.ReadOnly = False
        Me.prData.ReadOnly_ = False
        Me.prData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prData.SelectedText = ""
        Me.prData.SelectionLength = 0
        Me.prData.SelectionStart = 0
        Me.prData.Size = New System.Drawing.Size(186, 20)
        Me.prData.SomenteMaiusculas = False
        Me.prData.TabelaAceitos = ""
        Me.prData.TabelaNaoAceitos = ""
        Me.prData.TabIndex = 0
        Me.prData.TextValor = 0
        Me.prData.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prData.UsarAceitosNaoAceitos = False
        Me.prData.UseWaitCursor = Nothing
        Me.prData.VlrMaxDecimais = CType(0, Short)
        Me.prData.VlrMaxTamanho = CType(0, Short)
        '
        'frmLocalPublicacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 96)
        Me.Controls.Add(Me.prData)
        Me.Controls.Add(Me.prLocal)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(583, 135)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(583, 135)
        Me.Name = "frmLocalPublicacao"
        Me.Text = "Local Publicação"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prLocal As JalsaRia.prTextBox
    Friend WithEvents prData As JalsaRia.prTextBox
End Class
