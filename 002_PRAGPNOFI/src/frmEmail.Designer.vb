<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Me.components = New System.ComponentModel.Container()
        Me.prCC = New JalsaRia.prTextBox()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.prPara = New JalsaRia.prTextBox()
        Me.prRemetente = New JalsaRia.prCombo()
        Me.prAssunto = New JalsaRia.prTextBox()
        Me.lblAnexo = New System.Windows.Forms.Label()
        Me.prAddProc = New JalsaRia.prButton()
        Me.clbAnexos = New System.Windows.Forms.CheckedListBox()
        Me.prAdicionar = New JalsaRia.prButton()
        Me.prRemover = New JalsaRia.prButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lstProcessos = New System.Windows.Forms.ListBox()
        Me.lblProcessos = New System.Windows.Forms.Label()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.prCorpo = New JalsaRia.prEditorRTF()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.btnOficio = New JalsaRia.prButton()
        Me.SuspendLayout()
        '
        'prCC
        '
        Me.prCC.AccessibleRole = Nothing
        Me.prCC.AceitaAcentos = True
        Me.prCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCC.AutoCompleteMask = False
        Me.prCC.AutoScrollMargin = Nothing
        Me.prCC.AutoScrollMinSize = Nothing
        Me.prCC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCC.BackColor = System.Drawing.Color.Transparent
        Me.prCC.BackgroundImage = Nothing
        Me.prCC.BackgroundImageLayout = Nothing
        Me.prCC.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCC.BorderStyle = Nothing
        Me.prCC.CausesValidation = Nothing
        Me.prCC.ComMascara = False
        Me.prCC.LabelText = "CC: "
        Me.prCC.LeftControl = 80
        Me.prCC.LimpaQuandoZero = True
        Me.prCC.Location = New System.Drawing.Point(12, 64)
        Me.prCC.Mask = ""
        Me.prCC.MaxLenght = 80
        Me.prCC.MaxLength = 80
        Me.prCC.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCC.Multiline = False
        Me.prCC.Name = "prCC"
        Me.prCC.NoBorderReadOnly = False
        Me.prCC.ReadOnly = False
        Me.prCC.ReadOnly_ = False
        Me.prCC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCC.SelectedText = ""
        Me.prCC.SelectionLength = 0
        Me.prCC.SelectionStart = 0
        Me.prCC.Size = New System.Drawing.Size(512, 20)
        Me.prCC.SomenteMaiusculas = False
        Me.prCC.TabelaAceitos = ""
        Me.prCC.TabelaNaoAceitos = ""
        Me.prCC.TabIndex = 0
        Me.prCC.TextValor = 0.0R
        Me.prCC.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCC.UsarAceitosNaoAceitos = False
        Me.prCC.UseWaitCursor = Nothing
        Me.prCC.VlrMaxDecimais = CType(0, Short)
        Me.prCC.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(547, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'prPara
        '
        Me.prPara.AccessibleRole = Nothing
        Me.prPara.AceitaAcentos = True
        Me.prPara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prPara.AutoCompleteMask = False
        Me.prPara.AutoScrollMargin = Nothing
        Me.prPara.AutoScrollMinSize = Nothing
        Me.prPara.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPara.BackColor = System.Drawing.Color.Transparent
        Me.prPara.BackgroundImage = Nothing
        Me.prPara.BackgroundImageLayout = Nothing
        Me.prPara.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPara.BorderStyle = Nothing
        Me.prPara.CausesValidation = Nothing
        Me.prPara.ComMascara = False
        Me.prPara.LabelText = "Para:"
        Me.prPara.LeftControl = 80
        Me.prPara.LimpaQuandoZero = True
        Me.prPara.Location = New System.Drawing.Point(12, 38)
        Me.prPara.Mask = ""
        Me.prPara.MaxLenght = 80
        Me.prPara.MaxLength = 80
        Me.prPara.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPara.Multiline = False
        Me.prPara.Name = "prPara"
        Me.prPara.NoBorderReadOnly = False
        Me.prPara.ReadOnly = False
        Me.prPara.ReadOnly_ = False
        Me.prPara.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPara.SelectedText = ""
        Me.prPara.SelectionLength = 0
        Me.prPara.SelectionStart = 0
        Me.prPara.Size = New System.Drawing.Size(512, 20)
        Me.prPara.SomenteMaiusculas = False
        Me.prPara.TabelaAceitos = ""
        Me.prPara.TabelaNaoAceitos = ""
        Me.prPara.TabIndex = 2
        Me.prPara.TextValor = 0.0R
        Me.prPara.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPara.UsarAceitosNaoAceitos = False
        Me.prPara.UseWaitCursor = Nothing
        Me.prPara.VlrMaxDecimais = CType(0, Short)
        Me.prPara.VlrMaxTamanho = CType(0, Short)
        '
        'prRemetente
        '
        Me.prRemetente.AceitaAcentos = True
        Me.prRemetente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prRemetente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prRemetente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prRemetente.ChaveHistorico = ""
        Me.prRemetente.ColDelim = "|"
        Me.prRemetente.DisplayMember = ""
        Me.prRemetente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prRemetente.LabelText = "Remetente:"
        Me.prRemetente.LeftControl = 80
        Me.prRemetente.ListIndex = -1
        Me.prRemetente.Location = New System.Drawing.Point(12, 11)
        Me.prRemetente.MaxLength = 80
        Me.prRemetente.Name = "prRemetente"
        Me.prRemetente.ReadOnly = False
        Me.prRemetente.ReadOnly_ = False
        Me.prRemetente.SelectedIndex = -1
        Me.prRemetente.SelectedItem = Nothing
        Me.prRemetente.SelectionLength = -1
        Me.prRemetente.SelectionStart = -1
        Me.prRemetente.Size = New System.Drawing.Size(512, 21)
        Me.prRemetente.SomenteMaiusculas = False
        Me.prRemetente.Sorted = False
        Me.prRemetente.TabIndex = 3
        Me.prRemetente.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prRemetente.UsarHistorico = False
        Me.prRemetente.Value = Nothing
        Me.prRemetente.ValueCol = 0
        Me.prRemetente.ValueMember = ""
        '
        'prAssunto
        '
        Me.prAssunto.AccessibleRole = Nothing
        Me.prAssunto.AceitaAcentos = True
        Me.prAssunto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAssunto.AutoCompleteMask = False
        Me.prAssunto.AutoScrollMargin = Nothing
        Me.prAssunto.AutoScrollMinSize = Nothing
        Me.prAssunto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAssunto.BackColor = System.Drawing.Color.Transparent
        Me.prAssunto.BackgroundImage = Nothing
        Me.prAssunto.BackgroundImageLayout = Nothing
        Me.prAssunto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAssunto.BorderStyle = Nothing
        Me.prAssunto.CausesValidation = Nothing
        Me.prAssunto.ComMascara = False
        Me.prAssunto.LabelText = "Assunto:"
        Me.prAssunto.LeftControl = 80
        Me.prAssunto.LimpaQuandoZero = True
        Me.prAssunto.Location = New System.Drawing.Point(12, 121)
        Me.prAssunto.Mask = ""
        Me.prAssunto.MaxLenght = 200
        Me.prAssunto.MaxLength = 200
        Me.prAssunto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAssunto.Multiline = False
        Me.prAssunto.Name = "prAssunto"
        Me.prAssunto.NoBorderReadOnly = False
        Me.prAssunto.ReadOnly = False
        Me.prAssunto.ReadOnly_ = False
        Me.prAssunto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAssunto.SelectedText = ""
        Me.prAssunto.SelectionLength = 0
        Me.prAssunto.SelectionStart = 0
        Me.prAssunto.Size = New System.Drawing.Size(512, 20)
        Me.prAssunto.SomenteMaiusculas = False
        Me.prAssunto.TabelaAceitos = ""
        Me.prAssunto.TabelaNaoAceitos = ""
        Me.prAssunto.TabIndex = 4
        Me.prAssunto.TextValor = 0.0R
        Me.prAssunto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAssunto.UsarAceitosNaoAceitos = False
        Me.prAssunto.UseWaitCursor = Nothing
        Me.prAssunto.VlrMaxDecimais = CType(0, Short)
        Me.prAssunto.VlrMaxTamanho = CType(0, Short)
        '
        'lblAnexo
        '
        Me.lblAnexo.AutoSize = True
        Me.lblAnexo.Location = New System.Drawing.Point(12, 230)
        Me.lblAnexo.Name = "lblAnexo"
        Me.lblAnexo.Size = New System.Drawing.Size(45, 13)
        Me.lblAnexo.TabIndex = 12
        Me.lblAnexo.Text = "Anexos:"
        '
        'prAddProc
        '
        Me.prAddProc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAddProc.Location = New System.Drawing.Point(547, 153)
        Me.prAddProc.Name = "prAddProc"
        Me.prAddProc.Size = New System.Drawing.Size(75, 49)
        Me.prAddProc.TabIndex = 13
        Me.prAddProc.Text = "Adicionar doc. processo"
        Me.prAddProc.UseVisualStyleBackColor = True
        '
        'clbAnexos
        '
        Me.clbAnexos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbAnexos.CheckOnClick = True
        Me.clbAnexos.FormattingEnabled = True
        Me.clbAnexos.HorizontalScrollbar = True
        Me.clbAnexos.Location = New System.Drawing.Point(92, 230)
        Me.clbAnexos.Name = "clbAnexos"
        Me.clbAnexos.Size = New System.Drawing.Size(432, 64)
        Me.clbAnexos.TabIndex = 14
        '
        'prAdicionar
        '
        Me.prAdicionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAdicionar.Location = New System.Drawing.Point(547, 230)
        Me.prAdicionar.Name = "prAdicionar"
        Me.prAdicionar.Size = New System.Drawing.Size(75, 23)
        Me.prAdicionar.TabIndex = 15
        Me.prAdicionar.Text = "Adicionar"
        Me.prAdicionar.UseVisualStyleBackColor = True
        '
        'prRemover
        '
        Me.prRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prRemover.Location = New System.Drawing.Point(547, 259)
        Me.prRemover.Name = "prRemover"
        Me.prRemover.Size = New System.Drawing.Size(75, 23)
        Me.prRemover.TabIndex = 16
        Me.prRemover.Text = "Remover"
        Me.prRemover.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'lstProcessos
        '
        Me.lstProcessos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstProcessos.FormattingEnabled = True
        Me.lstProcessos.Location = New System.Drawing.Point(92, 148)
        Me.lstProcessos.Name = "lstProcessos"
        Me.lstProcessos.Size = New System.Drawing.Size(432, 69)
        Me.lstProcessos.TabIndex = 17
        '
        'lblProcessos
        '
        Me.lblProcessos.AutoSize = True
        Me.lblProcessos.Location = New System.Drawing.Point(9, 153)
        Me.lblProcessos.Name = "lblProcessos"
        Me.lblProcessos.Size = New System.Drawing.Size(59, 13)
        Me.lblProcessos.TabIndex = 18
        Me.lblProcessos.Text = "Processos:"
        '
        'lblAviso
        '
        Me.lblAviso.ForeColor = System.Drawing.Color.Red
        Me.lblAviso.Location = New System.Drawing.Point(89, 87)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(435, 33)
        Me.lblAviso.TabIndex = 19
        Me.lblAviso.Text = "*Para enviar cópia para mais de um endereço, separe os emails com vírgula. Ex: 12" & _
            "3@teste.com, 456@teste.com"
        '
        'prCorpo
        '
        Me.prCorpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCorpo.FonteTexto = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prCorpo.FonteTextoVisible = False
        Me.prCorpo.Location = New System.Drawing.Point(92, 300)
        Me.prCorpo.MinimumSize = New System.Drawing.Size(397, 120)
        Me.prCorpo.Name = "prCorpo"
        Me.prCorpo.ReadOnly = False
        Me.prCorpo.ShowBarraControles = False
        Me.prCorpo.ShowBarraRodape = False
        Me.prCorpo.Size = New System.Drawing.Size(432, 245)
        Me.prCorpo.TabIndex = 20
        Me.prCorpo.TamanhoTotal = 0.0R
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(12, 300)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(38, 13)
        Me.lblEmail.TabIndex = 21
        Me.lblEmail.Text = "E-mail:"
        '
        'btnOficio
        '
        Me.btnOficio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOficio.Location = New System.Drawing.Point(547, 300)
        Me.btnOficio.Name = "btnOficio"
        Me.btnOficio.Size = New System.Drawing.Size(75, 23)
        Me.btnOficio.TabIndex = 22
        Me.btnOficio.Text = "Remover"
        Me.btnOficio.UseVisualStyleBackColor = True
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(634, 557)
        Me.Controls.Add(Me.btnOficio)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.prCorpo)
        Me.Controls.Add(Me.lblAviso)
        Me.Controls.Add(Me.lblProcessos)
        Me.Controls.Add(Me.lstProcessos)
        Me.Controls.Add(Me.prRemover)
        Me.Controls.Add(Me.prAdicionar)
        Me.Controls.Add(Me.clbAnexos)
        Me.Controls.Add(Me.prAddProc)
        Me.Controls.Add(Me.lblAnexo)
        Me.Controls.Add(Me.prAssunto)
        Me.Controls.Add(Me.prRemetente)
        Me.Controls.Add(Me.prPara)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prCC)
        Me.Name = "frmEmail"
        Me.Text = "E-mail"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prCC As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prPara As JalsaRia.prTextBox
    Friend WithEvents prRemetente As JalsaRia.prCombo
    Friend WithEvents prAssunto As JalsaRia.prTextBox
    Friend WithEvents lblAnexo As System.Windows.Forms.Label
    Friend WithEvents prAddProc As JalsaRia.prButton
    Friend WithEvents clbAnexos As System.Windows.Forms.CheckedListBox
    Friend WithEvents prAdicionar As JalsaRia.prButton
    Friend WithEvents prRemover As JalsaRia.prButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lstProcessos As System.Windows.Forms.ListBox
    Friend WithEvents lblProcessos As System.Windows.Forms.Label
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents prCorpo As JalsaRia.prEditorRTF
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents btnOficio As JalsaRia.prButton
End Class
