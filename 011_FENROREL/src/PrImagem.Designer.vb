<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrImagem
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
        Me.lblQtd = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnAvancaFoto = New System.Windows.Forms.Button
        Me.btnVoltaFoto = New System.Windows.Forms.Button
        Me.pcbImagem = New System.Windows.Forms.PictureBox
        CType(Me.pcbImagem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblQtd
        '
        Me.lblQtd.AutoSize = True
        Me.lblQtd.Location = New System.Drawing.Point(469, 371)
        Me.lblQtd.Name = "lblQtd"
        Me.lblQtd.Size = New System.Drawing.Size(24, 13)
        Me.lblQtd.TabIndex = 12
        Me.lblQtd.Text = "Qtd"
        '
        'lblNum
        '
        Me.lblNum.AutoSize = True
        Me.lblNum.Location = New System.Drawing.Point(448, 371)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(15, 13)
        Me.lblNum.TabIndex = 11
        Me.lblNum.Text = "N"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(460, 371)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "/"
        '
        'btnAvancaFoto
        '
        Me.btnAvancaFoto.Location = New System.Drawing.Point(491, 366)
        Me.btnAvancaFoto.Name = "btnAvancaFoto"
        Me.btnAvancaFoto.Size = New System.Drawing.Size(23, 23)
        Me.btnAvancaFoto.TabIndex = 9
        Me.btnAvancaFoto.Text = ">"
        Me.btnAvancaFoto.UseVisualStyleBackColor = True
        '
        'btnVoltaFoto
        '
        Me.btnVoltaFoto.Location = New System.Drawing.Point(425, 366)
        Me.btnVoltaFoto.Name = "btnVoltaFoto"
        Me.btnVoltaFoto.Size = New System.Drawing.Size(23, 23)
        Me.btnVoltaFoto.TabIndex = 8
        Me.btnVoltaFoto.Text = "<"
        Me.btnVoltaFoto.UseVisualStyleBackColor = True
        '
        'pcbImagem
        '
        Me.pcbImagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcbImagem.Image = My.Resources.Resources.imagem_enviada
        Me.pcbImagem.Location = New System.Drawing.Point(3, 3)
        Me.pcbImagem.Name = "pcbImagem"
        Me.pcbImagem.Size = New System.Drawing.Size(511, 359)
        Me.pcbImagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbImagem.TabIndex = 7
        Me.pcbImagem.TabStop = False
        '
        'PrImagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblQtd)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnAvancaFoto)
        Me.Controls.Add(Me.btnVoltaFoto)
        Me.Controls.Add(Me.pcbImagem)
        Me.Name = "PrImagem"
        Me.Size = New System.Drawing.Size(517, 393)
        CType(Me.pcbImagem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblQtd As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAvancaFoto As System.Windows.Forms.Button
    Friend WithEvents btnVoltaFoto As System.Windows.Forms.Button
    Friend WithEvents pcbImagem As System.Windows.Forms.PictureBox

End Class
