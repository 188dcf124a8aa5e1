<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRota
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
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prTpProcPenalidade = New JalsaRia.prTextBox
        Me.prEvento = New JalsaRia.prTextBox
        Me.prEtapa = New JalsaRia.prTextBox
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame2 = New JalsaRia.prFrame
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboEventoDestino = New JalsaRia.prCombo
        Me.cboResultado = New JalsaRia.prCombo
        Me.prEventoOrigem = New JalsaRia.prTextBox
        Me.PrFrame1.SuspendLayout()
        Me.PrFrame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prTpProcPenalidade)
        Me.PrFrame1.Controls.Add(Me.prEvento)
        Me.PrFrame1.Controls.Add(Me.prEtapa)
        Me.PrFrame1.Location = New System.Drawing.Point(2, 2)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(557, 85)
        Me.PrFrame1.TabIndex = 125
        '
        'prTpProcPenalidade
        '
        Me.prTpProcPenalidade.AccessibleRole = Nothing
        Me.prTpProcPenalidade.AceitaAcentos = True
        Me.prTpProcPenalidade.AutoScrollMargin = Nothing
        Me.prTpProcPenalidade.AutoScrollMinSize = Nothing
        Me.prTpProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTpProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTpProcPenalidade.BackgroundImage = Nothing
        Me.prTpProcPenalidade.BackgroundImageLayout = Nothing
        Me.prTpProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpProcPenalidade.BorderStyle = Nothing
        Me.prTpProcPenalidade.CausesValidation = Nothing
        Me.prTpProcPenalidade.ComMascara = False
        Me.prTpProcPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTpProcPenalidade.LeftControl = 140
        Me.prTpProcPenalidade.Location = New System.Drawing.Point(6, 6)
        Me.prTpProcPenalidade.Mask = ""
        Me.prTpProcPenalidade.MaxLenght = 60
        Me.prTpProcPenalidade.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prTpProcPenalidade.Multiline = False
        Me.prTpProcPenalidade.Name = "prTpProcPenalidade"
        Me.prTpProcPenalidade.NoBorderReadOnly = True
        Me.prTpProcPenalidade.ReadOnly = True
        Me.prTpProcPenalidade.ReadOnly_ = True
        Me.prTpProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpProcPenalidade.Size = New System.Drawing.Size(544, 20)
        Me.prTpProcPenalidade.SomenteMaiusculas = False
        Me.prTpProcPenalidade.TabelaAceitos = ""
        Me.prTpProcPenalidade.TabelaNaoAceitos = ""
        Me.prTpProcPenalidade.TabIndex = 32
        Me.prTpProcPenalidade.TabStop = False
        Me.prTpProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTpProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTpProcPenalidade.UseWaitCursor = Nothing
        '
        'prEvento
        '
        Me.prEvento.AccessibleRole = Nothing
        Me.prEvento.AceitaAcentos = True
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
        Me.prEvento.LeftControl = 60
        Me.prEvento.Location = New System.Drawing.Point(6, 58)
        Me.prEvento.Mask = ""
        Me.prEvento.MaxLenght = 60
        Me.prEvento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEvento.Multiline = False
        Me.prEvento.Name = "prEvento"
        Me.prEvento.NoBorderReadOnly = True
        Me.prEvento.ReadOnly = True
        Me.prEvento.ReadOnly_ = True
        Me.prEvento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEvento.Size = New System.Drawing.Size(544, 20)
        Me.prEvento.SomenteMaiusculas = False
        Me.prEvento.TabelaAceitos = ""
        Me.prEvento.TabelaNaoAceitos = ""
        Me.prEvento.TabIndex = 31
        Me.prEvento.TabStop = False
        Me.prEvento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEvento.UsarAceitosNaoAceitos = False
        Me.prEvento.UseWaitCursor = Nothing
        '
        'prEtapa
        '
        Me.prEtapa.AccessibleRole = Nothing
        Me.prEtapa.AceitaAcentos = True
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
        Me.prEtapa.LeftControl = 60
        Me.prEtapa.Location = New System.Drawing.Point(6, 32)
        Me.prEtapa.Mask = ""
        Me.prEtapa.MaxLenght = 50
        Me.prEtapa.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEtapa.Multiline = False
        Me.prEtapa.Name = "prEtapa"
        Me.prEtapa.NoBorderReadOnly = True
        Me.prEtapa.ReadOnly = True
        Me.prEtapa.ReadOnly_ = True
        Me.prEtapa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEtapa.Size = New System.Drawing.Size(544, 20)
        Me.prEtapa.SomenteMaiusculas = False
        Me.prEtapa.TabelaAceitos = ""
        Me.prEtapa.TabelaNaoAceitos = ""
        Me.prEtapa.TabIndex = 30
        Me.prEtapa.TabStop = False
        Me.prEtapa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEtapa.UsarAceitosNaoAceitos = False
        Me.prEtapa.UseWaitCursor = Nothing
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(565, 2)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 126
        '
        'PrFrame2
        '
        Me.PrFrame2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame2.Controls.Add(Me.cboEventoDestino)
        Me.PrFrame2.Controls.Add(Me.cboResultado)
        Me.PrFrame2.Controls.Add(Me.prEventoOrigem)
        Me.PrFrame2.Controls.Add(Me.Label1)
        Me.PrFrame2.Location = New System.Drawing.Point(2, 93)
        Me.PrFrame2.Name = "PrFrame2"
        Me.PrFrame2.Size = New System.Drawing.Size(557, 101)
        Me.PrFrame2.TabIndex = 130
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Formação da Rota:"
        '
        'cboEventoDestino
        '
        Me.cboEventoDestino.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboEventoDestino.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboEventoDestino.ChaveHistorico = ""
        Me.cboEventoDestino.ColDelim = "|"
        Me.cboEventoDestino.DisplayMember = ""
        Me.cboEventoDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEventoDestino.LabelText = "Evento Destino:"
        Me.cboEventoDestino.LeftControl = 100
        Me.cboEventoDestino.Location = New System.Drawing.Point(6, 70)
        Me.cboEventoDestino.MaxLength = 0
        Me.cboEventoDestino.Name = "cboEventoDestino"
        Me.cboEventoDestino.ReadOnly = False
        Me.cboEventoDestino.ReadOnly_ = False
        Me.cboEventoDestino.SelectedIndex = -1
        Me.cboEventoDestino.SelectedItem = Nothing
        Me.cboEventoDestino.Size = New System.Drawing.Size(544, 21)
        Me.cboEventoDestino.Sorted = False
        Me.cboEventoDestino.TabIndex = 132
        Me.cboEventoDestino.UsarHistorico = False
        Me.cboEventoDestino.Value = Nothing
        Me.cboEventoDestino.ValueCol = 1
        Me.cboEventoDestino.ValueMember = ""
        '
        'cboResultado
        '
        Me.cboResultado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboResultado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboResultado.ChaveHistorico = ""
        Me.cboResultado.ColDelim = "|"
        Me.cboResultado.DisplayMember = ""
        Me.cboResultado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResultado.LabelText = "Resultado Origem:"
        Me.cboResultado.LeftControl = 100
        Me.cboResultado.Location = New System.Drawing.Point(6, 43)
        Me.cboResultado.MaxLength = 0
        Me.cboResultado.Name = "cboResultado"
        Me.cboResultado.ReadOnly = False
        Me.cboResultado.ReadOnly_ = False
        Me.cboResultado.SelectedIndex = -1
        Me.cboResultado.SelectedItem = Nothing
        Me.cboResultado.Size = New System.Drawing.Size(324, 21)
        Me.cboResultado.Sorted = False
        Me.cboResultado.TabIndex = 131
        Me.cboResultado.UsarHistorico = False
        Me.cboResultado.Value = Nothing
        Me.cboResultado.ValueCol = 1
        Me.cboResultado.ValueMember = ""
        '
        'prEventoOrigem
        '
        Me.prEventoOrigem.AccessibleRole = Nothing
        Me.prEventoOrigem.AceitaAcentos = False
        Me.prEventoOrigem.AutoScrollMargin = Nothing
        Me.prEventoOrigem.AutoScrollMinSize = Nothing
        Me.prEventoOrigem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEventoOrigem.BackColor = System.Drawing.Color.Transparent
        Me.prEventoOrigem.BackgroundImage = Nothing
        Me.prEventoOrigem.BackgroundImageLayout = Nothing
        Me.prEventoOrigem.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEventoOrigem.BorderStyle = Nothing
        Me.prEventoOrigem.CausesValidation = Nothing
        Me.prEventoOrigem.ComMascara = False
        Me.prEventoOrigem.LabelText = "Evento Origem:"
        Me.prEventoOrigem.LeftControl = 100
        Me.prEventoOrigem.Location = New System.Drawing.Point(6, 17)
        Me.prEventoOrigem.Mask = ""
        Me.prEventoOrigem.MaxLenght = 0
        Me.prEventoOrigem.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEventoOrigem.Multiline = False
        Me.prEventoOrigem.Name = "prEventoOrigem"
        Me.prEventoOrigem.NoBorderReadOnly = True
        Me.prEventoOrigem.ReadOnly = True
        Me.prEventoOrigem.ReadOnly_ = True
        Me.prEventoOrigem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEventoOrigem.Size = New System.Drawing.Size(544, 20)
        Me.prEventoOrigem.SomenteMaiusculas = False
        Me.prEventoOrigem.TabelaAceitos = ""
        Me.prEventoOrigem.TabelaNaoAceitos = ""
        Me.prEventoOrigem.TabIndex = 130
        Me.prEventoOrigem.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEventoOrigem.UsarAceitosNaoAceitos = False
        Me.prEventoOrigem.UseWaitCursor = Nothing
        '
        'frmRota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 197)
        Me.Controls.Add(Me.PrFrame2)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.PrFrame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRota"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rota"
        Me.PrFrame1.ResumeLayout(False)
        Me.PrFrame2.ResumeLayout(False)
        Me.PrFrame2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prTpProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents prEvento As JalsaRia.prTextBox
    Friend WithEvents prEtapa As JalsaRia.prTextBox
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents PrFrame2 As JalsaRia.prFrame
    Friend WithEvents cboEventoDestino As JalsaRia.prCombo
    Friend WithEvents cboResultado As JalsaRia.prCombo
    Friend WithEvents prEventoOrigem As JalsaRia.prTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
