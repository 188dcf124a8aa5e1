Imports JalsaRia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancelarProcessoPenalidadeManual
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCancelarProcessoPenalidadeManual))
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.prProcessoPenalidade = New JalsaRia.prTextBox()
        Me.prCondutor = New JalsaRia.prTextBox()
        Me.prCNH = New JalsaRia.prTextBox()
        Me.prCategoria = New JalsaRia.prTextBox()
        Me.prTipoProcessoPenalidade = New JalsaRia.prTextBox()
        Me.prMotivoCancelamento = New JalsaRia.prCombo()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(464, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 0
        '
        'prProcessoPenalidade
        '
        Me.prProcessoPenalidade.AccessibleRole = Nothing
        Me.prProcessoPenalidade.AceitaAcentos = False
        Me.prProcessoPenalidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prProcessoPenalidade.AutoScrollMargin = Nothing
        Me.prProcessoPenalidade.AutoScrollMinSize = Nothing
        Me.prProcessoPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prProcessoPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prProcessoPenalidade.BackgroundImage = Nothing
        Me.prProcessoPenalidade.BackgroundImageLayout = Nothing
        Me.prProcessoPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prProcessoPenalidade.BorderStyle = Nothing
        Me.prProcessoPenalidade.CausesValidation = Nothing
        Me.prProcessoPenalidade.ComMascara = False
        Me.prProcessoPenalidade.Enabled = False
        Me.prProcessoPenalidade.LabelText = "Processo Penalidade:"
        Me.prProcessoPenalidade.LeftControl = 120
        Me.prProcessoPenalidade.Location = New System.Drawing.Point(12, 12)
        Me.prProcessoPenalidade.Mask = ""
        Me.prProcessoPenalidade.MaxLenght = 0
        Me.prProcessoPenalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prProcessoPenalidade.Multiline = False
        Me.prProcessoPenalidade.Name = "prProcessoPenalidade"
        Me.prProcessoPenalidade.NoBorderReadOnly = True
        Me.prProcessoPenalidade.ReadOnly = True
        Me.prProcessoPenalidade.ReadOnly_ = True
        Me.prProcessoPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prProcessoPenalidade.Size = New System.Drawing.Size(242, 20)
        Me.prProcessoPenalidade.SomenteMaiusculas = False
        Me.prProcessoPenalidade.TabelaAceitos = ""
        Me.prProcessoPenalidade.TabelaNaoAceitos = ""
        Me.prProcessoPenalidade.TabIndex = 1
        Me.prProcessoPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prProcessoPenalidade.UsarAceitosNaoAceitos = False
        Me.prProcessoPenalidade.UseWaitCursor = Nothing
        '
        'prCondutor
        '
        Me.prCondutor.AccessibleRole = Nothing
        Me.prCondutor.AceitaAcentos = False
        Me.prCondutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCondutor.AutoScrollMargin = Nothing
        Me.prCondutor.AutoScrollMinSize = Nothing
        Me.prCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCondutor.BackColor = System.Drawing.Color.Transparent
        Me.prCondutor.BackgroundImage = Nothing
        Me.prCondutor.BackgroundImageLayout = Nothing
        Me.prCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondutor.BorderStyle = Nothing
        Me.prCondutor.CausesValidation = Nothing
        Me.prCondutor.ComMascara = False
        Me.prCondutor.Enabled = False
        Me.prCondutor.LabelText = "Condutor:"
        Me.prCondutor.LeftControl = 65
        Me.prCondutor.Location = New System.Drawing.Point(12, 38)
        Me.prCondutor.Mask = ""
        Me.prCondutor.MaxLenght = 0
        Me.prCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondutor.Multiline = False
        Me.prCondutor.Name = "prCondutor"
        Me.prCondutor.NoBorderReadOnly = True
        Me.prCondutor.ReadOnly = True
        Me.prCondutor.ReadOnly_ = True
        Me.prCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCondutor.Size = New System.Drawing.Size(428, 20)
        Me.prCondutor.SomenteMaiusculas = False
        Me.prCondutor.TabelaAceitos = ""
        Me.prCondutor.TabelaNaoAceitos = ""
        Me.prCondutor.TabIndex = 2
        Me.prCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCondutor.UsarAceitosNaoAceitos = False
        Me.prCondutor.UseWaitCursor = Nothing
        '
        'prCNH
        '
        Me.prCNH.AccessibleRole = Nothing
        Me.prCNH.AceitaAcentos = False
        Me.prCNH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.prCNH.Enabled = False
        Me.prCNH.LabelText = "CNH:"
        Me.prCNH.LeftControl = 40
        Me.prCNH.Location = New System.Drawing.Point(12, 64)
        Me.prCNH.Mask = ""
        Me.prCNH.MaxLenght = 0
        Me.prCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCNH.Multiline = False
        Me.prCNH.Name = "prCNH"
        Me.prCNH.NoBorderReadOnly = True
        Me.prCNH.ReadOnly = True
        Me.prCNH.ReadOnly_ = True
        Me.prCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCNH.Size = New System.Drawing.Size(173, 20)
        Me.prCNH.SomenteMaiusculas = False
        Me.prCNH.TabelaAceitos = ""
        Me.prCNH.TabelaNaoAceitos = ""
        Me.prCNH.TabIndex = 3
        Me.prCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCNH.UsarAceitosNaoAceitos = False
        Me.prCNH.UseWaitCursor = Nothing
        '
        'prCategoria
        '
        Me.prCategoria.AccessibleRole = Nothing
        Me.prCategoria.AceitaAcentos = False
        Me.prCategoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCategoria.AutoScrollMargin = Nothing
        Me.prCategoria.AutoScrollMinSize = Nothing
        Me.prCategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCategoria.BackColor = System.Drawing.Color.Transparent
        Me.prCategoria.BackgroundImage = Nothing
        Me.prCategoria.BackgroundImageLayout = Nothing
        Me.prCategoria.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCategoria.BorderStyle = Nothing
        Me.prCategoria.CausesValidation = Nothing
        Me.prCategoria.ComMascara = False
        Me.prCategoria.LabelText = "Categoria:"
        Me.prCategoria.LeftControl = 80
        Me.prCategoria.Location = New System.Drawing.Point(237, 64)
        Me.prCategoria.Mask = ""
        Me.prCategoria.MaxLenght = 0
        Me.prCategoria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCategoria.Multiline = False
        Me.prCategoria.Name = "prCategoria"
        Me.prCategoria.NoBorderReadOnly = True
        Me.prCategoria.ReadOnly = True
        Me.prCategoria.ReadOnly_ = True
        Me.prCategoria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCategoria.Size = New System.Drawing.Size(154, 20)
        Me.prCategoria.SomenteMaiusculas = False
        Me.prCategoria.TabelaAceitos = ""
        Me.prCategoria.TabelaNaoAceitos = ""
        Me.prCategoria.TabIndex = 4
        Me.prCategoria.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCategoria.UsarAceitosNaoAceitos = False
        Me.prCategoria.UseWaitCursor = Nothing
        '
        'prTipoProcessoPenalidade
        '
        Me.prTipoProcessoPenalidade.AccessibleRole = Nothing
        Me.prTipoProcessoPenalidade.AceitaAcentos = False
        Me.prTipoProcessoPenalidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTipoProcessoPenalidade.AutoScrollMargin = Nothing
        Me.prTipoProcessoPenalidade.AutoScrollMinSize = Nothing
        Me.prTipoProcessoPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoProcessoPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTipoProcessoPenalidade.BackgroundImage = Nothing
        Me.prTipoProcessoPenalidade.BackgroundImageLayout = Nothing
        Me.prTipoProcessoPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoProcessoPenalidade.BorderStyle = Nothing
        Me.prTipoProcessoPenalidade.CausesValidation = Nothing
        Me.prTipoProcessoPenalidade.ComMascara = False
        Me.prTipoProcessoPenalidade.Enabled = False
        Me.prTipoProcessoPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTipoProcessoPenalidade.LeftControl = 140
        Me.prTipoProcessoPenalidade.Location = New System.Drawing.Point(12, 90)
        Me.prTipoProcessoPenalidade.Mask = ""
        Me.prTipoProcessoPenalidade.MaxLenght = 0
        Me.prTipoProcessoPenalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoProcessoPenalidade.Multiline = False
        Me.prTipoProcessoPenalidade.Name = "prTipoProcessoPenalidade"
        Me.prTipoProcessoPenalidade.NoBorderReadOnly = True
        Me.prTipoProcessoPenalidade.ReadOnly = True
        Me.prTipoProcessoPenalidade.ReadOnly_ = True
        Me.prTipoProcessoPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoProcessoPenalidade.Size = New System.Drawing.Size(428, 20)
        Me.prTipoProcessoPenalidade.SomenteMaiusculas = False
        Me.prTipoProcessoPenalidade.TabelaAceitos = ""
        Me.prTipoProcessoPenalidade.TabelaNaoAceitos = ""
        Me.prTipoProcessoPenalidade.TabIndex = 5
        Me.prTipoProcessoPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoProcessoPenalidade.UsarAceitosNaoAceitos = False
        Me.prTipoProcessoPenalidade.UseWaitCursor = Nothing
        '
        'prMotivoCancelamento
        '
        Me.prMotivoCancelamento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prMotivoCancelamento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prMotivoCancelamento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prMotivoCancelamento.ChaveHistorico = ""
        Me.prMotivoCancelamento.ColDelim = "|"
        Me.prMotivoCancelamento.DisplayMember = ""
        Me.prMotivoCancelamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prMotivoCancelamento.LabelText = "Motivo Cancelamento:"
        Me.prMotivoCancelamento.LeftControl = 140
        Me.prMotivoCancelamento.Location = New System.Drawing.Point(12, 116)
        Me.prMotivoCancelamento.MaxLength = 0
        Me.prMotivoCancelamento.Name = "prMotivoCancelamento"
        Me.prMotivoCancelamento.ReadOnly = False
        Me.prMotivoCancelamento.ReadOnly_ = False
        Me.prMotivoCancelamento.SelectedIndex = -1
        Me.prMotivoCancelamento.SelectedItem = Nothing
        Me.prMotivoCancelamento.SelectionLength = 0
        Me.prMotivoCancelamento.SelectionStart = 0
        Me.prMotivoCancelamento.Size = New System.Drawing.Size(428, 21)
        Me.prMotivoCancelamento.Sorted = False
        Me.prMotivoCancelamento.TabIndex = 6
        Me.prMotivoCancelamento.UsarHistorico = False
        Me.prMotivoCancelamento.Value = Nothing
        Me.prMotivoCancelamento.ValueCol = 0
        Me.prMotivoCancelamento.ValueMember = ""
        '
        'frmCancelarProcessoPenalidadeManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 154)
        Me.Controls.Add(Me.prMotivoCancelamento)
        Me.Controls.Add(Me.prTipoProcessoPenalidade)
        Me.Controls.Add(Me.prCategoria)
        Me.Controls.Add(Me.prCNH)
        Me.Controls.Add(Me.prCondutor)
        Me.Controls.Add(Me.prProcessoPenalidade)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(567, 190)
        Me.Name = "frmCancelarProcessoPenalidadeManual"
        Me.Text = "Cancelar Processo Penalidade Manual"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As prOkCancelarAjuda
    Friend WithEvents prProcessoPenalidade As prTextBox
    Friend WithEvents prCondutor As prTextBox
    Friend WithEvents prCNH As prTextBox
    Friend WithEvents prCategoria As prTextBox
    Friend WithEvents prTipoProcessoPenalidade As prTextBox
    Friend WithEvents prMotivoCancelamento As prCombo
End Class
