<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquivalencia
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
        Me.grpCriterios = New System.Windows.Forms.GroupBox()
        Me.prAmparoLegal = New JalsaRia.prCombo()
        Me.prInfracaoOrigem = New JalsaRia.prTextBox()
        Me.lblEquipe = New System.Windows.Forms.Label()
        Me.PrButton2 = New JalsaRia.prButton()
        Me.PrButton1 = New JalsaRia.prButton()
        Me.dgvMunicipiosAssociados = New System.Windows.Forms.DataGridView()
        Me.nroIntMunicipioAssociado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ordem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.btnLocalizar = New JalsaRia.prButton()
        Me.grpCriterios.SuspendLayout()
        CType(Me.dgvMunicipiosAssociados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpCriterios
        '
        Me.grpCriterios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCriterios.Controls.Add(Me.prAmparoLegal)
        Me.grpCriterios.Controls.Add(Me.prInfracaoOrigem)
        Me.grpCriterios.Controls.Add(Me.lblEquipe)
        Me.grpCriterios.Location = New System.Drawing.Point(12, 3)
        Me.grpCriterios.Name = "grpCriterios"
        Me.grpCriterios.Size = New System.Drawing.Size(494, 76)
        Me.grpCriterios.TabIndex = 128
        Me.grpCriterios.TabStop = False
        '
        'prAmparoLegal
        '
        Me.prAmparoLegal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAmparoLegal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prAmparoLegal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prAmparoLegal.ChaveHistorico = ""
        Me.prAmparoLegal.ColDelim = "|"
        Me.prAmparoLegal.DisplayMember = ""
        Me.prAmparoLegal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prAmparoLegal.LabelText = "Amparo Legal:"
        Me.prAmparoLegal.LeftControl = 100
        Me.prAmparoLegal.Location = New System.Drawing.Point(6, 45)
        Me.prAmparoLegal.MaxLength = 0
        Me.prAmparoLegal.Name = "prAmparoLegal"
        Me.prAmparoLegal.ReadOnly_ = False
        Me.prAmparoLegal.SelectedIndex = -1
        Me.prAmparoLegal.SelectedItem = Nothing
        Me.prAmparoLegal.Size = New System.Drawing.Size(479, 21)
        Me.prAmparoLegal.Sorted = False
        Me.prAmparoLegal.TabIndex = 116
        Me.prAmparoLegal.UsarHistorico = False
        Me.prAmparoLegal.ValueCol = 0
        Me.prAmparoLegal.ValueMember = ""
        '
        'prInfracaoOrigem
        '
        Me.prInfracaoOrigem.AccessibleRole = Nothing
        Me.prInfracaoOrigem.AceitaAcentos = False
        Me.prInfracaoOrigem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prInfracaoOrigem.AutoScrollMargin = Nothing
        Me.prInfracaoOrigem.AutoScrollMinSize = Nothing
        Me.prInfracaoOrigem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInfracaoOrigem.BackColor = System.Drawing.Color.Transparent
        Me.prInfracaoOrigem.BackgroundImage = Nothing
        Me.prInfracaoOrigem.BackgroundImageLayout = Nothing
        Me.prInfracaoOrigem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInfracaoOrigem.BorderStyle = Nothing
        Me.prInfracaoOrigem.CausesValidation = Nothing
        Me.prInfracaoOrigem.ComMascara = False
        Me.prInfracaoOrigem.LabelText = "Infração Origem:"
        Me.prInfracaoOrigem.LeftControl = 100
        Me.prInfracaoOrigem.Location = New System.Drawing.Point(6, 19)
        Me.prInfracaoOrigem.Mask = ""
        Me.prInfracaoOrigem.MaxLenght = 0
        Me.prInfracaoOrigem.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prInfracaoOrigem.Multiline = False
        Me.prInfracaoOrigem.Name = "prInfracaoOrigem"
        Me.prInfracaoOrigem.NoBorderReadOnly = True
        Me.prInfracaoOrigem.ReadOnly_ = True
        Me.prInfracaoOrigem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInfracaoOrigem.Size = New System.Drawing.Size(479, 20)
        Me.prInfracaoOrigem.SomenteMaiusculas = False
        Me.prInfracaoOrigem.TabelaAceitos = ""
        Me.prInfracaoOrigem.TabelaNaoAceitos = ""
        Me.prInfracaoOrigem.TabIndex = 115
        Me.prInfracaoOrigem.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prInfracaoOrigem.UsarAceitosNaoAceitos = False
        Me.prInfracaoOrigem.UseWaitCursor = Nothing
        '
        'lblEquipe
        '
        Me.lblEquipe.AutoSize = True
        Me.lblEquipe.Location = New System.Drawing.Point(58, 16)
        Me.lblEquipe.Name = "lblEquipe"
        Me.lblEquipe.Size = New System.Drawing.Size(0, 13)
        Me.lblEquipe.TabIndex = 2
        '
        'PrButton2
        '
        Me.PrButton2.Location = New System.Drawing.Point(245, 127)
        Me.PrButton2.Name = "PrButton2"
        Me.PrButton2.Size = New System.Drawing.Size(51, 23)
        Me.PrButton2.TabIndex = 136
        Me.PrButton2.Text = "<"
        Me.PrButton2.UseVisualStyleBackColor = True
        '
        'PrButton1
        '
        Me.PrButton1.Location = New System.Drawing.Point(245, 98)
        Me.PrButton1.Name = "PrButton1"
        Me.PrButton1.Size = New System.Drawing.Size(51, 23)
        Me.PrButton1.TabIndex = 135
        Me.PrButton1.Text = ">"
        Me.PrButton1.UseVisualStyleBackColor = True
        '
        'dgvMunicipiosAssociados
        '
        Me.dgvMunicipiosAssociados.AllowUserToAddRows = False
        Me.dgvMunicipiosAssociados.AllowUserToDeleteRows = False
        Me.dgvMunicipiosAssociados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMunicipiosAssociados.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvMunicipiosAssociados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMunicipiosAssociados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nroIntMunicipioAssociado, Me.Ordem})
        Me.dgvMunicipiosAssociados.Location = New System.Drawing.Point(302, 98)
        Me.dgvMunicipiosAssociados.Name = "dgvMunicipiosAssociados"
        Me.dgvMunicipiosAssociados.ReadOnly = True
        Me.dgvMunicipiosAssociados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMunicipiosAssociados.Size = New System.Drawing.Size(204, 219)
        Me.dgvMunicipiosAssociados.TabIndex = 134
        '
        'nroIntMunicipioAssociado
        '
        Me.nroIntMunicipioAssociado.HeaderText = "Cód. Descrição"
        Me.nroIntMunicipioAssociado.Name = "nroIntMunicipioAssociado"
        Me.nroIntMunicipioAssociado.ReadOnly = True
        Me.nroIntMunicipioAssociado.Width = 97
        '
        'Ordem
        '
        Me.Ordem.HeaderText = "Amparo Legal"
        Me.Ordem.Name = "Ordem"
        Me.Ordem.ReadOnly = True
        Me.Ordem.Width = 89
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 98)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(227, 219)
        Me.DataGridView1.TabIndex = 133
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 65
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cód. Descrição"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 97
        '
        'Column1
        '
        Me.Column1.HeaderText = "Amparo Legal"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 89
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(299, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Infrações Equivalentes:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "Infrações SIT:"
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(512, 6)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 140
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLocalizar.Location = New System.Drawing.Point(512, 99)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizar.TabIndex = 141
        Me.btnLocalizar.Text = "Localizar"
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'frmEquivalencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 329)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PrButton2)
        Me.Controls.Add(Me.PrButton1)
        Me.Controls.Add(Me.dgvMunicipiosAssociados)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.grpCriterios)
        Me.MinimumSize = New System.Drawing.Size(204, 115)
        Me.Name = "frmEquivalencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equivalência"
        Me.grpCriterios.ResumeLayout(False)
        Me.grpCriterios.PerformLayout()
        CType(Me.dgvMunicipiosAssociados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpCriterios As System.Windows.Forms.GroupBox
    Friend WithEvents lblEquipe As System.Windows.Forms.Label
    Friend WithEvents PrButton2 As JalsaRia.prButton
    Friend WithEvents PrButton1 As JalsaRia.prButton
    Friend WithEvents dgvMunicipiosAssociados As System.Windows.Forms.DataGridView
    Friend WithEvents nroIntMunicipioAssociado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ordem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents prInfracaoOrigem As JalsaRia.prTextBox
    Friend WithEvents prAmparoLegal As JalsaRia.prCombo
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents btnLocalizar As JalsaRia.prButton
End Class
