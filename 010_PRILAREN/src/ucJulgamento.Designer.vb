<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucJulgamento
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
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prCNH = New JalsaRia.prTextBox
        Me.prNomeCondutor = New JalsaRia.prTextBox
        Me.prProcPenalidade = New JalsaRia.prTextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbpParecer = New System.Windows.Forms.TabPage
        Me.btnPesqAlegacao = New System.Windows.Forms.Button
        Me.prResultado = New JalsaRia.prCombo
        Me.tbpPena = New System.Windows.Forms.TabPage
        Me.btnPena = New JalsaRia.prButton
        Me.txtObs = New ZALVORO.prTextoOBS
        Me.txtParecer = New ZALVORO.prTextoOBS
        Me.txtAlegacao = New ZALVORO.prTextoOBS
        Me.ucPenaCNH = New ucPenaCNH
        Me.prTituloParecer = New JalsaRia.prCombo
        Me.PrFrame1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tbpParecer.SuspendLayout()
        Me.tbpPena.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prCNH)
        Me.PrFrame1.Controls.Add(Me.prNomeCondutor)
        Me.PrFrame1.Controls.Add(Me.prProcPenalidade)
        Me.PrFrame1.Location = New System.Drawing.Point(3, 3)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(650, 81)
        Me.PrFrame1.TabIndex = 3
        '
        'prCNH
        '
        Me.prCNH.AccessibleRole = Nothing
        Me.prCNH.AceitaAcentos = False
        Me.prCNH.AutoCompleteMask = False
        Me.prCNH.AutoScrollMargin = Nothing
        Me.prCNH.AutoScrollMinSize = Nothing
        Me.prCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCNH.BackColor = System.Drawing.Color.Transparent
        Me.prCNH.BackgroundImage = Nothing
        Me.prCNH.BackgroundImageLayout = Nothing
        Me.prCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCNH.BorderStyle = Nothing
        Me.prCNH.CausesValidation = Nothing
        Me.prCNH.ComMascara = False
        Me.prCNH.LabelText = "CNH: "
        Me.prCNH.LeftControl = 115
        Me.prCNH.LimpaQuandoZero = True
        Me.prCNH.Location = New System.Drawing.Point(5, 55)
        Me.prCNH.Mask = ""
        Me.prCNH.MaxLenght = 0
        Me.prCNH.MaxLength = 0
        Me.prCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCNH.Multiline = False
        Me.prCNH.Name = "prCNH"
        Me.prCNH.NoBorderReadOnly = True
        Me.prCNH.ReadOnly = True
        Me.prCNH.ReadOnly_ = True
        Me.prCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCNH.SelectedText = ""
        Me.prCNH.SelectionLength = 0
        Me.prCNH.SelectionStart = 0
        Me.prCNH.Size = New System.Drawing.Size(240, 20)
        Me.prCNH.SomenteMaiusculas = False
        Me.prCNH.TabelaAceitos = ""
        Me.prCNH.TabelaNaoAceitos = ""
        Me.prCNH.TabIndex = 5
        Me.prCNH.TextValor = 0
        Me.prCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCNH.UsarAceitosNaoAceitos = False
        Me.prCNH.UseWaitCursor = Nothing
        Me.prCNH.VlrMaxDecimais = CType(0, Short)
        Me.prCNH.VlrMaxTamanho = CType(0, Short)
        '
        'prNomeCondutor
        '
        Me.prNomeCondutor.AccessibleRole = Nothing
        Me.prNomeCondutor.AceitaAcentos = False
        Me.prNomeCondutor.AutoCompleteMask = False
        Me.prNomeCondutor.AutoScrollMargin = Nothing
        Me.prNomeCondutor.AutoScrollMinSize = Nothing
        Me.prNomeCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomeCondutor.BackColor = System.Drawing.Color.Transparent
        Me.prNomeCondutor.BackgroundImage = Nothing
        Me.prNomeCondutor.BackgroundImageLayout = Nothing
        Me.prNomeCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeCondutor.BorderStyle = Nothing
        Me.prNomeCondutor.CausesValidation = Nothing
        Me.prNomeCondutor.ComMascara = False
        Me.prNomeCondutor.LabelText = "Nome Condutor: "
        Me.prNomeCondutor.LeftControl = 115
        Me.prNomeCondutor.LimpaQuandoZero = True
        Me.prNomeCondutor.Location = New System.Drawing.Point(5, 29)
        Me.prNomeCondutor.Mask = ""
        Me.prNomeCondutor.MaxLenght = 0
        Me.prNomeCondutor.MaxLength = 0
        Me.prNomeCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNomeCondutor.Multiline = False
        Me.prNomeCondutor.Name = "prNomeCondutor"
        Me.prNomeCondutor.NoBorderReadOnly = True
        Me.prNomeCondutor.ReadOnly = True
        Me.prNomeCondutor.ReadOnly_ = True
        Me.prNomeCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeCondutor.SelectedText = ""
        Me.prNomeCondutor.SelectionLength = 0
        Me.prNomeCondutor.SelectionStart = 0
        Me.prNomeCondutor.Size = New System.Drawing.Size(641, 20)
        Me.prNomeCondutor.SomenteMaiusculas = False
        Me.prNomeCondutor.TabelaAceitos = ""
        Me.prNomeCondutor.TabelaNaoAceitos = ""
        Me.prNomeCondutor.TabIndex = 4
        Me.prNomeCondutor.TextValor = 0
        Me.prNomeCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeCondutor.UsarAceitosNaoAceitos = False
        Me.prNomeCondutor.UseWaitCursor = Nothing
        Me.prNomeCondutor.VlrMaxDecimais = CType(0, Short)
        Me.prNomeCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'prProcPenalidade
        '
        Me.prProcPenalidade.AccessibleRole = Nothing
        Me.prProcPenalidade.AceitaAcentos = False
        Me.prProcPenalidade.AutoCompleteMask = False
        Me.prProcPenalidade.AutoScrollMargin = Nothing
        Me.prProcPenalidade.AutoScrollMinSize = Nothing
        Me.prProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prProcPenalidade.BackgroundImage = Nothing
        Me.prProcPenalidade.BackgroundImageLayout = Nothing
        Me.prProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prProcPenalidade.BorderStyle = Nothing
        Me.prProcPenalidade.CausesValidation = Nothing
        Me.prProcPenalidade.ComMascara = False
        Me.prProcPenalidade.LabelText = "Processo Penalidade: "
        Me.prProcPenalidade.LeftControl = 115
        Me.prProcPenalidade.LimpaQuandoZero = True
        Me.prProcPenalidade.Location = New System.Drawing.Point(5, 3)
        Me.prProcPenalidade.Mask = ""
        Me.prProcPenalidade.MaxLenght = 0
        Me.prProcPenalidade.MaxLength = 0
        Me.prProcPenalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prProcPenalidade.Multiline = False
        Me.prProcPenalidade.Name = "prProcPenalidade"
        Me.prProcPenalidade.NoBorderReadOnly = True
        Me.prProcPenalidade.ReadOnly = True
        Me.prProcPenalidade.ReadOnly_ = True
        Me.prProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prProcPenalidade.SelectedText = ""
        Me.prProcPenalidade.SelectionLength = 0
        Me.prProcPenalidade.SelectionStart = 0
        Me.prProcPenalidade.Size = New System.Drawing.Size(251, 20)
        Me.prProcPenalidade.SomenteMaiusculas = False
        Me.prProcPenalidade.TabelaAceitos = ""
        Me.prProcPenalidade.TabelaNaoAceitos = ""
        Me.prProcPenalidade.TabIndex = 3
        Me.prProcPenalidade.TextValor = 0
        Me.prProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prProcPenalidade.UseWaitCursor = Nothing
        Me.prProcPenalidade.VlrMaxDecimais = CType(0, Short)
        Me.prProcPenalidade.VlrMaxTamanho = CType(0, Short)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tbpParecer)
        Me.TabControl1.Controls.Add(Me.tbpPena)
        Me.TabControl1.Location = New System.Drawing.Point(4, 90)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(649, 425)
        Me.TabControl1.TabIndex = 2
        '
        'tbpParecer
        '
        Me.tbpParecer.Controls.Add(Me.prTituloParecer)
        Me.tbpParecer.Controls.Add(Me.btnPesqAlegacao)
        Me.tbpParecer.Controls.Add(Me.txtObs)
        Me.tbpParecer.Controls.Add(Me.txtParecer)
        Me.tbpParecer.Controls.Add(Me.txtAlegacao)
        Me.tbpParecer.Controls.Add(Me.prResultado)
        Me.tbpParecer.Location = New System.Drawing.Point(4, 22)
        Me.tbpParecer.Name = "tbpParecer"
        Me.tbpParecer.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpParecer.Size = New System.Drawing.Size(641, 399)
        Me.tbpParecer.TabIndex = 0
        Me.tbpParecer.Text = "Parecer"
        Me.tbpParecer.UseVisualStyleBackColor = True
        '
        'btnPesqAlegacao
        '
        Me.btnPesqAlegacao.Location = New System.Drawing.Point(605, 60)
        Me.btnPesqAlegacao.Name = "btnPesqAlegacao"
        Me.btnPesqAlegacao.Size = New System.Drawing.Size(30, 21)
        Me.btnPesqAlegacao.TabIndex = 6
        Me.btnPesqAlegacao.Text = "..."
        Me.btnPesqAlegacao.UseVisualStyleBackColor = True
        '
        'prResultado
        '
        Me.prResultado.AceitaAcentos = True
        Me.prResultado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prResultado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prResultado.ChaveHistorico = ""
        Me.prResultado.ColDelim = "|"
        Me.prResultado.DisplayMember = ""
        Me.prResultado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prResultado.LabelText = "Resultado: "
        Me.prResultado.LeftControl = 60
        Me.prResultado.ListIndex = -1
        Me.prResultado.Location = New System.Drawing.Point(6, 6)
        Me.prResultado.MaxLength = 0
        Me.prResultado.Name = "prResultado"
        Me.prResultado.ReadOnly = False
        Me.prResultado.ReadOnly_ = False
        Me.prResultado.SelectedIndex = -1
        Me.prResultado.SelectedItem = Nothing
        Me.prResultado.SelectionLength = -1
        Me.prResultado.SelectionStart = -1
        Me.prResultado.Size = New System.Drawing.Size(209, 21)
        Me.prResultado.SomenteMaiusculas = False
        Me.prResultado.Sorted = False
        Me.prResultado.TabIndex = 0
        Me.prResultado.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prResultado.UsarHistorico = False
        Me.prResultado.Value = Nothing
        Me.prResultado.ValueCol = 1
        Me.prResultado.ValueMember = ""
        '
        'tbpPena
        '
        Me.tbpPena.Controls.Add(Me.ucPenaCNH)
        Me.tbpPena.Controls.Add(Me.btnPena)
        Me.tbpPena.Location = New System.Drawing.Point(4, 22)
        Me.tbpPena.Name = "tbpPena"
        Me.tbpPena.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpPena.Size = New System.Drawing.Size(641, 399)
        Me.tbpPena.TabIndex = 1
        Me.tbpPena.Text = "Pena"
        Me.tbpPena.UseVisualStyleBackColor = True
        '
        'btnPena
        '
        Me.btnPena.Location = New System.Drawing.Point(531, 15)
        Me.btnPena.Name = "btnPena"
        Me.btnPena.Size = New System.Drawing.Size(104, 23)
        Me.btnPena.TabIndex = 3
        Me.btnPena.Text = "Associar  Pena"
        Me.btnPena.UseVisualStyleBackColor = True
        '
        'txtObs
        '
        Me.txtObs.ExibeMsgValidacao = True
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.Location = New System.Drawing.Point(6, 225)
        Me.txtObs.MaxLenght = 150
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = False
        Me.txtObs.Obrigatorio = False
        Me.txtObs.ReadOnly = False
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(593, 90)
        Me.txtObs.TabIndex = 5
        '
        'txtParecer
        '
        Me.txtParecer.ExibeMsgValidacao = True
        Me.txtParecer.LabelText = "Parecer:"
        Me.txtParecer.Location = New System.Drawing.Point(6, 129)
        Me.txtParecer.MaxLenght = 1200
        Me.txtParecer.Name = "txtParecer"
        Me.txtParecer.NoBorderReadOnly = False
        Me.txtParecer.Obrigatorio = True
        Me.txtParecer.ReadOnly = False
        Me.txtParecer.SelectedText = ""
        Me.txtParecer.SelectionLength = 0
        Me.txtParecer.SelectionStart = 0
        Me.txtParecer.Size = New System.Drawing.Size(593, 90)
        Me.txtParecer.TabIndex = 4
        '
        'txtAlegacao
        '
        Me.txtAlegacao.ExibeMsgValidacao = True
        Me.txtAlegacao.LabelText = "Alegação:"
        Me.txtAlegacao.Location = New System.Drawing.Point(6, 33)
        Me.txtAlegacao.MaxLenght = 800
        Me.txtAlegacao.Name = "txtAlegacao"
        Me.txtAlegacao.NoBorderReadOnly = False
        Me.txtAlegacao.Obrigatorio = False
        Me.txtAlegacao.ReadOnly = False
        Me.txtAlegacao.SelectedText = ""
        Me.txtAlegacao.SelectionLength = 0
        Me.txtAlegacao.SelectionStart = 0
        Me.txtAlegacao.Size = New System.Drawing.Size(593, 90)
        Me.txtAlegacao.TabIndex = 3
        '
        'ucPenaCNH
        '
        Me.ucPenaCNH.Location = New System.Drawing.Point(6, 6)
        Me.ucPenaCNH.Name = "ucPenaCNH"
        Me.ucPenaCNH.ReadOnly = True
        Me.ucPenaCNH.ShowPagamentos = True
        Me.ucPenaCNH.Size = New System.Drawing.Size(519, 387)
        Me.ucPenaCNH.TabIndex = 22
        '
        'prTituloParecer
        '
        Me.prTituloParecer.AceitaAcentos = True
        Me.prTituloParecer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTituloParecer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTituloParecer.ChaveHistorico = ""
        Me.prTituloParecer.ColDelim = "|"
        Me.prTituloParecer.DisplayMember = ""
        Me.prTituloParecer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTituloParecer.LabelText = "Título Parecer: "
        Me.prTituloParecer.LeftControl = 80
        Me.prTituloParecer.ListIndex = -1
        Me.prTituloParecer.Location = New System.Drawing.Point(221, 6)
        Me.prTituloParecer.MaxLength = 0
        Me.prTituloParecer.Name = "prTituloParecer"
        Me.prTituloParecer.ReadOnly = False
        Me.prTituloParecer.ReadOnly_ = False
        Me.prTituloParecer.SelectedIndex = -1
        Me.prTituloParecer.SelectedItem = Nothing
        Me.prTituloParecer.SelectionLength = -1
        Me.prTituloParecer.SelectionStart = -1
        Me.prTituloParecer.Size = New System.Drawing.Size(334, 21)
        Me.prTituloParecer.SomenteMaiusculas = False
        Me.prTituloParecer.Sorted = False
        Me.prTituloParecer.TabIndex = 7
        Me.prTituloParecer.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTituloParecer.UsarHistorico = False
        Me.prTituloParecer.Value = Nothing
        Me.prTituloParecer.ValueCol = 1
        Me.prTituloParecer.ValueMember = ""
        '
        'ucJulgamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PrFrame1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucJulgamento"
        Me.Size = New System.Drawing.Size(655, 518)
        Me.PrFrame1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tbpParecer.ResumeLayout(False)
        Me.tbpPena.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prCNH As JalsaRia.prTextBox
    Friend WithEvents prNomeCondutor As JalsaRia.prTextBox
    Friend WithEvents prProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpParecer As System.Windows.Forms.TabPage
    Friend WithEvents btnPesqAlegacao As System.Windows.Forms.Button
    Friend WithEvents txtObs As ZALVORO.prTextoOBS
    Friend WithEvents txtParecer As ZALVORO.prTextoOBS
    Friend WithEvents txtAlegacao As ZALVORO.prTextoOBS
    Friend WithEvents prResultado As JalsaRia.prCombo
    Friend WithEvents tbpPena As System.Windows.Forms.TabPage
    Friend WithEvents ucPenaCNH As ucPenaCNH
    Friend WithEvents btnPena As JalsaRia.prButton
    Friend WithEvents prTituloParecer As JalsaRia.prCombo

End Class
