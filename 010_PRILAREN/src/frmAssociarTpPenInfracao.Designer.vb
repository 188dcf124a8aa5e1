<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssociarTpPenInfracao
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
        Dim PRCOLUMASS As JalsaRia.ColunaAssociacaoED = New JalsaRia.ColunaAssociacaoED
        Dim PRCOLUMASS1 As JalsaRia.ColunaAssociacaoED = New JalsaRia.ColunaAssociacaoED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssociarTpPenInfracao))
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.btnLocalizar = New JalsaRia.prButton
        Me.PrAssoc = New prAssociacao
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prTipoProcPenalidade = New JalsaRia.prTextBox
        Me.prAmparoLegal = New JalsaRia.prCombo
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(754, 4)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 130
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLocalizar.Location = New System.Drawing.Point(754, 97)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizar.TabIndex = 131
        Me.btnLocalizar.Text = "Localizar"
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'PrAssoc
        '
        Me.PrAssoc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrAssoc.CampoChave = "Codigo"
        PRCOLUMASS.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PRCOLUMASS.DataPropertyName = Nothing
        PRCOLUMASS.DataPropertyNameListaDireita = "'Codigo' - 'Abrev'"
        PRCOLUMASS.DataPropertyNameListaEsquerda = "'Codigo' - 'Abrev'"
        PRCOLUMASS.HeaderText = "Cód. Descrição"
        PRCOLUMASS.Historico_PRCombos = ""
        PRCOLUMASS.Mascara = ""
        PRCOLUMASS.Mostrar_Codigo_Dominio = False
        PRCOLUMASS.Name = "CodDescricao"
        PRCOLUMASS.Ordenavel = True
        PRCOLUMASS.ReadOnly = True
        PRCOLUMASS.ReadOnly_ = Nothing
        PRCOLUMASS.ReadOnlyListaDireita = True
        PRCOLUMASS.ReadOnlyListaEsquerda = True
        PRCOLUMASS.Tabela_Dominio = ""
        PRCOLUMASS.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PRCOLUMASS.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PRCOLUMASS.Visible = Nothing
        PRCOLUMASS.VisibleListaDireita = True
        PRCOLUMASS.VisibleListaEsquerda = True
        PRCOLUMASS.Width = 160
        PRCOLUMASS1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PRCOLUMASS1.DataPropertyName = Nothing
        PRCOLUMASS1.DataPropertyNameListaDireita = "AmparoLegal"
        PRCOLUMASS1.DataPropertyNameListaEsquerda = "AmparoLegal"
        PRCOLUMASS1.HeaderText = "Amparo Legal"
        PRCOLUMASS1.Historico_PRCombos = ""
        PRCOLUMASS1.Mascara = ""
        PRCOLUMASS1.Mostrar_Codigo_Dominio = False
        PRCOLUMASS1.Name = "AmparoLegal"
        PRCOLUMASS1.Ordenavel = True
        PRCOLUMASS1.ReadOnly = True
        PRCOLUMASS1.ReadOnly_ = Nothing
        PRCOLUMASS1.ReadOnlyListaDireita = True
        PRCOLUMASS1.ReadOnlyListaEsquerda = True
        PRCOLUMASS1.Tabela_Dominio = ""
        PRCOLUMASS1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        PRCOLUMASS1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        PRCOLUMASS1.Visible = Nothing
        PRCOLUMASS1.VisibleListaDireita = True
        PRCOLUMASS1.VisibleListaEsquerda = True
        PRCOLUMASS1.Width = 100
        Me.PrAssoc.Colunas.AddRange(New JalsaRia.ColunaAssociacaoED() {PRCOLUMASS, PRCOLUMASS1})
        Me.PrAssoc.LabelListaDireita = "Infrações do Tipo Processo Penalidade:"
        Me.PrAssoc.LabelListaEsquerda = "Infrações SIT:"
        Me.PrAssoc.Location = New System.Drawing.Point(2, 82)
        Me.PrAssoc.Name = "PrAssoc"
        Me.PrAssoc.ReadOnly = False
        Me.PrAssoc.Size = New System.Drawing.Size(746, 289)
        Me.PrAssoc.TabIndex = 132
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prTipoProcPenalidade)
        Me.PrFrame1.Controls.Add(Me.prAmparoLegal)
        Me.PrFrame1.Location = New System.Drawing.Point(2, 4)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(746, 72)
        Me.PrFrame1.TabIndex = 133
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
        Me.prTipoProcPenalidade.Location = New System.Drawing.Point(10, 8)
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
        Me.prTipoProcPenalidade.TabIndex = 132
        Me.prTipoProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTipoProcPenalidade.UseWaitCursor = Nothing
        '
        'prAmparoLegal
        '
        Me.prAmparoLegal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prAmparoLegal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prAmparoLegal.ChaveHistorico = ""
        Me.prAmparoLegal.ColDelim = "|"
        Me.prAmparoLegal.DisplayMember = ""
        Me.prAmparoLegal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prAmparoLegal.LabelText = "Amparo Legal:"
        Me.prAmparoLegal.LeftControl = 100
        Me.prAmparoLegal.Location = New System.Drawing.Point(10, 34)
        Me.prAmparoLegal.MaxLength = 0
        Me.prAmparoLegal.Name = "prAmparoLegal"
        Me.prAmparoLegal.ReadOnly = False
        Me.prAmparoLegal.ReadOnly_ = False
        Me.prAmparoLegal.SelectedIndex = -1
        Me.prAmparoLegal.SelectedItem = Nothing
        Me.prAmparoLegal.SelectionLength = 0
        Me.prAmparoLegal.SelectionStart = 0
        Me.prAmparoLegal.Size = New System.Drawing.Size(274, 21)
        Me.prAmparoLegal.Sorted = True
        Me.prAmparoLegal.TabIndex = 131
        Me.prAmparoLegal.UsarHistorico = False
        Me.prAmparoLegal.Value = Nothing
        Me.prAmparoLegal.ValueCol = 1
        Me.prAmparoLegal.ValueMember = ""
        '
        'frmAssociarTpPenInfracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 373)
        Me.Controls.Add(Me.PrFrame1)
        Me.Controls.Add(Me.PrAssoc)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.prOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(855, 408)
        Me.Name = "frmAssociarTpPenInfracao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Associar Infração ao Tipo Processo Penalidade"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents btnLocalizar As JalsaRia.prButton
    Friend WithEvents PrAssoc As prAssociacao
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prAmparoLegal As JalsaRia.prCombo
    Friend WithEvents prTipoProcPenalidade As JalsaRia.prTextBox
End Class
