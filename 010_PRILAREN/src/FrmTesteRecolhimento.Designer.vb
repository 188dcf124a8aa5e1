<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTesteRecolhimento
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
        Me.prReq = New JalsaRia.prTextBox()
        Me.btnRecolhimento = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'prReq
        '
        Me.prReq.AccessibleRole = Nothing
        Me.prReq.AceitaAcentos = True
        Me.prReq.AutoCompleteMask = False
        Me.prReq.AutoScrollMargin = Nothing
        Me.prReq.AutoScrollMinSize = Nothing
        Me.prReq.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prReq.BackColor = System.Drawing.Color.Transparent
        Me.prReq.BackgroundImage = Nothing
        Me.prReq.BackgroundImageLayout = Nothing
        Me.prReq.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prReq.BorderStyle = Nothing
        Me.prReq.CausesValidation = Nothing
        Me.prReq.ComMascara = False
        Me.prReq.LabelText = "Requerimento:"
        Me.prReq.LeftControl = 100
        Me.prReq.LimpaQuandoZero = True
        Me.prReq.Location = New System.Drawing.Point(12, 12)
        Me.prReq.Mask = ""
        Me.prReq.MaxLenght = 12
        Me.prReq.MaxLength = 12
        Me.prReq.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prReq.Multiline = False
        Me.prReq.Name = "prReq"
        Me.prReq.NoBorderReadOnly = True
        Me.prReq.ReadOnly = False
        Me.prReq.ReadOnly_ = False
        Me.prReq.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prReq.SelectedText = ""
        Me.prReq.SelectionLength = 0
        Me.prReq.SelectionStart = 0
        Me.prReq.Size = New System.Drawing.Size(277, 20)
        Me.prReq.SomenteMaiusculas = False
        Me.prReq.TabelaAceitos = ""
        Me.prReq.TabelaNaoAceitos = ""
        Me.prReq.TabIndex = 15
        Me.prReq.TextValor = CType(0, Long)
        Me.prReq.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prReq.UsarAceitosNaoAceitos = False
        Me.prReq.UseWaitCursor = Nothing
        Me.prReq.VlrMaxDecimais = CType(0, Short)
        Me.prReq.VlrMaxTamanho = CType(0, Short)
        '
        'btnRecolhimento
        '
        Me.btnRecolhimento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRecolhimento.Location = New System.Drawing.Point(103, 47)
        Me.btnRecolhimento.Name = "btnRecolhimento"
        Me.btnRecolhimento.Size = New System.Drawing.Size(83, 23)
        Me.btnRecolhimento.TabIndex = 16
        Me.btnRecolhimento.Text = "Recolhimento"
        Me.btnRecolhimento.UseVisualStyleBackColor = True
        '
        'FrmTesteRecolhimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(297, 92)
        Me.Controls.Add(Me.btnRecolhimento)
        Me.Controls.Add(Me.prReq)
        Me.Name = "FrmTesteRecolhimento"
        Me.Text = "FrmTesteRecolhimento"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prReq As JalsaRia.prTextBox
    Friend WithEvents btnRecolhimento As System.Windows.Forms.Button
End Class
