<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prCPFCNPJ
    Inherits prTextBase

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'prCPFCNPJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ComMascara = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Mask = CStr(1)
        Me.Name = "prCPFCNPJ"
        Me.Size = New System.Drawing.Size(117, 20)
        Me.Text = " "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
