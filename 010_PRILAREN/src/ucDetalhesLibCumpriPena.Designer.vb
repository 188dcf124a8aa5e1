<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetalhesLibCumpriPena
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
        Me.txtObs = New JalsaRia.prTextBox()
        Me.txtMotivo = New JalsaRia.prTextBox()
        Me.SuspendLayout()
        '
        'txtObs
        '
        Me.txtObs.AccessibleRole = Nothing
        Me.txtObs.AceitaAcentos = True
        Me.txtObs.AutoCompleteMask = False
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
        Me.txtObs.LeftControl = 100
        Me.txtObs.LimpaQuandoZero = True
        Me.txtObs.Location = New System.Drawing.Point(3, 3)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 0
        Me.txtObs.MaxLength = 0
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = False
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.ReadOnly = True
        Me.txtObs.ReadOnly_ = True
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(537, 20)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = ""
        Me.txtObs.TabIndex = 0
        Me.txtObs.TextValor = 0R
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = False
        Me.txtObs.UseWaitCursor = Nothing
        Me.txtObs.Visible = False
        Me.txtObs.VlrMaxDecimais = CType(0, Short)
        Me.txtObs.VlrMaxTamanho = CType(0, Short)
        '
        'txtMotivo
        '
        Me.txtMotivo.AccessibleRole = Nothing
        Me.txtMotivo.AceitaAcentos = True
        Me.txtMotivo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMotivo.AutoCompleteMask = False
        Me.txtMotivo.AutoScrollMargin = Nothing
        Me.txtMotivo.AutoScrollMinSize = Nothing
        Me.txtMotivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMotivo.BackColor = System.Drawing.Color.Transparent
        Me.txtMotivo.BackgroundImage = Nothing
        Me.txtMotivo.BackgroundImageLayout = Nothing
        Me.txtMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMotivo.BorderStyle = Nothing
        Me.txtMotivo.CausesValidation = Nothing
        Me.txtMotivo.ComMascara = False
        Me.txtMotivo.LabelText = "Motivo:"
        Me.txtMotivo.LeftControl = 100
        Me.txtMotivo.LimpaQuandoZero = True
        Me.txtMotivo.Location = New System.Drawing.Point(3, 29)
        Me.txtMotivo.Mask = ""
        Me.txtMotivo.MaxLenght = 0
        Me.txtMotivo.MaxLength = 0
        Me.txtMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMotivo.Multiline = True
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.NoBorderReadOnly = False
        Me.txtMotivo.ReadOnly = True
        Me.txtMotivo.ReadOnly_ = True
        Me.txtMotivo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMotivo.SelectedText = ""
        Me.txtMotivo.SelectionLength = 0
        Me.txtMotivo.SelectionStart = 0
        Me.txtMotivo.Size = New System.Drawing.Size(537, 67)
        Me.txtMotivo.SomenteMaiusculas = False
        Me.txtMotivo.TabelaAceitos = ""
        Me.txtMotivo.TabelaNaoAceitos = ""
        Me.txtMotivo.TabIndex = 1
        Me.txtMotivo.TextValor = 0R
        Me.txtMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtMotivo.UsarAceitosNaoAceitos = False
        Me.txtMotivo.UseWaitCursor = Nothing
        Me.txtMotivo.VlrMaxDecimais = CType(0, Short)
        Me.txtMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'UCDetalhesLibCumpriPena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.txtObs)
        Me.Name = "UCDetalhesLibCumpriPena"
        Me.Size = New System.Drawing.Size(553, 111)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtObs As JalsaRia.prTextBox
    Friend WithEvents txtMotivo As JalsaRia.prTextBox

End Class
