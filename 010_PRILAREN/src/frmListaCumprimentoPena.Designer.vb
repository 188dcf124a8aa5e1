<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaCumprimentoPena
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
        Me.UcListaCumprimentoPena1 = New PRILAREN.ucListaCumprimentoPena()
        Me.SuspendLayout()
        '
        'UcListaCumprimentoPena1
        '
        Me.UcListaCumprimentoPena1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcListaCumprimentoPena1.Location = New System.Drawing.Point(0, 0)
        Me.UcListaCumprimentoPena1.Name = "UcListaCumprimentoPena1"
        Me.UcListaCumprimentoPena1.Size = New System.Drawing.Size(656, 394)
        Me.UcListaCumprimentoPena1.TabIndex = 0
        '
        'frmListaCumprimentoPena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 394)
        Me.Controls.Add(Me.UcListaCumprimentoPena1)
        Me.MinimumSize = New System.Drawing.Size(284, 264)
        Me.Name = "frmListaCumprimentoPena"
        Me.Text = "Cumprimento Pena - Condutor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcListaCumprimentoPena1 As PRILAREN.ucListaCumprimentoPena
End Class
