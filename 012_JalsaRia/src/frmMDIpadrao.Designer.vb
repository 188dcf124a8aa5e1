Partial Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDIpadrao))
        Me.mnuGID = New System.Windows.Forms.MenuStrip
        Me.mnuFileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLogonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBloquearSecaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTrocarSenhaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPreferenciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBancosDeDadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModulosExternosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMensagensRecebidasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAcoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBtnLateraisPrListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBtnEsconderCriteriosListaAoLocalizar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tlbGID = New System.Windows.Forms.ToolStrip
        Me.statusGID = New System.Windows.Forms.StatusStrip
        Me.statusLbl1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusLbl5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.statusProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.tooltipMDI = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureSplash = New System.Windows.Forms.PictureBox
        Me.picTeste = New System.Windows.Forms.PictureBox
        Me.picTreinamento = New System.Windows.Forms.PictureBox
        Me.mnuGID.SuspendLayout()
        Me.statusGID.SuspendLayout()
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTeste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTreinamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuGID
        '
        Me.mnuGID.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileMenu, Me.mnuAcoes, Me.mnuViewMenu, Me.mnuWindowsMenu, Me.mnuHelpMenu})
        Me.mnuGID.Location = New System.Drawing.Point(0, 0)
        Me.mnuGID.MdiWindowListItem = Me.mnuWindowsMenu
        Me.mnuGID.Name = "mnuGID"
        Me.mnuGID.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuGID.Size = New System.Drawing.Size(632, 24)
        Me.mnuGID.TabIndex = 5
        Me.mnuGID.Text = "MenuStrip"
        '
        'mnuFileMenu
        '
        Me.mnuFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLogonToolStripMenuItem, Me.mnuBloquearSecaoToolStripMenuItem, Me.mnuTrocarSenhaToolStripMenuItem, Me.mnuToolStripSeparator9, Me.mnuPreferenciasToolStripMenuItem, Me.mnuBancosDeDadosToolStripMenuItem, Me.mnuAtualizacaoDeTabelasToolStripMenuItem, Me.mnuModulosExternosToolStripMenuItem, Me.mnuToolStripSeparator5, Me.mnuMensagensRecebidasToolStripMenuItem, Me.mnuToolStripSeparator4, Me.mnuExitToolStripMenuItem})
        Me.mnuFileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuFileMenu.Name = "mnuFileMenu"
        Me.mnuFileMenu.Size = New System.Drawing.Size(61, 20)
        Me.mnuFileMenu.Text = "&Arquivo"
        '
        'mnuLogonToolStripMenuItem
        '
        Me.mnuLogonToolStripMenuItem.Image = CType(resources.GetObject("mnuLogonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.mnuLogonToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuLogonToolStripMenuItem.Name = "mnuLogonToolStripMenuItem"
        Me.mnuLogonToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuLogonToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuLogonToolStripMenuItem.Text = "&Logon..."
        '
        'mnuBloquearSecaoToolStripMenuItem
        '
        Me.mnuBloquearSecaoToolStripMenuItem.Image = CType(resources.GetObject("mnuBloquearSecaoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.mnuBloquearSecaoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuBloquearSecaoToolStripMenuItem.Name = "mnuBloquearSecaoToolStripMenuItem"
        Me.mnuBloquearSecaoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuBloquearSecaoToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuBloquearSecaoToolStripMenuItem.Text = "&Bloquear Sessão"
        '
        'mnuTrocarSenhaToolStripMenuItem
        '
        Me.mnuTrocarSenhaToolStripMenuItem.Name = "mnuTrocarSenhaToolStripMenuItem"
        Me.mnuTrocarSenhaToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuTrocarSenhaToolStripMenuItem.Text = "&Trocar Senha..."
        '
        'mnuToolStripSeparator9
        '
        Me.mnuToolStripSeparator9.Name = "mnuToolStripSeparator9"
        Me.mnuToolStripSeparator9.Size = New System.Drawing.Size(200, 6)
        '
        'mnuPreferenciasToolStripMenuItem
        '
        Me.mnuPreferenciasToolStripMenuItem.Image = CType(resources.GetObject("mnuPreferenciasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.mnuPreferenciasToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreferenciasToolStripMenuItem.Name = "mnuPreferenciasToolStripMenuItem"
        Me.mnuPreferenciasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuPreferenciasToolStripMenuItem.Text = "Preferências..."
        '
        'mnuBancosDeDadosToolStripMenuItem
        '
        Me.mnuBancosDeDadosToolStripMenuItem.Name = "mnuBancosDeDadosToolStripMenuItem"
        Me.mnuBancosDeDadosToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuBancosDeDadosToolStripMenuItem.Text = "Bancos de Dados..."
        '
        'mnuAtualizacaoDeTabelasToolStripMenuItem
        '
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem.Image = CType(resources.GetObject("mnuAtualizacaoDeTabelasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem.Name = "mnuAtualizacaoDeTabelasToolStripMenuItem"
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuAtualizacaoDeTabelasToolStripMenuItem.Text = "Atualização de Tabelas..."
        '
        'mnuModulosExternosToolStripMenuItem
        '
        Me.mnuModulosExternosToolStripMenuItem.Name = "mnuModulosExternosToolStripMenuItem"
        Me.mnuModulosExternosToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuModulosExternosToolStripMenuItem.Text = "Módulos Externos..."
        '
        'mnuToolStripSeparator5
        '
        Me.mnuToolStripSeparator5.Name = "mnuToolStripSeparator5"
        Me.mnuToolStripSeparator5.Size = New System.Drawing.Size(200, 6)
        '
        'mnuMensagensRecebidasToolStripMenuItem
        '
        Me.mnuMensagensRecebidasToolStripMenuItem.Name = "mnuMensagensRecebidasToolStripMenuItem"
        Me.mnuMensagensRecebidasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuMensagensRecebidasToolStripMenuItem.Text = "Mensagens Recebidas..."
        '
        'mnuToolStripSeparator4
        '
        Me.mnuToolStripSeparator4.Name = "mnuToolStripSeparator4"
        Me.mnuToolStripSeparator4.Size = New System.Drawing.Size(200, 6)
        '
        'mnuExitToolStripMenuItem
        '
        Me.mnuExitToolStripMenuItem.Name = "mnuExitToolStripMenuItem"
        Me.mnuExitToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.mnuExitToolStripMenuItem.Text = "Sai&r"
        '
        'mnuAcoes
        '
        Me.mnuAcoes.Enabled = False
        Me.mnuAcoes.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.mnuAcoes.Name = "mnuAcoes"
        Me.mnuAcoes.Size = New System.Drawing.Size(51, 20)
        Me.mnuAcoes.Text = "Ações"
        '
        'mnuViewMenu
        '
        Me.mnuViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolBarToolStripMenuItem, Me.mnuStatusBarToolStripMenuItem, Me.mnuBtnLateraisPrListToolStripMenuItem, Me.mnuBtnEsconderCriteriosListaAoLocalizar})
        Me.mnuViewMenu.Name = "mnuViewMenu"
        Me.mnuViewMenu.Size = New System.Drawing.Size(47, 20)
        Me.mnuViewMenu.Text = "E&xibir"
        '
        'mnuToolBarToolStripMenuItem
        '
        Me.mnuToolBarToolStripMenuItem.Checked = True
        Me.mnuToolBarToolStripMenuItem.CheckOnClick = True
        Me.mnuToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuToolBarToolStripMenuItem.Name = "mnuToolBarToolStripMenuItem"
        Me.mnuToolBarToolStripMenuItem.Size = New System.Drawing.Size(320, 22)
        Me.mnuToolBarToolStripMenuItem.Text = "&Barra de Ferramentas"
        '
        'mnuStatusBarToolStripMenuItem
        '
        Me.mnuStatusBarToolStripMenuItem.Checked = True
        Me.mnuStatusBarToolStripMenuItem.CheckOnClick = True
        Me.mnuStatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusBarToolStripMenuItem.Name = "mnuStatusBarToolStripMenuItem"
        Me.mnuStatusBarToolStripMenuItem.Size = New System.Drawing.Size(320, 22)
        Me.mnuStatusBarToolStripMenuItem.Text = "&Barra de Status"
        '
        'mnuBtnLateraisPrListToolStripMenuItem
        '
        Me.mnuBtnLateraisPrListToolStripMenuItem.CheckOnClick = True
        Me.mnuBtnLateraisPrListToolStripMenuItem.Name = "mnuBtnLateraisPrListToolStripMenuItem"
        Me.mnuBtnLateraisPrListToolStripMenuItem.Size = New System.Drawing.Size(320, 22)
        Me.mnuBtnLateraisPrListToolStripMenuItem.Text = "Botões Laterais nas Listas"
        '
        'mnuBtnEsconderCriteriosListaAoLocalizar
        '
        Me.mnuBtnEsconderCriteriosListaAoLocalizar.CheckOnClick = True
        Me.mnuBtnEsconderCriteriosListaAoLocalizar.Name = "mnuBtnEsconderCriteriosListaAoLocalizar"
        Me.mnuBtnEsconderCriteriosListaAoLocalizar.Size = New System.Drawing.Size(320, 22)
        Me.mnuBtnEsconderCriteriosListaAoLocalizar.Text = "Esconder painel de critérios de lista ao localizar"
        '
        'mnuWindowsMenu
        '
        Me.mnuWindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArrangeIconsToolStripMenuItem, Me.mnuCloseAllToolStripMenuItem})
        Me.mnuWindowsMenu.Name = "mnuWindowsMenu"
        Me.mnuWindowsMenu.Size = New System.Drawing.Size(51, 20)
        Me.mnuWindowsMenu.Text = "&Janela"
        '
        'mnuArrangeIconsToolStripMenuItem
        '
        Me.mnuArrangeIconsToolStripMenuItem.Name = "mnuArrangeIconsToolStripMenuItem"
        Me.mnuArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.mnuArrangeIconsToolStripMenuItem.Text = "&Organizar Janelas"
        '
        'mnuCloseAllToolStripMenuItem
        '
        Me.mnuCloseAllToolStripMenuItem.Name = "mnuCloseAllToolStripMenuItem"
        Me.mnuCloseAllToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.mnuCloseAllToolStripMenuItem.Text = "Fechar Todas as Janelas"
        '
        'mnuHelpMenu
        '
        Me.mnuHelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContentsToolStripMenuItem, Me.mnuToolStripSeparator8, Me.mnuAboutToolStripMenuItem})
        Me.mnuHelpMenu.Name = "mnuHelpMenu"
        Me.mnuHelpMenu.Size = New System.Drawing.Size(50, 20)
        Me.mnuHelpMenu.Text = "&Ajuda"
        '
        'mnuContentsToolStripMenuItem
        '
        Me.mnuContentsToolStripMenuItem.Image = CType(resources.GetObject("mnuContentsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.mnuContentsToolStripMenuItem.Name = "mnuContentsToolStripMenuItem"
        Me.mnuContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuContentsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.mnuContentsToolStripMenuItem.Text = "&Tópicos de Ajuda <sistema>"
        '
        'mnuToolStripSeparator8
        '
        Me.mnuToolStripSeparator8.Name = "mnuToolStripSeparator8"
        Me.mnuToolStripSeparator8.Size = New System.Drawing.Size(268, 6)
        '
        'mnuAboutToolStripMenuItem
        '
        Me.mnuAboutToolStripMenuItem.Name = "mnuAboutToolStripMenuItem"
        Me.mnuAboutToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.mnuAboutToolStripMenuItem.Text = "&Sobre <sistema>..."
        '
        'tlbGID
        '
        Me.tlbGID.Location = New System.Drawing.Point(0, 24)
        Me.tlbGID.Name = "tlbGID"
        Me.tlbGID.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tlbGID.Size = New System.Drawing.Size(632, 25)
        Me.tlbGID.TabIndex = 6
        Me.tlbGID.Text = "ToolStrip"
        '
        'statusGID
        '
        Me.statusGID.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusLbl1, Me.statusLbl2, Me.statusLbl3, Me.statusLbl4, Me.statusLbl5, Me.statusProgressBar})
        Me.statusGID.Location = New System.Drawing.Point(0, 429)
        Me.statusGID.Name = "statusGID"
        Me.statusGID.Size = New System.Drawing.Size(632, 24)
        Me.statusGID.TabIndex = 7
        Me.statusGID.Text = "StatusStrip"
        '
        'statusLbl1
        '
        Me.statusLbl1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl1.Name = "statusLbl1"
        Me.statusLbl1.Size = New System.Drawing.Size(64, 19)
        Me.statusLbl1.Text = "statusLbl1"
        '
        'statusLbl2
        '
        Me.statusLbl2.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl2.Name = "statusLbl2"
        Me.statusLbl2.Size = New System.Drawing.Size(64, 19)
        Me.statusLbl2.Text = "statusLbl2"
        '
        'statusLbl3
        '
        Me.statusLbl3.AutoSize = False
        Me.statusLbl3.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl3.Name = "statusLbl3"
        Me.statusLbl3.Size = New System.Drawing.Size(358, 19)
        Me.statusLbl3.Spring = True
        Me.statusLbl3.Text = "statusLbl3"
        Me.statusLbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusLbl4
        '
        Me.statusLbl4.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl4.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl4.Name = "statusLbl4"
        Me.statusLbl4.Size = New System.Drawing.Size(81, 19)
        Me.statusLbl4.Text = "dd/mm/aaaa"
        '
        'statusLbl5
        '
        Me.statusLbl5.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statusLbl5.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusLbl5.Name = "statusLbl5"
        Me.statusLbl5.Size = New System.Drawing.Size(50, 19)
        Me.statusLbl5.Text = "hh:mm"
        '
        'statusProgressBar
        '
        Me.statusProgressBar.Name = "statusProgressBar"
        Me.statusProgressBar.Size = New System.Drawing.Size(100, 16)
        Me.statusProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PictureSplash
        '
        Me.PictureSplash.Location = New System.Drawing.Point(47, 96)
        Me.PictureSplash.Name = "PictureSplash"
        Me.PictureSplash.Size = New System.Drawing.Size(174, 144)
        Me.PictureSplash.TabIndex = 17
        Me.PictureSplash.TabStop = False
        '
        'picTeste
        '
        Me.picTeste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTeste.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.picTeste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.picTeste.Cursor = System.Windows.Forms.Cursors.Default
        Me.picTeste.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picTeste.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picTeste.Image = CType(resources.GetObject("picTeste.Image"), System.Drawing.Image)
        Me.picTeste.Location = New System.Drawing.Point(0, 49)
        Me.picTeste.Name = "picTeste"
        Me.picTeste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picTeste.Size = New System.Drawing.Size(632, 382)
        Me.picTeste.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTeste.TabIndex = 13
        Me.picTeste.TabStop = False
        Me.picTeste.Visible = False
        '
        'picTreinamento
        '
        Me.picTreinamento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTreinamento.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.picTreinamento.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.picTreinamento.Cursor = System.Windows.Forms.Cursors.Default
        Me.picTreinamento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picTreinamento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picTreinamento.Image = CType(resources.GetObject("picTreinamento.Image"), System.Drawing.Image)
        Me.picTreinamento.Location = New System.Drawing.Point(0, 49)
        Me.picTreinamento.Name = "picTreinamento"
        Me.picTreinamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picTreinamento.Size = New System.Drawing.Size(632, 382)
        Me.picTreinamento.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTreinamento.TabIndex = 15
        Me.picTreinamento.TabStop = False
        Me.picTreinamento.Visible = False
        '
        'frmMDIpadrao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.tlbGID)
        Me.Controls.Add(Me.mnuGID)
        Me.Controls.Add(Me.PictureSplash)
        Me.Controls.Add(Me.statusGID)
        Me.Controls.Add(Me.picTreinamento)
        Me.Controls.Add(Me.picTeste)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnuGID
        Me.Name = "frmMDIpadrao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TELTALIX Gerenciador de Aplicações"
        Me.mnuGID.ResumeLayout(False)
        Me.mnuGID.PerformLayout()
        Me.statusGID.ResumeLayout(False)
        Me.statusGID.PerformLayout()
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTeste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTreinamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents mnuContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tlbGID As System.Windows.Forms.ToolStrip
    Private WithEvents mnuFileMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuViewMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuHelpMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuWindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mnuToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mnuAboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
