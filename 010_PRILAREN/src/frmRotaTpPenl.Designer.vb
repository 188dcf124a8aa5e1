<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRotaTpPenl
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.prTipoProcPenalidade = New JalsaRia.prTextBox()
        Me.prEtapa = New JalsaRia.prTextBox()
        Me.prEvento = New JalsaRia.prTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.prDescricaoRota = New JalsaRia.prTextBox()
        Me.PrButton2 = New JalsaRia.prButton()
        Me.PrButton3 = New JalsaRia.prButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rota = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Descrição Rota:"
        '
        'prTipoProcPenalidade
        '
        Me.prTipoProcPenalidade.AccessibleRole = Nothing
        Me.prTipoProcPenalidade.AceitaAcentos = False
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
        Me.prTipoProcPenalidade.LeftControl = 136
        Me.prTipoProcPenalidade.Location = New System.Drawing.Point(6, 14)
        Me.prTipoProcPenalidade.Mask = ""
        Me.prTipoProcPenalidade.MaxLenght = 0
        Me.prTipoProcPenalidade.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prTipoProcPenalidade.Multiline = False
        Me.prTipoProcPenalidade.Name = "prTipoProcPenalidade"
        Me.prTipoProcPenalidade.NoBorderReadOnly = True
        Me.prTipoProcPenalidade.ReadOnly_ = True
        Me.prTipoProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoProcPenalidade.Size = New System.Drawing.Size(545, 20)
        Me.prTipoProcPenalidade.SomenteMaiusculas = False
        Me.prTipoProcPenalidade.TabelaAceitos = ""
        Me.prTipoProcPenalidade.TabelaNaoAceitos = ""
        Me.prTipoProcPenalidade.TabIndex = 127
        Me.prTipoProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTipoProcPenalidade.UseWaitCursor = Nothing
        '
        'prEtapa
        '
        Me.prEtapa.AccessibleRole = Nothing
        Me.prEtapa.AceitaAcentos = False
        Me.prEtapa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prEtapa.AutoScrollMargin = Nothing
        Me.prEtapa.AutoScrollMinSize = Nothing
        Me.prEtapa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEtapa.BackColor = System.Drawing.Color.Transparent
        Me.prEtapa.BackgroundImage = Nothing
        Me.prEtapa.BackgroundImageLayout = Nothing
        Me.prEtapa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEtapa.BorderStyle = Nothing
        Me.prEtapa.CausesValidation = Nothing
        Me.prEtapa.ComMascara = False
        Me.prEtapa.LabelText = "Etapa:"
        Me.prEtapa.LeftControl = 136
        Me.prEtapa.Location = New System.Drawing.Point(6, 40)
        Me.prEtapa.Mask = ""
        Me.prEtapa.MaxLenght = 0
        Me.prEtapa.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEtapa.Multiline = False
        Me.prEtapa.Name = "prEtapa"
        Me.prEtapa.NoBorderReadOnly = True
        Me.prEtapa.ReadOnly_ = True
        Me.prEtapa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEtapa.Size = New System.Drawing.Size(545, 20)
        Me.prEtapa.SomenteMaiusculas = False
        Me.prEtapa.TabelaAceitos = ""
        Me.prEtapa.TabelaNaoAceitos = ""
        Me.prEtapa.TabIndex = 128
        Me.prEtapa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEtapa.UsarAceitosNaoAceitos = False
        Me.prEtapa.UseWaitCursor = Nothing
        '
        'prEvento
        '
        Me.prEvento.AccessibleRole = Nothing
        Me.prEvento.AceitaAcentos = False
        Me.prEvento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prEvento.AutoScrollMargin = Nothing
        Me.prEvento.AutoScrollMinSize = Nothing
        Me.prEvento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEvento.BackColor = System.Drawing.Color.Transparent
        Me.prEvento.BackgroundImage = Nothing
        Me.prEvento.BackgroundImageLayout = Nothing
        Me.prEvento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEvento.BorderStyle = Nothing
        Me.prEvento.CausesValidation = Nothing
        Me.prEvento.ComMascara = False
        Me.prEvento.LabelText = "Evento:"
        Me.prEvento.LeftControl = 136
        Me.prEvento.Location = New System.Drawing.Point(6, 66)
        Me.prEvento.Mask = ""
        Me.prEvento.MaxLenght = 0
        Me.prEvento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEvento.Multiline = False
        Me.prEvento.Name = "prEvento"
        Me.prEvento.NoBorderReadOnly = True
        Me.prEvento.ReadOnly_ = True
        Me.prEvento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEvento.Size = New System.Drawing.Size(545, 20)
        Me.prEvento.SomenteMaiusculas = False
        Me.prEvento.TabelaAceitos = ""
        Me.prEvento.TabelaNaoAceitos = ""
        Me.prEvento.TabIndex = 129
        Me.prEvento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEvento.UsarAceitosNaoAceitos = False
        Me.prEvento.UseWaitCursor = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.prEvento)
        Me.GroupBox2.Controls.Add(Me.prEtapa)
        Me.GroupBox2.Controls.Add(Me.prTipoProcPenalidade)
        Me.GroupBox2.Location = New System.Drawing.Point(12, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(557, 91)
        Me.GroupBox2.TabIndex = 143
        Me.GroupBox2.TabStop = False
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(575, 2)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 144
        '
        'prDescricaoRota
        '
        Me.prDescricaoRota.AccessibleRole = Nothing
        Me.prDescricaoRota.AceitaAcentos = False
        Me.prDescricaoRota.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prDescricaoRota.AutoScrollMargin = Nothing
        Me.prDescricaoRota.AutoScrollMinSize = Nothing
        Me.prDescricaoRota.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDescricaoRota.BackColor = System.Drawing.Color.Transparent
        Me.prDescricaoRota.BackgroundImage = Nothing
        Me.prDescricaoRota.BackgroundImageLayout = Nothing
        Me.prDescricaoRota.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDescricaoRota.BorderStyle = Nothing
        Me.prDescricaoRota.CausesValidation = Nothing
        Me.prDescricaoRota.ComMascara = False
        Me.prDescricaoRota.LabelText = Nothing
        Me.prDescricaoRota.LeftControl = 0
        Me.prDescricaoRota.Location = New System.Drawing.Point(12, 282)
        Me.prDescricaoRota.Mask = ""
        Me.prDescricaoRota.MaxLenght = 0
        Me.prDescricaoRota.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDescricaoRota.Multiline = True
        Me.prDescricaoRota.Name = "prDescricaoRota"
        Me.prDescricaoRota.NoBorderReadOnly = True
        Me.prDescricaoRota.ReadOnly_ = False
        Me.prDescricaoRota.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prDescricaoRota.Size = New System.Drawing.Size(557, 63)
        Me.prDescricaoRota.SomenteMaiusculas = False
        Me.prDescricaoRota.TabelaAceitos = ""
        Me.prDescricaoRota.TabelaNaoAceitos = ""
        Me.prDescricaoRota.TabIndex = 145
        Me.prDescricaoRota.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricaoRota.UsarAceitosNaoAceitos = False
        Me.prDescricaoRota.UseWaitCursor = Nothing
        '
        'PrButton2
        '
        Me.PrButton2.Location = New System.Drawing.Point(265, 138)
        Me.PrButton2.Name = "PrButton2"
        Me.PrButton2.Size = New System.Drawing.Size(51, 23)
        Me.PrButton2.TabIndex = 163
        Me.PrButton2.Text = "<"
        Me.PrButton2.UseVisualStyleBackColor = True
        '
        'PrButton3
        '
        Me.PrButton3.Location = New System.Drawing.Point(265, 109)
        Me.PrButton3.Name = "PrButton3"
        Me.PrButton3.Size = New System.Drawing.Size(51, 23)
        Me.PrButton3.TabIndex = 162
        Me.PrButton3.Text = ">"
        Me.PrButton3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(321, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 161
        Me.Label7.Text = "Rota"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Rota})
        Me.DataGridView1.Location = New System.Drawing.Point(324, 109)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(245, 154)
        Me.DataGridView1.TabIndex = 160
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Visible = False
        Me.DataGridViewCheckBoxColumn1.Width = 19
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Etapa"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Evento"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 66
        '
        'Rota
        '
        Me.Rota.HeaderText = "Rota"
        Me.Rota.Name = "Rota"
        Me.Rota.ReadOnly = True
        Me.Rota.Width = 55
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 13)
        Me.Label8.TabIndex = 159
        Me.Label8.Text = "Rotas Disponíveis:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView2.Location = New System.Drawing.Point(12, 108)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(245, 154)
        Me.DataGridView2.TabIndex = 164
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = ""
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn2.Visible = False
        Me.DataGridViewCheckBoxColumn2.Width = 19
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Etapa"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Evento"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 66
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Rota"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 55
        '
        'frmRotaTpPenl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 351)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.PrButton2)
        Me.Controls.Add(Me.PrButton3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.prDescricaoRota)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.MinimumSize = New System.Drawing.Size(683, 386)
        Me.Name = "frmRotaTpPenl"
        Me.Text = "Rota Fluxo Tipo Processo Penalidade"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents prTipoProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents prEtapa As JalsaRia.prTextBox
    Friend WithEvents prEvento As JalsaRia.prTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prDescricaoRota As JalsaRia.prTextBox
    Friend WithEvents PrButton2 As JalsaRia.prButton
    Friend WithEvents PrButton3 As JalsaRia.prButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rota As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
