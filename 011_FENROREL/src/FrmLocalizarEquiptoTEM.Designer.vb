<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalizarEquiptoTEM
    Inherits PRInfraStr.Util.Forms.SCA.FrmLocalizarEquipto

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    'You can modify it using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.dtgEquiptos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgEquiptos
        '
        Me.dtgEquiptos.Controls.SetChildIndex(Me.chkInativos, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtIMEI, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtDescricao, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtCliente, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.cmbTipoConsulta, 0)
        '
        'txtCliente
        '
        Me.txtCliente.TabIndex = 4
        '
        'cmbTipoConsulta
        '
        Me.cmbTipoConsulta.TabIndex = 5
        '
        'txtIMEI
        '
        Me.txtIMEI.Location = New System.Drawing.Point(19, 66)
        '
        'txtDescricao
        '
        Me.txtDescricao.TabIndex = 3
        '
        'chkInativos
        '
        Me.chkInativos.TabIndex = 4
        '
        'FrmLocalizarEquiptoTEM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(628, 382)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmLocalizarEquiptoTEM"
        Me.dtgEquiptos.ResumeLayout(False)
        Me.dtgEquiptos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
