<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferencias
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
        Me.prPastaOficio = New JalsaRia.prTextBox()
        Me.btnProcurar = New System.Windows.Forms.Button()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.SuspendLayout()
        '
        'prPastaOficio
        '
        Me.prPastaOficio.LabelText = "Pasta dos ofícios: "
        Me.prPastaOficio.LeftControl = 110
        Me.prPastaOficio.Location = New System.Drawing.Point(12, 12)
        Me.prPastaOficio.MaxLenght = 260
        Me.prPastaOficio.MaxLength = 260
        Me.prPastaOficio.Name = "prPastaOficio"
        Me.prPastaOficio.Size = New System.Drawing.Size(450, 20)
        Me.prPastaOficio.TabIndex = 0
        Me.prPastaOficio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'btnProcurar
        '
        Me.btnProcurar.Location = New System.Drawing.Point(468, 10)
        Me.btnProcurar.Name = "btnProcurar"
        Me.btnProcurar.Size = New System.Drawing.Size(30, 23)
        Me.btnProcurar.TabIndex = 1
        Me.btnProcurar.Text = "..."
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(516, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 2
        '
        'frmPreferencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 97)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.btnProcurar)
        Me.Controls.Add(Me.prPastaOficio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPreferencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferências"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prPastaOficio As JalsaRia.prTextBox
    Friend WithEvents btnProcurar As System.Windows.Forms.Button
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
