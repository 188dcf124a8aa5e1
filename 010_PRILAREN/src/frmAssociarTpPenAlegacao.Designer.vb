<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssociarTpPenAlegacao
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
        Dim ColunaAssociacaoED6 As JalsaRia.ColunaAssociacaoED = New JalsaRia.ColunaAssociacaoED
        Dim ColunaAssociacaoED7 As JalsaRia.ColunaAssociacaoED = New JalsaRia.ColunaAssociacaoED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssociarTpPenAlegacao))
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.prAssoc = New prAssociacao
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prTipoProcPenalidade = New JalsaRia.prTextBox
        Me.optNao = New System.Windows.Forms.RadioButton
        Me.optSim = New System.Windows.Forms.RadioButton
        Me.lblUtilJulgRevelia = New System.Windows.Forms.Label
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(757, 4)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 127
        '
        'prAssoc
        '
        Me.prAssoc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAssoc.CampoChave = "nroIntAlegacao"
        ColunaAssociacaoED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaAssociacaoED6.DataPropertyName = Nothing
        ColunaAssociacaoED6.DataPropertyNameListaDireita = "alegacao"
        ColunaAssociacaoED6.DataPropertyNameListaEsquerda = "alegacao"
        ColunaAssociacaoED6.HeaderText = "Alegação"
        ColunaAssociacaoED6.Historico_PRCombos = ""
        ColunaAssociacaoED6.Mascara = ""
        ColunaAssociacaoED6.Mostrar_Codigo_Dominio = False
        ColunaAssociacaoED6.Name = "Alegacao"
        ColunaAssociacaoED6.Ordenavel = True
        ColunaAssociacaoED6.ReadOnly = True
        ColunaAssociacaoED6.ReadOnly_ = Nothing
        ColunaAssociacaoED6.ReadOnlyListaDireita = True
        ColunaAssociacaoED6.ReadOnlyListaEsquerda = True
        ColunaAssociacaoED6.Tabela_Dominio = ""
        ColunaAssociacaoED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaAssociacaoED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaAssociacaoED6.Visible = Nothing
        ColunaAssociacaoED6.VisibleListaDireita = True
        ColunaAssociacaoED6.VisibleListaEsquerda = True
        ColunaAssociacaoED6.Width = 150
        ColunaAssociacaoED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaAssociacaoED7.DataPropertyName = Nothing
        ColunaAssociacaoED7.DataPropertyNameListaDireita = "resumo"
        ColunaAssociacaoED7.DataPropertyNameListaEsquerda = "resumo"
        ColunaAssociacaoED7.HeaderText = "Resumo"
        ColunaAssociacaoED7.Historico_PRCombos = ""
        ColunaAssociacaoED7.Mascara = ""
        ColunaAssociacaoED7.Mostrar_Codigo_Dominio = False
        ColunaAssociacaoED7.Name = "Resumo"
        ColunaAssociacaoED7.Ordenavel = True
        ColunaAssociacaoED7.ReadOnly = True
        ColunaAssociacaoED7.ReadOnly_ = Nothing
        ColunaAssociacaoED7.ReadOnlyListaDireita = True
        ColunaAssociacaoED7.ReadOnlyListaEsquerda = True
        ColunaAssociacaoED7.Tabela_Dominio = ""
        ColunaAssociacaoED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaAssociacaoED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaAssociacaoED7.Visible = Nothing
        ColunaAssociacaoED7.VisibleListaDireita = True
        ColunaAssociacaoED7.VisibleListaEsquerda = True
        ColunaAssociacaoED7.Width = 150
        Me.prAssoc.Colunas.AddRange(New JalsaRia.ColunaAssociacaoED() {ColunaAssociacaoED6, ColunaAssociacaoED7})
        Me.prAssoc.LabelListaDireita = "Alegações do Tipo Processo Penalidade:"
        Me.prAssoc.LabelListaEsquerda = "Alegações Disponíveis:"
        Me.prAssoc.Location = New System.Drawing.Point(3, 86)
        Me.prAssoc.Name = "prAssoc"
        Me.prAssoc.ReadOnly = False
        Me.prAssoc.Size = New System.Drawing.Size(834, 284)
        Me.prAssoc.TabIndex = 129
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prTipoProcPenalidade)
        Me.PrFrame1.Location = New System.Drawing.Point(3, 4)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(748, 76)
        Me.PrFrame1.TabIndex = 130
        '
        'prTipoProcPenalidade
        '
        Me.prTipoProcPenalidade.AccessibleRole = Nothing
        Me.prTipoProcPenalidade.AceitaAcentos = True
        Me.prTipoProcPenalidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTipoProcPenalidade.AutoScrollMargin = Nothing
        Me.prTipoProcPenalidade.AutoScrollMinSize = Nothing
        Me.prTipoProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTipoProcPenalidade.BackgroundImage = Nothing
        Me.prTipoProcPenalidade.BackgroundImageLayout = Nothing
        Me.prTipoProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoProcPenalidade.BorderStyle = Nothing
        Me.prTipoProcPenalidade.CausesValidation = Nothing
        Me.prTipoProcPenalidade.ComMascara = False
        Me.prTipoProcPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTipoProcPenalidade.LeftControl = 140
        Me.prTipoProcPenalidade.Location = New System.Drawing.Point(9, 29)
        Me.prTipoProcPenalidade.Mask = ""
        Me.prTipoProcPenalidade.MaxLenght = 60
        Me.prTipoProcPenalidade.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prTipoProcPenalidade.Multiline = False
        Me.prTipoProcPenalidade.Name = "prTipoProcPenalidade"
        Me.prTipoProcPenalidade.NoBorderReadOnly = True
        Me.prTipoProcPenalidade.ReadOnly = True
        Me.prTipoProcPenalidade.ReadOnly_ = True
        Me.prTipoProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoProcPenalidade.Size = New System.Drawing.Size(725, 20)
        Me.prTipoProcPenalidade.SomenteMaiusculas = False
        Me.prTipoProcPenalidade.TabelaAceitos = ""
        Me.prTipoProcPenalidade.TabelaNaoAceitos = ""
        Me.prTipoProcPenalidade.TabIndex = 24
        Me.prTipoProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTipoProcPenalidade.UseWaitCursor = Nothing
        '
        'optNao
        '
        Me.optNao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optNao.AutoSize = True
        Me.optNao.Location = New System.Drawing.Point(692, 397)
        Me.optNao.Name = "optNao"
        Me.optNao.Size = New System.Drawing.Size(45, 17)
        Me.optNao.TabIndex = 142
        Me.optNao.TabStop = True
        Me.optNao.Text = "Não"
        Me.optNao.UseVisualStyleBackColor = True
        '
        'optSim
        '
        Me.optSim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optSim.AutoSize = True
        Me.optSim.Location = New System.Drawing.Point(644, 397)
        Me.optSim.Name = "optSim"
        Me.optSim.Size = New System.Drawing.Size(42, 17)
        Me.optSim.TabIndex = 141
        Me.optSim.TabStop = True
        Me.optSim.Text = "Sim"
        Me.optSim.UseVisualStyleBackColor = True
        '
        'lblUtilJulgRevelia
        '
        Me.lblUtilJulgRevelia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUtilJulgRevelia.AutoSize = True
        Me.lblUtilJulgRevelia.Location = New System.Drawing.Point(467, 399)
        Me.lblUtilJulgRevelia.Name = "lblUtilJulgRevelia"
        Me.lblUtilJulgRevelia.Size = New System.Drawing.Size(164, 13)
        Me.lblUtilJulgRevelia.TabIndex = 140
        Me.lblUtilJulgRevelia.Text = "Utilização Julgamento a Revelia: "
        '
        'frmAssociarTpPenAlegacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 435)
        Me.Controls.Add(Me.optNao)
        Me.Controls.Add(Me.optSim)
        Me.Controls.Add(Me.lblUtilJulgRevelia)
        Me.Controls.Add(Me.PrFrame1)
        Me.Controls.Add(Me.prAssoc)
        Me.Controls.Add(Me.prOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(855, 408)
        Me.Name = "frmAssociarTpPenAlegacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Associar Alegação ao Tipo Processo Penalidade"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prAssoc As prAssociacao
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prTipoProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents optNao As System.Windows.Forms.RadioButton
    Friend WithEvents optSim As System.Windows.Forms.RadioButton
    Friend WithEvents lblUtilJulgRevelia As System.Windows.Forms.Label
End Class
