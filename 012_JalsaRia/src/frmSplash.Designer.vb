<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblMensagem = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblAviso = New System.Windows.Forms.Label
        Me.imgTeltalix = New System.Windows.Forms.PictureBox
        Me.imgCalmetec = New System.Windows.Forms.PictureBox
        Me.lblTituloLicenca = New System.Windows.Forms.Label
        Me.lblVersao = New System.Windows.Forms.Label
        Me.lblTituloDescricao = New System.Windows.Forms.Label
        Me.lblTitulo_0 = New System.Windows.Forms.Label
        Me.MainLayoutPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.imgTeltalix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCalmetec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.BackgroundImage = CType(resources.GetObject("MainLayoutPanel.BackgroundImage"), System.Drawing.Image)
        Me.MainLayoutPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainLayoutPanel.ColumnCount = 2
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 221.0!))
        Me.MainLayoutPanel.Controls.Add(Me.Panel1, 1, 0)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowCount = 1
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(496, 303)
        Me.MainLayoutPanel.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lblMensagem)
        Me.Panel1.Controls.Add(Me.lblCopyright)
        Me.Panel1.Controls.Add(Me.lblAviso)
        Me.Panel1.Controls.Add(Me.imgTeltalix)
        Me.Panel1.Controls.Add(Me.imgCalmetec)
        Me.Panel1.Controls.Add(Me.lblTituloLicenca)
        Me.Panel1.Controls.Add(Me.lblVersao)
        Me.Panel1.Controls.Add(Me.lblTituloDescricao)
        Me.Panel1.Controls.Add(Me.lblTitulo_0)
        Me.Panel1.Location = New System.Drawing.Point(125, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 297)
        Me.Panel1.TabIndex = 0
        '
        'lblMensagem
        '
        Me.lblMensagem.BackColor = System.Drawing.Color.Transparent
        Me.lblMensagem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMensagem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensagem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMensagem.Location = New System.Drawing.Point(9, 181)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMensagem.Size = New System.Drawing.Size(350, 35)
        Me.lblMensagem.TabIndex = 18
        Me.lblMensagem.Text = "Mensagem"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(9, 235)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(350, 14)
        Me.lblCopyright.TabIndex = 15
        Me.lblCopyright.Text = "Copyright© 2000 TELTALIX. Todos os direitos reservados."
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAviso
        '
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAviso.ForeColor = System.Drawing.Color.Black
        Me.lblAviso.Location = New System.Drawing.Point(6, 260)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAviso.Size = New System.Drawing.Size(353, 31)
        Me.lblAviso.TabIndex = 14
        Me.lblAviso.Text = "Este programa de computador é protegido pela lei de copyright conforme descrito n" & _
            "o comando 'Sobre...' da Ajuda."
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgTeltalix
        '
        Me.imgTeltalix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgTeltalix.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTeltalix.Image = CType(resources.GetObject("imgTeltalix.Image"), System.Drawing.Image)
        Me.imgTeltalix.Location = New System.Drawing.Point(299, 135)
        Me.imgTeltalix.Name = "imgTeltalix"
        Me.imgTeltalix.Size = New System.Drawing.Size(60, 26)
        Me.imgTeltalix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgTeltalix.TabIndex = 16
        Me.imgTeltalix.TabStop = False
        '
        'imgCalmetec
        '
        Me.imgCalmetec.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCalmetec.Image = CType(resources.GetObject("imgCalmetec.Image"), System.Drawing.Image)
        Me.imgCalmetec.Location = New System.Drawing.Point(160, 131)
        Me.imgCalmetec.Name = "imgCalmetec"
        Me.imgCalmetec.Size = New System.Drawing.Size(120, 32)
        Me.imgCalmetec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgCalmetec.TabIndex = 17
        Me.imgCalmetec.TabStop = False
        '
        'lblTituloLicenca
        '
        Me.lblTituloLicenca.BackColor = System.Drawing.Color.Transparent
        Me.lblTituloLicenca.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTituloLicenca.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTituloLicenca.Location = New System.Drawing.Point(160, 110)
        Me.lblTituloLicenca.Name = "lblTituloLicenca"
        Me.lblTituloLicenca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTituloLicenca.Size = New System.Drawing.Size(199, 18)
        Me.lblTituloLicenca.TabIndex = 13
        Me.lblTituloLicenca.Text = "Este produto está licenciado para:"
        Me.lblTituloLicenca.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblVersao
        '
        Me.lblVersao.BackColor = System.Drawing.Color.Transparent
        Me.lblVersao.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersao.Location = New System.Drawing.Point(191, 71)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersao.Size = New System.Drawing.Size(168, 13)
        Me.lblVersao.TabIndex = 12
        Me.lblVersao.Text = "Versão"
        Me.lblVersao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTituloDescricao
        '
        Me.lblTituloDescricao.BackColor = System.Drawing.Color.Transparent
        Me.lblTituloDescricao.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTituloDescricao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTituloDescricao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTituloDescricao.Location = New System.Drawing.Point(108, 51)
        Me.lblTituloDescricao.Name = "lblTituloDescricao"
        Me.lblTituloDescricao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTituloDescricao.Size = New System.Drawing.Size(251, 20)
        Me.lblTituloDescricao.TabIndex = 11
        Me.lblTituloDescricao.Text = "Sistema"
        Me.lblTituloDescricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTitulo_0
        '
        Me.lblTitulo_0.BackColor = System.Drawing.Color.Transparent
        Me.lblTitulo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitulo_0.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo_0.ForeColor = System.Drawing.Color.Black
        Me.lblTitulo_0.Location = New System.Drawing.Point(102, 10)
        Me.lblTitulo_0.Name = "lblTitulo_0"
        Me.lblTitulo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitulo_0.Size = New System.Drawing.Size(257, 35)
        Me.lblTitulo_0.TabIndex = 10
        Me.lblTitulo_0.Text = "SISTEMA"
        Me.lblTitulo_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.imgTeltalix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCalmetec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lblTitulo_0 As System.Windows.Forms.Label
    Public WithEvents lblMensagem As System.Windows.Forms.Label
    Public WithEvents lblCopyright As System.Windows.Forms.Label
    Public WithEvents lblAviso As System.Windows.Forms.Label
    Public WithEvents imgTeltalix As System.Windows.Forms.PictureBox
    Public WithEvents imgCalmetec As System.Windows.Forms.PictureBox
    Public WithEvents lblTituloLicenca As System.Windows.Forms.Label
    Public WithEvents lblVersao As System.Windows.Forms.Label
    Public WithEvents lblTituloDescricao As System.Windows.Forms.Label
End Class
