<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRequisitos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRequisitos))
        Me.tabRequisitos = New System.Windows.Forms.TabControl
        Me.tabConfigMin = New System.Windows.Forms.TabPage
        Me.lblConfigMin = New System.Windows.Forms.Label
        Me.tabConfigRec = New System.Windows.Forms.TabPage
        Me.lblConfigRec = New System.Windows.Forms.Label
        Me.btnFechar = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.tabRequisitos.SuspendLayout()
        Me.tabConfigMin.SuspendLayout()
        Me.tabConfigRec.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabRequisitos
        '
        Me.tabRequisitos.Controls.Add(Me.tabConfigMin)
        Me.tabRequisitos.Controls.Add(Me.tabConfigRec)
        Me.tabRequisitos.Location = New System.Drawing.Point(6, 9)
        Me.tabRequisitos.Name = "tabRequisitos"
        Me.tabRequisitos.SelectedIndex = 0
        Me.tabRequisitos.Size = New System.Drawing.Size(407, 297)
        Me.tabRequisitos.TabIndex = 0
        '
        'tabConfigMin
        '
        Me.tabConfigMin.Controls.Add(Me.lblConfigMin)
        Me.tabConfigMin.Location = New System.Drawing.Point(4, 22)
        Me.tabConfigMin.Name = "tabConfigMin"
        Me.tabConfigMin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfigMin.Size = New System.Drawing.Size(399, 271)
        Me.tabConfigMin.TabIndex = 0
        Me.tabConfigMin.Text = "Configuração Mínima"
        Me.tabConfigMin.UseVisualStyleBackColor = True
        '
        'lblConfigMin
        '
        Me.lblConfigMin.AutoSize = True
        Me.lblConfigMin.Location = New System.Drawing.Point(6, 13)
        Me.lblConfigMin.Name = "lblConfigMin"
        Me.lblConfigMin.Size = New System.Drawing.Size(357, 247)
        Me.lblConfigMin.TabIndex = 0
        Me.lblConfigMin.Text = resources.GetString("lblConfigMin.Text")
        '
        'tabConfigRec
        '
        Me.tabConfigRec.Controls.Add(Me.lblConfigRec)
        Me.tabConfigRec.Location = New System.Drawing.Point(4, 22)
        Me.tabConfigRec.Name = "tabConfigRec"
        Me.tabConfigRec.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfigRec.Size = New System.Drawing.Size(399, 271)
        Me.tabConfigRec.TabIndex = 1
        Me.tabConfigRec.Text = "Configuração Recomendada"
        Me.tabConfigRec.UseVisualStyleBackColor = True
        '
        'lblConfigRec
        '
        Me.lblConfigRec.AutoSize = True
        Me.lblConfigRec.Location = New System.Drawing.Point(6, 13)
        Me.lblConfigRec.Name = "lblConfigRec"
        Me.lblConfigRec.Size = New System.Drawing.Size(307, 247)
        Me.lblConfigRec.TabIndex = 1
        Me.lblConfigRec.Text = resources.GetString("lblConfigRec.Text")
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(338, 308)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(257, 308)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 3
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'frmRequisitos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 335)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.tabRequisitos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRequisitos"
        Me.Text = "Requisitos para o funcionamento do sistema"
        Me.tabRequisitos.ResumeLayout(False)
        Me.tabConfigMin.ResumeLayout(False)
        Me.tabConfigMin.PerformLayout()
        Me.tabConfigRec.ResumeLayout(False)
        Me.tabConfigRec.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabRequisitos As System.Windows.Forms.TabControl
    Friend WithEvents tabConfigMin As System.Windows.Forms.TabPage
    Friend WithEvents tabConfigRec As System.Windows.Forms.TabPage
    Friend WithEvents lblConfigRec As System.Windows.Forms.Label
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents lblConfigMin As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
