<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlertError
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlertError))
        Me.btnDetalhes = New System.Windows.Forms.Button()
        Me.txtDetalhes = New System.Windows.Forms.TextBox()
        Me.txtMensagem = New System.Windows.Forms.TextBox()
        Me.picConfirma = New System.Windows.Forms.PictureBox()
        Me.picCancel = New System.Windows.Forms.PictureBox()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.picConfirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDetalhes
        '
        Me.btnDetalhes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetalhes.Location = New System.Drawing.Point(252, 74)
        Me.btnDetalhes.Name = "btnDetalhes"
        Me.btnDetalhes.Size = New System.Drawing.Size(75, 23)
        Me.btnDetalhes.TabIndex = 0
        Me.btnDetalhes.Text = "Detalhes <<"
        Me.btnDetalhes.UseVisualStyleBackColor = True
        '
        'txtDetalhes
        '
        Me.txtDetalhes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDetalhes.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.txtDetalhes.Location = New System.Drawing.Point(12, 102)
        Me.txtDetalhes.Multiline = True
        Me.txtDetalhes.Name = "txtDetalhes"
        Me.txtDetalhes.ReadOnly = True
        Me.txtDetalhes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetalhes.Size = New System.Drawing.Size(315, 140)
        Me.txtDetalhes.TabIndex = 1
        '
        'txtMensagem
        '
        Me.txtMensagem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMensagem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMensagem.Location = New System.Drawing.Point(71, 12)
        Me.txtMensagem.Multiline = True
        Me.txtMensagem.Name = "txtMensagem"
        Me.txtMensagem.ReadOnly = True
        Me.txtMensagem.Size = New System.Drawing.Size(256, 50)
        Me.txtMensagem.TabIndex = 3
        Me.txtMensagem.TabStop = False
        '
        'picConfirma
        '
        Me.picConfirma.Image = CType(resources.GetObject("picConfirma.Image"), System.Drawing.Image)
        Me.picConfirma.Location = New System.Drawing.Point(12, 12)
        Me.picConfirma.Name = "picConfirma"
        Me.picConfirma.Size = New System.Drawing.Size(53, 50)
        Me.picConfirma.TabIndex = 4
        Me.picConfirma.TabStop = False
        Me.picConfirma.Visible = False
        '
        'picCancel
        '
        Me.picCancel.Image = CType(resources.GetObject("picCancel.Image"), System.Drawing.Image)
        Me.picCancel.Location = New System.Drawing.Point(21, 26)
        Me.picCancel.Name = "picCancel"
        Me.picCancel.Size = New System.Drawing.Size(53, 50)
        Me.picCancel.TabIndex = 5
        Me.picCancel.TabStop = False
        Me.picCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(171, 74)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmAlertError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 254)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.picCancel)
        Me.Controls.Add(Me.picConfirma)
        Me.Controls.Add(Me.txtMensagem)
        Me.Controls.Add(Me.btnDetalhes)
        Me.Controls.Add(Me.txtDetalhes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(347, 145)
        Me.Name = "frmAlertError"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aviso"
        Me.TopMost = True
        CType(Me.picConfirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDetalhes As System.Windows.Forms.Button
    Friend WithEvents txtDetalhes As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagem As System.Windows.Forms.TextBox
    Friend WithEvents picConfirma As System.Windows.Forms.PictureBox
    Friend WithEvents picCancel As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
