<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaFluxoTpProcPen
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado no Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaFluxoTpProcPen))
        Me.cmbTpProcPenalidade = New JalsaRia.prCombo
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnFechar = New JalsaRia.prButton
        Me.btnAjuda = New JalsaRia.prButton
        Me.btnLocalizar = New JalsaRia.prButton
        Me.btnLimpar = New JalsaRia.prButton
        Me.btnImprimir = New JalsaRia.prButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbTpProcPenalidade
        '
        Me.cmbTpProcPenalidade.AceitaAcentos = True
        Me.cmbTpProcPenalidade.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTpProcPenalidade.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTpProcPenalidade.ChaveHistorico = ""
        Me.cmbTpProcPenalidade.ColDelim = "|"
        Me.cmbTpProcPenalidade.DisplayMember = ""
        Me.cmbTpProcPenalidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpProcPenalidade.LabelText = "Tipo Processo Penalidade: "
        Me.cmbTpProcPenalidade.LeftControl = 140
        Me.cmbTpProcPenalidade.ListIndex = -1
        Me.cmbTpProcPenalidade.Location = New System.Drawing.Point(12, 12)
        Me.cmbTpProcPenalidade.MaxLength = 0
        Me.cmbTpProcPenalidade.Name = "cmbTpProcPenalidade"
        Me.cmbTpProcPenalidade.ReadOnly = False
        Me.cmbTpProcPenalidade.ReadOnly_ = False
        Me.cmbTpProcPenalidade.SelectedIndex = -1
        Me.cmbTpProcPenalidade.SelectedItem = Nothing
        Me.cmbTpProcPenalidade.SelectionLength = -1
        Me.cmbTpProcPenalidade.SelectionStart = -1
        Me.cmbTpProcPenalidade.Size = New System.Drawing.Size(476, 21)
        Me.cmbTpProcPenalidade.SomenteMaiusculas = False
        Me.cmbTpProcPenalidade.Sorted = True
        Me.cmbTpProcPenalidade.TabIndex = 0
        Me.cmbTpProcPenalidade.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.cmbTpProcPenalidade.UsarHistorico = False
        Me.cmbTpProcPenalidade.Value = Nothing
        Me.cmbTpProcPenalidade.ValueCol = 0
        Me.cmbTpProcPenalidade.ValueMember = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(557, 255)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 236)
        Me.Panel1.TabIndex = 0
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(577, 12)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.Location = New System.Drawing.Point(577, 41)
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 3
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.UseVisualStyleBackColor = True
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLocalizar.Location = New System.Drawing.Point(577, 70)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizar.TabIndex = 4
        Me.btnLocalizar.Text = "Localizar"
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.Location = New System.Drawing.Point(577, 99)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 5
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Location = New System.Drawing.Point(577, 128)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 3
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'frmConsultaFluxoTpProcPen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 312)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbTpProcPenalidade)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConsultaFluxoTpProcPen"
        Me.Text = "Consulta Fluxo Tipo Processo Penalidade"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbTpProcPenalidade As JalsaRia.prCombo
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFechar As JalsaRia.prButton
    Friend WithEvents btnAjuda As JalsaRia.prButton
    Friend WithEvents btnLocalizar As JalsaRia.prButton
    Friend WithEvents btnLimpar As JalsaRia.prButton
    Friend WithEvents btnImprimir As JalsaRia.prButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
