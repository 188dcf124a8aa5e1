<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoridadeOrgao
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
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.txtNome = New JalsaRia.prTextBox()
        Me.txtCargo = New JalsaRia.prTextBox()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(519, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 2
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = True
        Me.txtNome.AutoCompleteMask = False
        Me.txtNome.AutoScrollMargin = Nothing
        Me.txtNome.AutoScrollMinSize = Nothing
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BackgroundImage = Nothing
        Me.txtNome.BackgroundImageLayout = Nothing
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.BorderStyle = Nothing
        Me.txtNome.CausesValidation = Nothing
        Me.txtNome.ComMascara = False
        Me.txtNome.LabelText = "Nome do responsável:"
        Me.txtNome.LeftControl = 130
        Me.txtNome.LimpaQuandoZero = True
        Me.txtNome.Location = New System.Drawing.Point(12, 19)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 150
        Me.txtNome.MaxLength = 150
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = False
        Me.txtNome.ReadOnly_ = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(469, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.TabIndex = 0
        Me.txtNome.TextValor = CType(0, Double)
        Me.txtNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.UseWaitCursor = Nothing
        Me.txtNome.VlrMaxDecimais = CType(0, Short)
        Me.txtNome.VlrMaxTamanho = CType(0, Short)
        '
        'txtCargo
        '
        Me.txtCargo.AccessibleRole = Nothing
        Me.txtCargo.AceitaAcentos = True
        Me.txtCargo.AutoCompleteMask = False
        Me.txtCargo.AutoScrollMargin = Nothing
        Me.txtCargo.AutoScrollMinSize = Nothing
        Me.txtCargo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCargo.BackColor = System.Drawing.Color.Transparent
        Me.txtCargo.BackgroundImage = Nothing
        Me.txtCargo.BackgroundImageLayout = Nothing
        Me.txtCargo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCargo.BorderStyle = Nothing
        Me.txtCargo.CausesValidation = Nothing
        Me.txtCargo.ComMascara = False
        Me.txtCargo.LabelText = "Cargo:"
        Me.txtCargo.LeftControl = 130
        Me.txtCargo.LimpaQuandoZero = True
        Me.txtCargo.Location = New System.Drawing.Point(12, 45)
        Me.txtCargo.Mask = ""
        Me.txtCargo.MaxLenght = 50
        Me.txtCargo.MaxLength = 50
        Me.txtCargo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCargo.Multiline = False
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.NoBorderReadOnly = False
        Me.txtCargo.ReadOnly = False
        Me.txtCargo.ReadOnly_ = False
        Me.txtCargo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCargo.SelectedText = ""
        Me.txtCargo.SelectionLength = 0
        Me.txtCargo.SelectionStart = 0
        Me.txtCargo.Size = New System.Drawing.Size(469, 20)
        Me.txtCargo.SomenteMaiusculas = False
        Me.txtCargo.TabelaAceitos = ""
        Me.txtCargo.TabelaNaoAceitos = ""
        Me.txtCargo.TabIndex = 1
        Me.txtCargo.TextValor = CType(0, Double)
        Me.txtCargo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCargo.UsarAceitosNaoAceitos = False
        Me.txtCargo.UseWaitCursor = Nothing
        Me.txtCargo.VlrMaxDecimais = CType(0, Short)
        Me.txtCargo.VlrMaxTamanho = CType(0, Short)
        '
        'frmAutoridadeOrgao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 108)
        Me.Controls.Add(Me.txtCargo)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.txtNome)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAutoridadeOrgao"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Autoridade Órgão"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents txtNome As JalsaRia.prTextBox
    Friend WithEvents txtCargo As JalsaRia.prTextBox
End Class
