<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfirmacaoDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfirmacaoDialog))
        Me.lbltext = New System.Windows.Forms.Label()
        Me.btnCancelar = New JalsaRia.prButton()
        Me.btnIncluirConsistente = New JalsaRia.prButton()
        Me.btnIncluirAnulado = New JalsaRia.prButton()
        Me.SuspendLayout()
        '
        'lbltext
        '
        Me.lbltext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbltext.Location = New System.Drawing.Point(13, 13)
        Me.lbltext.Name = "lbltext"
        Me.lbltext.Size = New System.Drawing.Size(419, 70)
        Me.lbltext.TabIndex = 4
        Me.lbltext.Text = "Label1"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(363, 95)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnIncluirConsistente
        '
        Me.btnIncluirConsistente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncluirConsistente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnIncluirConsistente.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnIncluirConsistente.Image = Global.FENROREL.My.Resources.Resources.ic_ait_consistente
        Me.btnIncluirConsistente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIncluirConsistente.Location = New System.Drawing.Point(88, 96)
        Me.btnIncluirConsistente.Name = "btnIncluirConsistente"
        Me.btnIncluirConsistente.Size = New System.Drawing.Size(140, 23)
        Me.btnIncluirConsistente.TabIndex = 3
        Me.btnIncluirConsistente.Text = "&Incluir Consistente"
        Me.btnIncluirConsistente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnIncluirAnulado
        '
        Me.btnIncluirAnulado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncluirAnulado.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnIncluirAnulado.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnIncluirAnulado.Image = Global.FENROREL.My.Resources.Resources.ic_ait_anulado
        Me.btnIncluirAnulado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIncluirAnulado.Location = New System.Drawing.Point(234, 96)
        Me.btnIncluirAnulado.Name = "btnIncluirAnulado"
        Me.btnIncluirAnulado.Size = New System.Drawing.Size(122, 23)
        Me.btnIncluirAnulado.TabIndex = 1
        Me.btnIncluirAnulado.Text = "Incluir &Anulado"
        Me.btnIncluirAnulado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ConfirmacaoDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 131)
        Me.Controls.Add(Me.lbltext)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnIncluirConsistente)
        Me.Controls.Add(Me.btnIncluirAnulado)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfirmacaoDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ConfirmacaoDialog"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIncluirConsistente As JalsaRia.prButton
    Friend WithEvents btnIncluirAnulado As JalsaRia.prButton
    Friend WithEvents btnCancelar As JalsaRia.prButton
    Private WithEvents lbltext As System.Windows.Forms.Label
End Class
