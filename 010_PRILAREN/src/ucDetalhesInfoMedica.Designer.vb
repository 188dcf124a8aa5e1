<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetalhesInfoMedica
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
        Me.btnInfoMedica = New JalsaRia.prButton()
        Me.SuspendLayout()
        '
        'btnInfoMedica
        '
        Me.btnInfoMedica.AutoSize = True
        Me.btnInfoMedica.Location = New System.Drawing.Point(61, 42)
        Me.btnInfoMedica.Name = "btnInfoMedica"
        Me.btnInfoMedica.Size = New System.Drawing.Size(118, 23)
        Me.btnInfoMedica.TabIndex = 0
        Me.btnInfoMedica.Text = "Informações Médicas"
        Me.btnInfoMedica.UseVisualStyleBackColor = True
        '
        'ucDetalhesInfoMedica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.Controls.Add(Me.btnInfoMedica)
        Me.Name = "ucDetalhesInfoMedica"
        Me.Size = New System.Drawing.Size(230, 150)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInfoMedica As JalsaRia.prButton

End Class
