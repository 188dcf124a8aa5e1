<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSolicitarEventoAutomatico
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
        Me.tbcSolicitacaoEvtAuto = New System.Windows.Forms.TabControl
        Me.tabSolicitacao = New System.Windows.Forms.TabPage
        Me.chkTodosEventos = New System.Windows.Forms.CheckBox
        Me.btnAreaTransferencia = New JalsaRia.prButton
        Me.lblCodProcesso = New System.Windows.Forms.Label
        Me.txtCodProcesso = New JalsaRia.prTextBox
        Me.btnAdicionar = New JalsaRia.prButton
        Me.lbxProcessos = New System.Windows.Forms.ListBox
        Me.lblProcessos = New System.Windows.Forms.Label
        Me.lblEvento = New System.Windows.Forms.Label
        Me.btnLimparSolicitacao = New JalsaRia.prButton
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.cboEvento = New JalsaRia.prCombo
        Me.tabResultado = New System.Windows.Forms.TabPage
        Me.txtResultado = New JalsaRia.prTextBox
        Me.btnLimparResultado = New JalsaRia.prButton
        Me.tbcSolicitacaoEvtAuto.SuspendLayout()
        Me.tabSolicitacao.SuspendLayout()
        Me.tabResultado.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbcSolicitacaoEvtAuto
        '
        Me.tbcSolicitacaoEvtAuto.Controls.Add(Me.tabSolicitacao)
        Me.tbcSolicitacaoEvtAuto.Controls.Add(Me.tabResultado)
        Me.tbcSolicitacaoEvtAuto.Location = New System.Drawing.Point(1, 1)
        Me.tbcSolicitacaoEvtAuto.Name = "tbcSolicitacaoEvtAuto"
        Me.tbcSolicitacaoEvtAuto.SelectedIndex = 0
        Me.tbcSolicitacaoEvtAuto.Size = New System.Drawing.Size(625, 334)
        Me.tbcSolicitacaoEvtAuto.TabIndex = 0
        '
        'tabSolicitacao
        '
        Me.tabSolicitacao.Controls.Add(Me.chkTodosEventos)
        Me.tabSolicitacao.Controls.Add(Me.btnAreaTransferencia)
        Me.tabSolicitacao.Controls.Add(Me.lblCodProcesso)
        Me.tabSolicitacao.Controls.Add(Me.txtCodProcesso)
        Me.tabSolicitacao.Controls.Add(Me.btnAdicionar)
        Me.tabSolicitacao.Controls.Add(Me.lbxProcessos)
        Me.tabSolicitacao.Controls.Add(Me.lblProcessos)
        Me.tabSolicitacao.Controls.Add(Me.lblEvento)
        Me.tabSolicitacao.Controls.Add(Me.btnLimparSolicitacao)
        Me.tabSolicitacao.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.tabSolicitacao.Controls.Add(Me.cboEvento)
        Me.tabSolicitacao.Location = New System.Drawing.Point(4, 22)
        Me.tabSolicitacao.Name = "tabSolicitacao"
        Me.tabSolicitacao.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSolicitacao.Size = New System.Drawing.Size(617, 308)
        Me.tabSolicitacao.TabIndex = 0
        Me.tabSolicitacao.Text = "Solicitação"
        Me.tabSolicitacao.UseVisualStyleBackColor = True
        '
        'chkTodosEventos
        '
        Me.chkTodosEventos.AutoSize = True
        Me.chkTodosEventos.Location = New System.Drawing.Point(70, 48)
        Me.chkTodosEventos.Name = "chkTodosEventos"
        Me.chkTodosEventos.Size = New System.Drawing.Size(111, 17)
        Me.chkTodosEventos.TabIndex = 10
        Me.chkTodosEventos.Text = "Todos os eventos"
        Me.chkTodosEventos.UseVisualStyleBackColor = True
        Me.chkTodosEventos.Visible = False
        '
        'btnAreaTransferencia
        '
        Me.btnAreaTransferencia.Location = New System.Drawing.Point(342, 74)
        Me.btnAreaTransferencia.Name = "btnAreaTransferencia"
        Me.btnAreaTransferencia.Size = New System.Drawing.Size(129, 23)
        Me.btnAreaTransferencia.TabIndex = 9
        Me.btnAreaTransferencia.Text = "Área de Transferência"
        Me.btnAreaTransferencia.UseVisualStyleBackColor = True
        '
        'lblCodProcesso
        '
        Me.lblCodProcesso.AutoSize = True
        Me.lblCodProcesso.Location = New System.Drawing.Point(19, 82)
        Me.lblCodProcesso.Name = "lblCodProcesso"
        Me.lblCodProcesso.Size = New System.Drawing.Size(79, 13)
        Me.lblCodProcesso.TabIndex = 8
        Me.lblCodProcesso.Text = "Cod. Processo:"
        '
        'txtCodProcesso
        '
        Me.txtCodProcesso.AccessibleRole = Nothing
        Me.txtCodProcesso.AceitaAcentos = False
        Me.txtCodProcesso.AutoScrollMargin = Nothing
        Me.txtCodProcesso.AutoScrollMinSize = Nothing
        Me.txtCodProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodProcesso.BackColor = System.Drawing.Color.Transparent
        Me.txtCodProcesso.BackgroundImage = Nothing
        Me.txtCodProcesso.BackgroundImageLayout = Nothing
        Me.txtCodProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodProcesso.BorderStyle = Nothing
        Me.txtCodProcesso.CausesValidation = Nothing
        Me.txtCodProcesso.ComMascara = False
        Me.txtCodProcesso.LabelText = Nothing
        Me.txtCodProcesso.LeftControl = 0
        Me.txtCodProcesso.Location = New System.Drawing.Point(104, 77)
        Me.txtCodProcesso.Mask = ""
        Me.txtCodProcesso.MaxLenght = CType(12, Long)
        Me.txtCodProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodProcesso.Multiline = False
        Me.txtCodProcesso.Name = "txtCodProcesso"
        Me.txtCodProcesso.NoBorderReadOnly = False
        Me.txtCodProcesso.ReadOnly = False
        Me.txtCodProcesso.ReadOnly_ = False
        Me.txtCodProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodProcesso.SelectedText = ""
        Me.txtCodProcesso.SelectionLength = 0
        Me.txtCodProcesso.SelectionStart = 0
        Me.txtCodProcesso.Size = New System.Drawing.Size(115, 20)
        Me.txtCodProcesso.SomenteMaiusculas = False
        Me.txtCodProcesso.TabelaAceitos = ""
        Me.txtCodProcesso.TabelaNaoAceitos = ""
        Me.txtCodProcesso.TabIndex = 7
        Me.txtCodProcesso.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtCodProcesso.UsarAceitosNaoAceitos = False
        Me.txtCodProcesso.UseWaitCursor = Nothing
        '
        'btnAdicionar
        '
        Me.btnAdicionar.Location = New System.Drawing.Point(225, 74)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(75, 23)
        Me.btnAdicionar.TabIndex = 6
        Me.btnAdicionar.Text = "Adicionar"
        Me.btnAdicionar.UseVisualStyleBackColor = True
        '
        'lbxProcessos
        '
        Me.lbxProcessos.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbxProcessos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbxProcessos.FormattingEnabled = True
        Me.lbxProcessos.ItemHeight = 15
        Me.lbxProcessos.Location = New System.Drawing.Point(22, 125)
        Me.lbxProcessos.Name = "lbxProcessos"
        Me.lbxProcessos.Size = New System.Drawing.Size(449, 169)
        Me.lbxProcessos.TabIndex = 5
        '
        'lblProcessos
        '
        Me.lblProcessos.AutoSize = True
        Me.lblProcessos.Location = New System.Drawing.Point(19, 109)
        Me.lblProcessos.Name = "lblProcessos"
        Me.lblProcessos.Size = New System.Drawing.Size(118, 13)
        Me.lblProcessos.TabIndex = 4
        Me.lblProcessos.Text = "Processo(s) Penalidade"
        '
        'lblEvento
        '
        Me.lblEvento.AutoSize = True
        Me.lblEvento.Location = New System.Drawing.Point(19, 29)
        Me.lblEvento.Name = "lblEvento"
        Me.lblEvento.Size = New System.Drawing.Size(44, 13)
        Me.lblEvento.TabIndex = 3
        Me.lblEvento.Text = "Evento:"
        Me.lblEvento.Visible = False
        '
        'btnLimparSolicitacao
        '
        Me.btnLimparSolicitacao.Location = New System.Drawing.Point(519, 108)
        Me.btnLimparSolicitacao.Name = "btnLimparSolicitacao"
        Me.btnLimparSolicitacao.Size = New System.Drawing.Size(75, 23)
        Me.btnLimparSolicitacao.TabIndex = 2
        Me.btnLimparSolicitacao.Text = "Limpar"
        Me.btnLimparSolicitacao.UseVisualStyleBackColor = True
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(519, 21)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'cboEvento
        '
        Me.cboEvento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboEvento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboEvento.ChaveHistorico = ""
        Me.cboEvento.ColDelim = "|"
        Me.cboEvento.DisplayMember = ""
        Me.cboEvento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEvento.LabelText = ""
        Me.cboEvento.LeftControl = 0
        Me.cboEvento.ListIndex = -1
        Me.cboEvento.Location = New System.Drawing.Point(69, 21)
        Me.cboEvento.MaxLength = 0
        Me.cboEvento.Name = "cboEvento"
        Me.cboEvento.ReadOnly = False
        Me.cboEvento.ReadOnly_ = False
        Me.cboEvento.SelectedIndex = -1
        Me.cboEvento.SelectedItem = Nothing
        Me.cboEvento.SelectionLength = -1
        Me.cboEvento.SelectionStart = -1
        Me.cboEvento.Size = New System.Drawing.Size(402, 21)
        Me.cboEvento.Sorted = False
        Me.cboEvento.TabIndex = 0
        Me.cboEvento.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.cboEvento.UsarHistorico = False
        Me.cboEvento.Value = Nothing
        Me.cboEvento.ValueCol = 1
        Me.cboEvento.ValueMember = ""
        Me.cboEvento.Visible = False
        '
        'tabResultado
        '
        Me.tabResultado.Controls.Add(Me.txtResultado)
        Me.tabResultado.Controls.Add(Me.btnLimparResultado)
        Me.tabResultado.Location = New System.Drawing.Point(4, 22)
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.Padding = New System.Windows.Forms.Padding(3)
        Me.tabResultado.Size = New System.Drawing.Size(617, 308)
        Me.tabResultado.TabIndex = 1
        Me.tabResultado.Text = "Resultado"
        Me.tabResultado.UseVisualStyleBackColor = True
        '
        'txtResultado
        '
        Me.txtResultado.AccessibleRole = Nothing
        Me.txtResultado.AceitaAcentos = True
        Me.txtResultado.AutoScroll = True
        Me.txtResultado.AutoScrollMargin = Nothing
        Me.txtResultado.AutoScrollMinSize = Nothing
        Me.txtResultado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtResultado.BackColor = System.Drawing.Color.Transparent
        Me.txtResultado.BackgroundImage = Nothing
        Me.txtResultado.BackgroundImageLayout = Nothing
        Me.txtResultado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtResultado.BorderStyle = Nothing
        Me.txtResultado.CausesValidation = Nothing
        Me.txtResultado.ComMascara = False
        Me.txtResultado.LabelText = Nothing
        Me.txtResultado.LeftControl = 0
        Me.txtResultado.Location = New System.Drawing.Point(6, 8)
        Me.txtResultado.Mask = ""
        Me.txtResultado.MaxLenght = CType(0, Long)
        Me.txtResultado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtResultado.Multiline = True
        Me.txtResultado.Name = "txtResultado"
        Me.txtResultado.NoBorderReadOnly = True
        Me.txtResultado.ReadOnly = True
        Me.txtResultado.ReadOnly_ = True
        Me.txtResultado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtResultado.SelectedText = ""
        Me.txtResultado.SelectionLength = 0
        Me.txtResultado.SelectionStart = 0
        Me.txtResultado.Size = New System.Drawing.Size(524, 293)
        Me.txtResultado.SomenteMaiusculas = False
        Me.txtResultado.TabelaAceitos = ""
        Me.txtResultado.TabelaNaoAceitos = ""
        Me.txtResultado.TabIndex = 1
        Me.txtResultado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtResultado.UsarAceitosNaoAceitos = False
        Me.txtResultado.UseWaitCursor = Nothing
        '
        'btnLimparResultado
        '
        Me.btnLimparResultado.Location = New System.Drawing.Point(536, 6)
        Me.btnLimparResultado.Name = "btnLimparResultado"
        Me.btnLimparResultado.Size = New System.Drawing.Size(75, 23)
        Me.btnLimparResultado.TabIndex = 0
        Me.btnLimparResultado.Text = "Limpar"
        Me.btnLimparResultado.UseVisualStyleBackColor = True
        '
        'frmSolicitarEventoAutomatico
        '
        Me.AcceptButton = Me.btnAdicionar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 334)
        Me.Controls.Add(Me.tbcSolicitacaoEvtAuto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(264, 145)
        Me.Name = "frmSolicitarEventoAutomatico"
        Me.Text = "Solicitar Evento Automático"
        Me.tbcSolicitacaoEvtAuto.ResumeLayout(False)
        Me.tabSolicitacao.ResumeLayout(False)
        Me.tabSolicitacao.PerformLayout()
        Me.tabResultado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcSolicitacaoEvtAuto As System.Windows.Forms.TabControl
    Friend WithEvents tabSolicitacao As System.Windows.Forms.TabPage
    Friend WithEvents tabResultado As System.Windows.Forms.TabPage
    Friend WithEvents btnLimparResultado As JalsaRia.prButton
    Friend WithEvents txtResultado As JalsaRia.prTextBox
    Friend WithEvents cboEvento As JalsaRia.prCombo
    Friend WithEvents btnLimparSolicitacao As JalsaRia.prButton
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents lblEvento As System.Windows.Forms.Label
    Friend WithEvents lblProcessos As System.Windows.Forms.Label
    Friend WithEvents txtCodProcesso As JalsaRia.prTextBox
    Friend WithEvents btnAdicionar As JalsaRia.prButton
    Friend WithEvents lbxProcessos As System.Windows.Forms.ListBox
    Friend WithEvents lblCodProcesso As System.Windows.Forms.Label
    Friend WithEvents btnAreaTransferencia As JalsaRia.prButton
    Friend WithEvents chkTodosEventos As CheckBox
End Class
