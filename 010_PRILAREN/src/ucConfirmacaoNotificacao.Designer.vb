<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucConfirmacaoNotificacao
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
        Me.prDataNotificacao = New JalsaRia.prTextBox
        Me.prFormaNotificacao = New JalsaRia.prTextBox
        Me.prDataLimiteRecurso = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'prDataNotificacao
        '
        Me.prDataNotificacao.AccessibleRole = Nothing
        Me.prDataNotificacao.AceitaAcentos = False
        Me.prDataNotificacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prDataNotificacao.AutoScrollMargin = Nothing
        Me.prDataNotificacao.AutoScrollMinSize = Nothing
        Me.prDataNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.prDataNotificacao.BackgroundImage = Nothing
        Me.prDataNotificacao.BackgroundImageLayout = Nothing
        Me.prDataNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataNotificacao.BorderStyle = Nothing
        Me.prDataNotificacao.CausesValidation = Nothing
        Me.prDataNotificacao.ComMascara = False
        Me.prDataNotificacao.Enabled = False
        Me.prDataNotificacao.LabelText = "Data Notificação:"
        Me.prDataNotificacao.LeftControl = 180
        Me.prDataNotificacao.Location = New System.Drawing.Point(12, 16)
        Me.prDataNotificacao.Mask = ""
        Me.prDataNotificacao.MaxLenght = 0
        Me.prDataNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataNotificacao.Multiline = False
        Me.prDataNotificacao.Name = "prDataNotificacao"
        Me.prDataNotificacao.NoBorderReadOnly = True
        Me.prDataNotificacao.ReadOnly = True
        Me.prDataNotificacao.ReadOnly_ = True
        Me.prDataNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataNotificacao.Size = New System.Drawing.Size(274, 20)
        Me.prDataNotificacao.SomenteMaiusculas = False
        Me.prDataNotificacao.TabelaAceitos = ""
        Me.prDataNotificacao.TabelaNaoAceitos = ""
        Me.prDataNotificacao.TabIndex = 0
        Me.prDataNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prDataNotificacao.UsarAceitosNaoAceitos = False
        Me.prDataNotificacao.UseWaitCursor = Nothing
        '
        'prFormaNotificacao
        '
        Me.prFormaNotificacao.AccessibleRole = Nothing
        Me.prFormaNotificacao.AceitaAcentos = False
        Me.prFormaNotificacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prFormaNotificacao.AutoScrollMargin = Nothing
        Me.prFormaNotificacao.AutoScrollMinSize = Nothing
        Me.prFormaNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFormaNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.prFormaNotificacao.BackgroundImage = Nothing
        Me.prFormaNotificacao.BackgroundImageLayout = Nothing
        Me.prFormaNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFormaNotificacao.BorderStyle = Nothing
        Me.prFormaNotificacao.CausesValidation = Nothing
        Me.prFormaNotificacao.ComMascara = False
        Me.prFormaNotificacao.Enabled = False
        Me.prFormaNotificacao.LabelText = "Forma Notificação:"
        Me.prFormaNotificacao.LeftControl = 180
        Me.prFormaNotificacao.Location = New System.Drawing.Point(12, 39)
        Me.prFormaNotificacao.Mask = ""
        Me.prFormaNotificacao.MaxLenght = 0
        Me.prFormaNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFormaNotificacao.Multiline = False
        Me.prFormaNotificacao.Name = "prFormaNotificacao"
        Me.prFormaNotificacao.NoBorderReadOnly = True
        Me.prFormaNotificacao.ReadOnly = True
        Me.prFormaNotificacao.ReadOnly_ = True
        Me.prFormaNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFormaNotificacao.Size = New System.Drawing.Size(274, 20)
        Me.prFormaNotificacao.SomenteMaiusculas = False
        Me.prFormaNotificacao.TabelaAceitos = ""
        Me.prFormaNotificacao.TabelaNaoAceitos = ""
        Me.prFormaNotificacao.TabIndex = 1
        Me.prFormaNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prFormaNotificacao.UsarAceitosNaoAceitos = False
        Me.prFormaNotificacao.UseWaitCursor = Nothing
        '
        'prDataLimiteRecurso
        '
        Me.prDataLimiteRecurso.AccessibleRole = Nothing
        Me.prDataLimiteRecurso.AceitaAcentos = False
        Me.prDataLimiteRecurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prDataLimiteRecurso.AutoScrollMargin = Nothing
        Me.prDataLimiteRecurso.AutoScrollMinSize = Nothing
        Me.prDataLimiteRecurso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataLimiteRecurso.BackColor = System.Drawing.Color.Transparent
        Me.prDataLimiteRecurso.BackgroundImage = Nothing
        Me.prDataLimiteRecurso.BackgroundImageLayout = Nothing
        Me.prDataLimiteRecurso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLimiteRecurso.BorderStyle = Nothing
        Me.prDataLimiteRecurso.CausesValidation = Nothing
        Me.prDataLimiteRecurso.ComMascara = False
        Me.prDataLimiteRecurso.Enabled = False
        Me.prDataLimiteRecurso.LabelText = "Data Limite Recurso 1ª Instância:"
        Me.prDataLimiteRecurso.LeftControl = 180
        Me.prDataLimiteRecurso.Location = New System.Drawing.Point(12, 65)
        Me.prDataLimiteRecurso.Mask = ""
        Me.prDataLimiteRecurso.MaxLenght = 0
        Me.prDataLimiteRecurso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataLimiteRecurso.Multiline = False
        Me.prDataLimiteRecurso.Name = "prDataLimiteRecurso"
        Me.prDataLimiteRecurso.NoBorderReadOnly = True
        Me.prDataLimiteRecurso.ReadOnly = True
        Me.prDataLimiteRecurso.ReadOnly_ = True
        Me.prDataLimiteRecurso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataLimiteRecurso.Size = New System.Drawing.Size(274, 20)
        Me.prDataLimiteRecurso.SomenteMaiusculas = False
        Me.prDataLimiteRecurso.TabelaAceitos = ""
        Me.prDataLimiteRecurso.TabelaNaoAceitos = ""
        Me.prDataLimiteRecurso.TabIndex = 2
        Me.prDataLimiteRecurso.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prDataLimiteRecurso.UsarAceitosNaoAceitos = False
        Me.prDataLimiteRecurso.UseWaitCursor = Nothing
        '
        'ucConfirmacaoNotificacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prDataLimiteRecurso)
        Me.Controls.Add(Me.prFormaNotificacao)
        Me.Controls.Add(Me.prDataNotificacao)
        Me.MinimumSize = New System.Drawing.Size(297, 96)
        Me.Name = "ucConfirmacaoNotificacao"
        Me.Size = New System.Drawing.Size(297, 96)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDataNotificacao As JalsaRia.prTextBox
    Friend WithEvents prFormaNotificacao As JalsaRia.prTextBox
    Friend WithEvents prDataLimiteRecurso As JalsaRia.prTextBox

End Class
