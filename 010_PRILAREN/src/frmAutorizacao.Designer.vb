<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutorizacao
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
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.prCodProcesso = New JalsaRia.prTextBox
        Me.prPrazoValidade = New JalsaRia.prDataHora
        Me.prTpAutorizacao = New JalsaRia.prCombo
        Me.prDataUtilizacao = New JalsaRia.prDataHora
        Me.prObs = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(409, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 0
        '
        'prCodProcesso
        '
        Me.prCodProcesso.AccessibleRole = Nothing
        Me.prCodProcesso.AceitaAcentos = True
        Me.prCodProcesso.AutoCompleteMask = False
        Me.prCodProcesso.AutoScrollMargin = Nothing
        Me.prCodProcesso.AutoScrollMinSize = Nothing
        Me.prCodProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodProcesso.BackColor = System.Drawing.Color.Transparent
        Me.prCodProcesso.BackgroundImage = Nothing
        Me.prCodProcesso.BackgroundImageLayout = Nothing
        Me.prCodProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodProcesso.BorderStyle = Nothing
        Me.prCodProcesso.CausesValidation = Nothing
        Me.prCodProcesso.ComMascara = False
        Me.prCodProcesso.LabelText = "Código Processo:"
        Me.prCodProcesso.LeftControl = 100
        Me.prCodProcesso.LimpaQuandoZero = True
        Me.prCodProcesso.Location = New System.Drawing.Point(12, 12)
        Me.prCodProcesso.Mask = ""
        Me.prCodProcesso.MaxLenght = 0
        Me.prCodProcesso.MaxLength = 0
        Me.prCodProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodProcesso.Multiline = False
        Me.prCodProcesso.Name = "prCodProcesso"
        Me.prCodProcesso.NoBorderReadOnly = False
        Me.prCodProcesso.ReadOnly = False
        Me.prCodProcesso.ReadOnly_ = False
        Me.prCodProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodProcesso.SelectedText = ""
        Me.prCodProcesso.SelectionLength = 0
        Me.prCodProcesso.SelectionStart = 0
        Me.prCodProcesso.Size = New System.Drawing.Size(221, 20)
        Me.prCodProcesso.SomenteMaiusculas = False
        Me.prCodProcesso.TabelaAceitos = ""
        Me.prCodProcesso.TabelaNaoAceitos = ""
        Me.prCodProcesso.TabIndex = 1
        Me.prCodProcesso.TextValor = 0.0R
        Me.prCodProcesso.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prCodProcesso.UsarAceitosNaoAceitos = False
        Me.prCodProcesso.UseWaitCursor = Nothing
        Me.prCodProcesso.VlrMaxDecimais = CType(0, Short)
        Me.prCodProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'prPrazoValidade
        '
        Me.prPrazoValidade.AccessibleRole = Nothing
        Me.prPrazoValidade.AceitaAcentos = True
        Me.prPrazoValidade.AutoCompleteMask = False
        Me.prPrazoValidade.AutoScrollMargin = Nothing
        Me.prPrazoValidade.AutoScrollMinSize = Nothing
        Me.prPrazoValidade.BackgroundImage = Nothing
        Me.prPrazoValidade.BackgroundImageLayout = Nothing
        Me.prPrazoValidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPrazoValidade.BorderStyle = Nothing
        Me.prPrazoValidade.CausesValidation = Nothing
        Me.prPrazoValidade.ComMascara = True
        Me.prPrazoValidade.DataMaxima = ""
        Me.prPrazoValidade.DataMinima = ""
        Me.prPrazoValidade.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prPrazoValidade.ExibeCalendario = False
        Me.prPrazoValidade.HM = "0000"
        Me.prPrazoValidade.HMS = "000000"
        Me.prPrazoValidade.LabelText = "Prazo Validade:"
        Me.prPrazoValidade.LeftControl = 100
        Me.prPrazoValidade.Location = New System.Drawing.Point(12, 65)
        Me.prPrazoValidade.Mask = "00/00/0000"
        Me.prPrazoValidade.MaxLenght = 0
        Me.prPrazoValidade.MaxLength = 0
        Me.prPrazoValidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPrazoValidade.Multiline = False
        Me.prPrazoValidade.Name = "prPrazoValidade"
        Me.prPrazoValidade.NoBorderReadOnly = False
        Me.prPrazoValidade.ReadOnly = False
        Me.prPrazoValidade.ReadOnly_ = False
        Me.prPrazoValidade.SAMD = "00000000"
        Me.prPrazoValidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPrazoValidade.SelectedText = ""
        Me.prPrazoValidade.SelectionLength = 0
        Me.prPrazoValidade.SelectionStart = 0
        Me.prPrazoValidade.Size = New System.Drawing.Size(170, 20)
        Me.prPrazoValidade.SomenteMaiusculas = False
        Me.prPrazoValidade.TabelaAceitos = ""
        Me.prPrazoValidade.TabelaNaoAceitos = ""
        Me.prPrazoValidade.TabIndex = 2
        Me.prPrazoValidade.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prPrazoValidade.UsarAceitosNaoAceitos = False
        Me.prPrazoValidade.UseWaitCursor = Nothing
        Me.prPrazoValidade.ValorObrigatorio = False
        '
        'prTpAutorizacao
        '
        Me.prTpAutorizacao.AceitaAcentos = True
        Me.prTpAutorizacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTpAutorizacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTpAutorizacao.ChaveHistorico = ""
        Me.prTpAutorizacao.ColDelim = "|"
        Me.prTpAutorizacao.DisplayMember = ""
        Me.prTpAutorizacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prTpAutorizacao.LabelText = "Tipo Autorização:"
        Me.prTpAutorizacao.LeftControl = 100
        Me.prTpAutorizacao.ListIndex = -1
        Me.prTpAutorizacao.Location = New System.Drawing.Point(12, 38)
        Me.prTpAutorizacao.MaxLength = 0
        Me.prTpAutorizacao.Name = "prTpAutorizacao"
        Me.prTpAutorizacao.ReadOnly = False
        Me.prTpAutorizacao.ReadOnly_ = False
        Me.prTpAutorizacao.SelectedIndex = -1
        Me.prTpAutorizacao.SelectedItem = Nothing
        Me.prTpAutorizacao.SelectionLength = -1
        Me.prTpAutorizacao.SelectionStart = -1
        Me.prTpAutorizacao.Size = New System.Drawing.Size(391, 21)
        Me.prTpAutorizacao.SomenteMaiusculas = False
        Me.prTpAutorizacao.Sorted = False
        Me.prTpAutorizacao.TabIndex = 3
        Me.prTpAutorizacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prTpAutorizacao.UsarHistorico = False
        Me.prTpAutorizacao.Value = Nothing
        Me.prTpAutorizacao.ValueCol = 1
        Me.prTpAutorizacao.ValueMember = ""
        '
        'prDataUtilizacao
        '
        Me.prDataUtilizacao.AccessibleRole = Nothing
        Me.prDataUtilizacao.AceitaAcentos = True
        Me.prDataUtilizacao.AutoCompleteMask = False
        Me.prDataUtilizacao.AutoScrollMargin = Nothing
        Me.prDataUtilizacao.AutoScrollMinSize = Nothing
        Me.prDataUtilizacao.BackgroundImage = Nothing
        Me.prDataUtilizacao.BackgroundImageLayout = Nothing
        Me.prDataUtilizacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataUtilizacao.BorderStyle = Nothing
        Me.prDataUtilizacao.CausesValidation = Nothing
        Me.prDataUtilizacao.ComMascara = True
        Me.prDataUtilizacao.DataMaxima = ""
        Me.prDataUtilizacao.DataMinima = ""
        Me.prDataUtilizacao.Enabled = False
        Me.prDataUtilizacao.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataUtilizacao.ExibeCalendario = False
        Me.prDataUtilizacao.HM = "0000"
        Me.prDataUtilizacao.HMS = "000000"
        Me.prDataUtilizacao.LabelText = "Data Utilização:"
        Me.prDataUtilizacao.LeftControl = 100
        Me.prDataUtilizacao.Location = New System.Drawing.Point(12, 161)
        Me.prDataUtilizacao.Mask = "00/00/0000"
        Me.prDataUtilizacao.MaxLenght = 0
        Me.prDataUtilizacao.MaxLength = 0
        Me.prDataUtilizacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataUtilizacao.Multiline = False
        Me.prDataUtilizacao.Name = "prDataUtilizacao"
        Me.prDataUtilizacao.NoBorderReadOnly = False
        Me.prDataUtilizacao.ReadOnly = False
        Me.prDataUtilizacao.ReadOnly_ = False
        Me.prDataUtilizacao.SAMD = "00000000"
        Me.prDataUtilizacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataUtilizacao.SelectedText = ""
        Me.prDataUtilizacao.SelectionLength = 0
        Me.prDataUtilizacao.SelectionStart = 0
        Me.prDataUtilizacao.Size = New System.Drawing.Size(170, 20)
        Me.prDataUtilizacao.SomenteMaiusculas = False
        Me.prDataUtilizacao.TabelaAceitos = ""
        Me.prDataUtilizacao.TabelaNaoAceitos = ""
        Me.prDataUtilizacao.TabIndex = 4
        Me.prDataUtilizacao.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prDataUtilizacao.UsarAceitosNaoAceitos = False
        Me.prDataUtilizacao.UseWaitCursor = Nothing
        Me.prDataUtilizacao.ValorObrigatorio = False
        '
        'prObs
        '
        Me.prObs.AccessibleRole = Nothing
        Me.prObs.AceitaAcentos = True
        Me.prObs.AutoCompleteMask = False
        Me.prObs.AutoScrollMargin = Nothing
        Me.prObs.AutoScrollMinSize = Nothing
        Me.prObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObs.BackColor = System.Drawing.Color.Transparent
        Me.prObs.BackgroundImage = Nothing
        Me.prObs.BackgroundImageLayout = Nothing
        Me.prObs.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObs.BorderStyle = Nothing
        Me.prObs.CausesValidation = Nothing
        Me.prObs.ComMascara = False
        Me.prObs.LabelText = "Observação:"
        Me.prObs.LeftControl = 100
        Me.prObs.LimpaQuandoZero = True
        Me.prObs.Location = New System.Drawing.Point(12, 91)
        Me.prObs.Mask = ""
        Me.prObs.MaxLenght = 0
        Me.prObs.MaxLength = 0
        Me.prObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObs.Multiline = True
        Me.prObs.Name = "prObs"
        Me.prObs.NoBorderReadOnly = False
        Me.prObs.ReadOnly = False
        Me.prObs.ReadOnly_ = False
        Me.prObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObs.SelectedText = ""
        Me.prObs.SelectionLength = 0
        Me.prObs.SelectionStart = 0
        Me.prObs.Size = New System.Drawing.Size(391, 64)
        Me.prObs.SomenteMaiusculas = False
        Me.prObs.TabelaAceitos = ""
        Me.prObs.TabelaNaoAceitos = ""
        Me.prObs.TabIndex = 5
        Me.prObs.TextValor = 0.0R
        Me.prObs.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.prObs.UsarAceitosNaoAceitos = False
        Me.prObs.UseWaitCursor = Nothing
        Me.prObs.VlrMaxDecimais = CType(0, Short)
        Me.prObs.VlrMaxTamanho = CType(0, Short)
        '
        'frmAutorizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 192)
        Me.Controls.Add(Me.prObs)
        Me.Controls.Add(Me.prDataUtilizacao)
        Me.Controls.Add(Me.prTpAutorizacao)
        Me.Controls.Add(Me.prPrazoValidade)
        Me.Controls.Add(Me.prCodProcesso)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Name = "frmAutorizacao"
        Me.Text = "Autorização"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prCodProcesso As JalsaRia.prTextBox
    Friend WithEvents prPrazoValidade As JalsaRia.prDataHora
    Friend WithEvents prTpAutorizacao As JalsaRia.prCombo
    Friend WithEvents prDataUtilizacao As JalsaRia.prDataHora
    Friend WithEvents prObs As JalsaRia.prTextBox
End Class
