<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPenalidade
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPenalidade))
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.pnlCabecalho = New System.Windows.Forms.Panel()
        Me.txtCateg = New JalsaRia.prTextBox()
        Me.txtCNH = New JalsaRia.prTextBox()
        Me.txtCodutor = New JalsaRia.prTextBox()
        Me.txtProcPenal = New JalsaRia.prTextBox()
        Me.prTxtTipo = New JalsaRia.prTextBox()
        Me.pnlObservacao = New System.Windows.Forms.Panel()
        Me.txtObservacao = New JalsaRia.prTextBox()
        Me.ucPenaCNH = New PRILAREN.ucPenaCNH()
        Me.pnlCabecalho.SuspendLayout()
        Me.pnlObservacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(548, 0)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = false
        Me.prOk.Size = New System.Drawing.Size(81, 589)
        Me.prOk.TabIndex = 23
        '
        'pnlCabecalho
        '
        Me.pnlCabecalho.Controls.Add(Me.txtCateg)
        Me.pnlCabecalho.Controls.Add(Me.txtCNH)
        Me.pnlCabecalho.Controls.Add(Me.txtCodutor)
        Me.pnlCabecalho.Controls.Add(Me.txtProcPenal)
        Me.pnlCabecalho.Controls.Add(Me.prTxtTipo)
        Me.pnlCabecalho.Location = New System.Drawing.Point(0, 0)
        Me.pnlCabecalho.Name = "pnlCabecalho"
        Me.pnlCabecalho.Size = New System.Drawing.Size(545, 112)
        Me.pnlCabecalho.TabIndex = 25
        '
        'txtCateg
        '
        Me.txtCateg.AccessibleRole = Nothing
        Me.txtCateg.AceitaAcentos = false
        Me.txtCateg.AutoCompleteMask = false
        Me.txtCateg.AutoScrollMargin = Nothing
        Me.txtCateg.AutoScrollMinSize = Nothing
        Me.txtCateg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCateg.BackColor = System.Drawing.Color.Transparent
        Me.txtCateg.BackgroundImage = Nothing
        Me.txtCateg.BackgroundImageLayout = Nothing
        Me.txtCateg.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCateg.BorderStyle = Nothing
        Me.txtCateg.CausesValidation = Nothing
        Me.txtCateg.ComMascara = false
        Me.txtCateg.LabelText = "Categoria:"
        Me.txtCateg.LeftControl = 60
        Me.txtCateg.LimpaQuandoZero = true
        Me.txtCateg.Location = New System.Drawing.Point(265, 64)
        Me.txtCateg.Mask = ""
        Me.txtCateg.MaxLenght = 0
        Me.txtCateg.MaxLength = 0
        Me.txtCateg.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCateg.Multiline = false
        Me.txtCateg.Name = "txtCateg"
        Me.txtCateg.NoBorderReadOnly = true
        Me.txtCateg.ReadOnly = true
        Me.txtCateg.ReadOnly_ = true
        Me.txtCateg.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCateg.SelectedText = ""
        Me.txtCateg.SelectionLength = 0
        Me.txtCateg.SelectionStart = 0
        Me.txtCateg.Size = New System.Drawing.Size(104, 20)
        Me.txtCateg.SomenteMaiusculas = false
        Me.txtCateg.TabelaAceitos = ""
        Me.txtCateg.TabelaNaoAceitos = ""
        Me.txtCateg.TabIndex = 40
        Me.txtCateg.Text = " "
        Me.txtCateg.TextValor = 0R
        Me.txtCateg.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCateg.UsarAceitosNaoAceitos = false
        Me.txtCateg.UseWaitCursor = Nothing
        Me.txtCateg.VlrMaxDecimais = CType(0,Short)
        Me.txtCateg.VlrMaxTamanho = CType(0,Short)
        '
        'txtCNH
        '
        Me.txtCNH.AccessibleRole = Nothing
        Me.txtCNH.AceitaAcentos = false
        Me.txtCNH.AutoCompleteMask = false
        Me.txtCNH.AutoScrollMargin = Nothing
        Me.txtCNH.AutoScrollMinSize = Nothing
        Me.txtCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCNH.BackColor = System.Drawing.Color.Transparent
        Me.txtCNH.BackgroundImage = Nothing
        Me.txtCNH.BackgroundImageLayout = Nothing
        Me.txtCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCNH.BorderStyle = Nothing
        Me.txtCNH.CausesValidation = Nothing
        Me.txtCNH.ComMascara = false
        Me.txtCNH.LabelText = "CNH:"
        Me.txtCNH.LeftControl = 115
        Me.txtCNH.LimpaQuandoZero = true
        Me.txtCNH.Location = New System.Drawing.Point(12, 64)
        Me.txtCNH.Mask = ""
        Me.txtCNH.MaxLenght = 0
        Me.txtCNH.MaxLength = 0
        Me.txtCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCNH.Multiline = false
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.NoBorderReadOnly = true
        Me.txtCNH.ReadOnly = true
        Me.txtCNH.ReadOnly_ = true
        Me.txtCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCNH.SelectedText = ""
        Me.txtCNH.SelectionLength = 0
        Me.txtCNH.SelectionStart = 0
        Me.txtCNH.Size = New System.Drawing.Size(247, 20)
        Me.txtCNH.SomenteMaiusculas = false
        Me.txtCNH.TabelaAceitos = ""
        Me.txtCNH.TabelaNaoAceitos = ""
        Me.txtCNH.TabIndex = 39
        Me.txtCNH.Text = " "
        Me.txtCNH.TextValor = 0R
        Me.txtCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCNH.UsarAceitosNaoAceitos = false
        Me.txtCNH.UseWaitCursor = Nothing
        Me.txtCNH.VlrMaxDecimais = CType(0,Short)
        Me.txtCNH.VlrMaxTamanho = CType(0,Short)
        '
        'txtCodutor
        '
        Me.txtCodutor.AccessibleRole = Nothing
        Me.txtCodutor.AceitaAcentos = false
        Me.txtCodutor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtCodutor.AutoCompleteMask = false
        Me.txtCodutor.AutoScrollMargin = Nothing
        Me.txtCodutor.AutoScrollMinSize = Nothing
        Me.txtCodutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodutor.BackColor = System.Drawing.Color.Transparent
        Me.txtCodutor.BackgroundImage = Nothing
        Me.txtCodutor.BackgroundImageLayout = Nothing
        Me.txtCodutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodutor.BorderStyle = Nothing
        Me.txtCodutor.CausesValidation = Nothing
        Me.txtCodutor.ComMascara = false
        Me.txtCodutor.LabelText = "Nome Condutor:"
        Me.txtCodutor.LeftControl = 115
        Me.txtCodutor.LimpaQuandoZero = true
        Me.txtCodutor.Location = New System.Drawing.Point(12, 38)
        Me.txtCodutor.Mask = ""
        Me.txtCodutor.MaxLenght = 0
        Me.txtCodutor.MaxLength = 0
        Me.txtCodutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodutor.Multiline = false
        Me.txtCodutor.Name = "txtCodutor"
        Me.txtCodutor.NoBorderReadOnly = true
        Me.txtCodutor.ReadOnly = true
        Me.txtCodutor.ReadOnly_ = true
        Me.txtCodutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodutor.SelectedText = ""
        Me.txtCodutor.SelectionLength = 0
        Me.txtCodutor.SelectionStart = 0
        Me.txtCodutor.Size = New System.Drawing.Size(530, 20)
        Me.txtCodutor.SomenteMaiusculas = false
        Me.txtCodutor.TabelaAceitos = ""
        Me.txtCodutor.TabelaNaoAceitos = ""
        Me.txtCodutor.TabIndex = 38
        Me.txtCodutor.Text = " "
        Me.txtCodutor.TextValor = 0R
        Me.txtCodutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCodutor.UsarAceitosNaoAceitos = false
        Me.txtCodutor.UseWaitCursor = Nothing
        Me.txtCodutor.VlrMaxDecimais = CType(0,Short)
        Me.txtCodutor.VlrMaxTamanho = CType(0,Short)
        '
        'txtProcPenal
        '
        Me.txtProcPenal.AccessibleRole = Nothing
        Me.txtProcPenal.AceitaAcentos = false
        Me.txtProcPenal.AutoCompleteMask = false
        Me.txtProcPenal.AutoScrollMargin = Nothing
        Me.txtProcPenal.AutoScrollMinSize = Nothing
        Me.txtProcPenal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProcPenal.BackColor = System.Drawing.Color.Transparent
        Me.txtProcPenal.BackgroundImage = Nothing
        Me.txtProcPenal.BackgroundImageLayout = Nothing
        Me.txtProcPenal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcPenal.BorderStyle = Nothing
        Me.txtProcPenal.CausesValidation = Nothing
        Me.txtProcPenal.ComMascara = true
        Me.txtProcPenal.LabelText = "Processo Penalidade:"
        Me.txtProcPenal.LeftControl = 115
        Me.txtProcPenal.LimpaQuandoZero = true
        Me.txtProcPenal.Location = New System.Drawing.Point(12, 12)
        Me.txtProcPenal.Mask = ""
        Me.txtProcPenal.MaxLenght = 0
        Me.txtProcPenal.MaxLength = 0
        Me.txtProcPenal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProcPenal.Multiline = false
        Me.txtProcPenal.Name = "txtProcPenal"
        Me.txtProcPenal.NoBorderReadOnly = true
        Me.txtProcPenal.ReadOnly = true
        Me.txtProcPenal.ReadOnly_ = true
        Me.txtProcPenal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProcPenal.SelectedText = ""
        Me.txtProcPenal.SelectionLength = 0
        Me.txtProcPenal.SelectionStart = 0
        Me.txtProcPenal.Size = New System.Drawing.Size(216, 20)
        Me.txtProcPenal.SomenteMaiusculas = false
        Me.txtProcPenal.TabelaAceitos = ""
        Me.txtProcPenal.TabelaNaoAceitos = ""
        Me.txtProcPenal.TabIndex = 37
        Me.txtProcPenal.TextValor = 0R
        Me.txtProcPenal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtProcPenal.UsarAceitosNaoAceitos = false
        Me.txtProcPenal.UseWaitCursor = Nothing
        Me.txtProcPenal.VlrMaxDecimais = CType(0,Short)
        Me.txtProcPenal.VlrMaxTamanho = CType(0,Short)
        '
        'prTxtTipo
        '
        Me.prTxtTipo.AccessibleRole = Nothing
        Me.prTxtTipo.AceitaAcentos = false
        Me.prTxtTipo.AutoCompleteMask = false
        Me.prTxtTipo.AutoScrollMargin = Nothing
        Me.prTxtTipo.AutoScrollMinSize = Nothing
        Me.prTxtTipo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtTipo.BackColor = System.Drawing.Color.Transparent
        Me.prTxtTipo.BackgroundImage = Nothing
        Me.prTxtTipo.BackgroundImageLayout = Nothing
        Me.prTxtTipo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtTipo.BorderStyle = Nothing
        Me.prTxtTipo.CausesValidation = Nothing
        Me.prTxtTipo.ComMascara = false
        Me.prTxtTipo.LabelText = "Tipo:"
        Me.prTxtTipo.LeftControl = 60
        Me.prTxtTipo.LimpaQuandoZero = true
        Me.prTxtTipo.Location = New System.Drawing.Point(264, 12)
        Me.prTxtTipo.Mask = ""
        Me.prTxtTipo.MaxLenght = 0
        Me.prTxtTipo.MaxLength = 0
        Me.prTxtTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtTipo.Multiline = false
        Me.prTxtTipo.Name = "prTxtTipo"
        Me.prTxtTipo.NoBorderReadOnly = true
        Me.prTxtTipo.ReadOnly = true
        Me.prTxtTipo.ReadOnly_ = true
        Me.prTxtTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtTipo.SelectedText = ""
        Me.prTxtTipo.SelectionLength = 0
        Me.prTxtTipo.SelectionStart = 0
        Me.prTxtTipo.Size = New System.Drawing.Size(269, 20)
        Me.prTxtTipo.SomenteMaiusculas = false
        Me.prTxtTipo.TabelaAceitos = ""
        Me.prTxtTipo.TabelaNaoAceitos = ""
        Me.prTxtTipo.TabIndex = 41
        Me.prTxtTipo.TextValor = 0R
        Me.prTxtTipo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtTipo.UsarAceitosNaoAceitos = false
        Me.prTxtTipo.UseWaitCursor = Nothing
        Me.prTxtTipo.VlrMaxDecimais = CType(0,Short)
        Me.prTxtTipo.VlrMaxTamanho = CType(0,Short)
        '
        'pnlObservacao
        '
        Me.pnlObservacao.Controls.Add(Me.txtObservacao)
        Me.pnlObservacao.Location = New System.Drawing.Point(0, 118)
        Me.pnlObservacao.Name = "pnlObservacao"
        Me.pnlObservacao.Size = New System.Drawing.Size(551, 122)
        Me.pnlObservacao.TabIndex = 26
        Me.pnlObservacao.Visible = false
        '
        'txtObservacao
        '
        Me.txtObservacao.AccessibleRole = Nothing
        Me.txtObservacao.AceitaAcentos = true
        Me.txtObservacao.AutoCompleteMask = false
        Me.txtObservacao.AutoScroll = true
        Me.txtObservacao.AutoScrollMargin = Nothing
        Me.txtObservacao.AutoScrollMinSize = Nothing
        Me.txtObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtObservacao.BackColor = System.Drawing.Color.Transparent
        Me.txtObservacao.BackgroundImage = Nothing
        Me.txtObservacao.BackgroundImageLayout = Nothing
        Me.txtObservacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacao.BorderStyle = Nothing
        Me.txtObservacao.CausesValidation = Nothing
        Me.txtObservacao.ComMascara = false
        Me.txtObservacao.LabelText = "Observação:"
        Me.txtObservacao.LeftControl = 75
        Me.txtObservacao.LimpaQuandoZero = true
        Me.txtObservacao.Location = New System.Drawing.Point(12, 8)
        Me.txtObservacao.Mask = ""
        Me.txtObservacao.MaxLenght = 500
        Me.txtObservacao.MaxLength = 500
        Me.txtObservacao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtObservacao.Multiline = true
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.NoBorderReadOnly = false
        Me.txtObservacao.ReadOnly = false
        Me.txtObservacao.ReadOnly_ = false
        Me.txtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObservacao.SelectedText = ""
        Me.txtObservacao.SelectionLength = 0
        Me.txtObservacao.SelectionStart = 0
        Me.txtObservacao.Size = New System.Drawing.Size(533, 110)
        Me.txtObservacao.SomenteMaiusculas = false
        Me.txtObservacao.TabelaAceitos = ""
        Me.txtObservacao.TabelaNaoAceitos = ""
        Me.txtObservacao.TabIndex = 0
        Me.txtObservacao.TextValor = 0R
        Me.txtObservacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObservacao.UsarAceitosNaoAceitos = false
        Me.txtObservacao.UseWaitCursor = Nothing
        Me.txtObservacao.VlrMaxDecimais = CType(0,Short)
        Me.txtObservacao.VlrMaxTamanho = CType(0,Short)
        '
        'ucPenaCNH
        '
        Me.ucPenaCNH.DefaultExigePagto = false
        Me.ucPenaCNH.Location = New System.Drawing.Point(12, 245)
        Me.ucPenaCNH.Name = "ucPenaCNH"
        Me.ucPenaCNH.ReadOnly = false
        Me.ucPenaCNH.ShowPagamentos = true
        Me.ucPenaCNH.Size = New System.Drawing.Size(551, 386)
        Me.ucPenaCNH.TabIndex = 24
        '
        'frmPenalidade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = true
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(629, 628)
        Me.Controls.Add(Me.pnlObservacao)
        Me.Controls.Add(Me.pnlCabecalho)
        Me.Controls.Add(Me.ucPenaCNH)
        Me.Controls.Add(Me.prOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimumSize = New System.Drawing.Size(633, 512)
        Me.Name = "frmPenalidade"
        Me.Text = "Penalidade"
        Me.pnlCabecalho.ResumeLayout(false)
        Me.pnlObservacao.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents ucPenaCNH As PRILAREN.ucPenaCNH
    Friend WithEvents pnlCabecalho As System.Windows.Forms.Panel
    Friend WithEvents txtCateg As JalsaRia.prTextBox
    Friend WithEvents txtCNH As JalsaRia.prTextBox
    Friend WithEvents txtCodutor As JalsaRia.prTextBox
    Friend WithEvents txtProcPenal As JalsaRia.prTextBox
    Friend WithEvents prTxtTipo As JalsaRia.prTextBox
    Friend WithEvents pnlObservacao As System.Windows.Forms.Panel
    Friend WithEvents txtObservacao As JalsaRia.prTextBox
End Class
