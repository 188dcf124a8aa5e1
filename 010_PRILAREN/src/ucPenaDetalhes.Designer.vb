<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPenaDetalhes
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
        Me.tabPenaTodas = New System.Windows.Forms.TabControl()
        Me.tabPena = New System.Windows.Forms.TabPage()
        Me.tabPenaJudicial = New System.Windows.Forms.TabPage()
        Me.tabPenaCalmetec = New System.Windows.Forms.TabPage()
        Me.lblCabecalho = New System.Windows.Forms.Label()
        Me.tabPenaTodas.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPenaTodas
        '
        Me.tabPenaTodas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabPenaTodas.Controls.Add(Me.tabPena)
        Me.tabPenaTodas.Controls.Add(Me.tabPenaJudicial)
        Me.tabPenaTodas.Controls.Add(Me.tabPenaCalmetec)
        Me.tabPenaTodas.Location = New System.Drawing.Point(0, 18)
        Me.tabPenaTodas.Name = "tabPenaTodas"
        Me.tabPenaTodas.SelectedIndex = 0
        Me.tabPenaTodas.Size = New System.Drawing.Size(534, 345)
        Me.tabPenaTodas.TabIndex = 0
        '
        'tabPena
        '
        Me.tabPena.Location = New System.Drawing.Point(4, 22)
        Me.tabPena.Name = "tabPena"
        Me.tabPena.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPena.Size = New System.Drawing.Size(526, 319)
        Me.tabPena.TabIndex = 0
        Me.tabPena.Text = "Pena"
        Me.tabPena.UseVisualStyleBackColor = True
        '
        'tabPenaJudicial
        '
        Me.tabPenaJudicial.Location = New System.Drawing.Point(4, 22)
        Me.tabPenaJudicial.Name = "tabPenaJudicial"
        Me.tabPenaJudicial.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPenaJudicial.Size = New System.Drawing.Size(526, 337)
        Me.tabPenaJudicial.TabIndex = 1
        Me.tabPenaJudicial.Text = "Pena Judicial"
        Me.tabPenaJudicial.UseVisualStyleBackColor = True
        '
        'tabPenaCalmetec
        '
        Me.tabPenaCalmetec.Location = New System.Drawing.Point(4, 22)
        Me.tabPenaCalmetec.Name = "tabPenaCalmetec"
        Me.tabPenaCalmetec.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPenaCalmetec.Size = New System.Drawing.Size(526, 337)
        Me.tabPenaCalmetec.TabIndex = 2
        Me.tabPenaCalmetec.Text = "Pena CALMETEC"
        Me.tabPenaCalmetec.UseVisualStyleBackColor = True
        '
        'lblCabecalho
        '
        Me.lblCabecalho.AutoSize = True
        Me.lblCabecalho.Location = New System.Drawing.Point(3, 2)
        Me.lblCabecalho.Name = "lblCabecalho"
        Me.lblCabecalho.Size = New System.Drawing.Size(0, 13)
        Me.lblCabecalho.TabIndex = 1
        '
        'ucPenaDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblCabecalho)
        Me.Controls.Add(Me.tabPenaTodas)
        Me.Name = "ucPenaDetalhes"
        Me.Size = New System.Drawing.Size(534, 363)
        Me.tabPenaTodas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabPenaTodas As System.Windows.Forms.TabControl
    Friend WithEvents tabPena As System.Windows.Forms.TabPage
    Friend WithEvents tabPenaJudicial As System.Windows.Forms.TabPage
    Friend WithEvents tabPenaCalmetec As System.Windows.Forms.TabPage
    Friend WithEvents lblCabecalho As System.Windows.Forms.Label

End Class
