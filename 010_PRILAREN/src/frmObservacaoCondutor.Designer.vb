<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObservacaoCondutor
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
        Me.prObservacao = New JalsaRia.prTextBox
        Me.prDthVigenciaIni = New JalsaRia.prDataHora
        Me.prDthVigenciaFim = New JalsaRia.prDataHora
        Me.prAtivo = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(389, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 0
        '
        'prObservacao
        '
        Me.prObservacao.AccessibleRole = Nothing
        Me.prObservacao.AceitaAcentos = True
        Me.prObservacao.AutoCompleteMask = False
        Me.prObservacao.AutoScrollMargin = Nothing
        Me.prObservacao.AutoScrollMinSize = Nothing
        Me.prObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prObservacao.BackColor = System.Drawing.Color.Transparent
        Me.prObservacao.BackgroundImage = Nothing
        Me.prObservacao.BackgroundImageLayout = Nothing
        Me.prObservacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prObservacao.BorderStyle = Nothing
        Me.prObservacao.CausesValidation = Nothing
        Me.prObservacao.ComMascara = False
        Me.prObservacao.LabelText = "Observação:"
        Me.prObservacao.LeftControl = 80
        Me.prObservacao.LimpaQuandoZero = True
        Me.prObservacao.Location = New System.Drawing.Point(12, 12)
        Me.prObservacao.Mask = ""
        Me.prObservacao.MaxLenght = 4000
        Me.prObservacao.MaxLength = 4000
        Me.prObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prObservacao.Multiline = True
        Me.prObservacao.Name = "prObservacao"
        Me.prObservacao.NoBorderReadOnly = False
        Me.prObservacao.ReadOnly = False
        Me.prObservacao.ReadOnly_ = False
        Me.prObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prObservacao.SelectedText = ""
        Me.prObservacao.SelectionLength = 0
        Me.prObservacao.SelectionStart = 0
        Me.prObservacao.Size = New System.Drawing.Size(371, 129)
        Me.prObservacao.SomenteMaiusculas = False
        Me.prObservacao.TabelaAceitos = ""
        Me.prObservacao.TabelaNaoAceitos = ""
        Me.prObservacao.TabIndex = 1
        Me.prObservacao.TextValor = CType(0, Double)
        Me.prObservacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prObservacao.UsarAceitosNaoAceitos = False
        Me.prObservacao.UseWaitCursor = Nothing
        Me.prObservacao.VlrMaxDecimais = CType(0, Short)
        Me.prObservacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDthVigenciaIni
        '
        Me.prDthVigenciaIni.AccessibleRole = Nothing
        Me.prDthVigenciaIni.AceitaAcentos = True
        Me.prDthVigenciaIni.AutoCompleteMask = False
        Me.prDthVigenciaIni.AutoScrollMargin = Nothing
        Me.prDthVigenciaIni.AutoScrollMinSize = Nothing
        Me.prDthVigenciaIni.BackgroundImage = Nothing
        Me.prDthVigenciaIni.BackgroundImageLayout = Nothing
        Me.prDthVigenciaIni.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthVigenciaIni.BorderStyle = Nothing
        Me.prDthVigenciaIni.CausesValidation = Nothing
        Me.prDthVigenciaIni.ComMascara = True
        Me.prDthVigenciaIni.DataMaxima = ""
        Me.prDthVigenciaIni.DataMinima = ""
        Me.prDthVigenciaIni.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthVigenciaIni.ExibeCalendario = False
        Me.prDthVigenciaIni.HM = "0000"
        Me.prDthVigenciaIni.HMS = "000000"
        Me.prDthVigenciaIni.LabelText = "Início Vigência:"
        Me.prDthVigenciaIni.LeftControl = 90
        Me.prDthVigenciaIni.Location = New System.Drawing.Point(12, 147)
        Me.prDthVigenciaIni.Mask = "00/00/0000"
        Me.prDthVigenciaIni.MaxLenght = 0
        Me.prDthVigenciaIni.MaxLength = 0
        Me.prDthVigenciaIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthVigenciaIni.Multiline = False
        Me.prDthVigenciaIni.Name = "prDthVigenciaIni"
        Me.prDthVigenciaIni.NoBorderReadOnly = False
        Me.prDthVigenciaIni.ReadOnly = False
        Me.prDthVigenciaIni.ReadOnly_ = False
        Me.prDthVigenciaIni.SAMD = "00000000"
        Me.prDthVigenciaIni.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthVigenciaIni.SelectedText = ""
        Me.prDthVigenciaIni.SelectionLength = 0
        Me.prDthVigenciaIni.SelectionStart = 0
        Me.prDthVigenciaIni.Size = New System.Drawing.Size(160, 20)
        Me.prDthVigenciaIni.SomenteMaiusculas = False
        Me.prDthVigenciaIni.TabelaAceitos = ""
        Me.prDthVigenciaIni.TabelaNaoAceitos = ""
        Me.prDthVigenciaIni.TabIndex = 2
        Me.prDthVigenciaIni.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthVigenciaIni.UsarAceitosNaoAceitos = False
        Me.prDthVigenciaIni.UseWaitCursor = Nothing
        Me.prDthVigenciaIni.ValorObrigatorio = False
        '
        'prDthVigenciaFim
        '
        Me.prDthVigenciaFim.AccessibleRole = Nothing
        Me.prDthVigenciaFim.AceitaAcentos = True
        Me.prDthVigenciaFim.AutoCompleteMask = False
        Me.prDthVigenciaFim.AutoScrollMargin = Nothing
        Me.prDthVigenciaFim.AutoScrollMinSize = Nothing
        Me.prDthVigenciaFim.BackgroundImage = Nothing
        Me.prDthVigenciaFim.BackgroundImageLayout = Nothing
        Me.prDthVigenciaFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthVigenciaFim.BorderStyle = Nothing
        Me.prDthVigenciaFim.CausesValidation = Nothing
        Me.prDthVigenciaFim.ComMascara = True
        Me.prDthVigenciaFim.DataMaxima = ""
        Me.prDthVigenciaFim.DataMinima = ""
        Me.prDthVigenciaFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDthVigenciaFim.ExibeCalendario = False
        Me.prDthVigenciaFim.HM = "0000"
        Me.prDthVigenciaFim.HMS = "000000"
        Me.prDthVigenciaFim.LabelText = "Fim Vigência"
        Me.prDthVigenciaFim.LeftControl = 90
        Me.prDthVigenciaFim.Location = New System.Drawing.Point(12, 173)
        Me.prDthVigenciaFim.Mask = "00/00/0000"
        Me.prDthVigenciaFim.MaxLenght = 0
        Me.prDthVigenciaFim.MaxLength = 0
        Me.prDthVigenciaFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthVigenciaFim.Multiline = False
        Me.prDthVigenciaFim.Name = "prDthVigenciaFim"
        Me.prDthVigenciaFim.NoBorderReadOnly = False
        Me.prDthVigenciaFim.ReadOnly = False
        Me.prDthVigenciaFim.ReadOnly_ = False
        Me.prDthVigenciaFim.SAMD = "00000000"
        Me.prDthVigenciaFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthVigenciaFim.SelectedText = ""
        Me.prDthVigenciaFim.SelectionLength = 0
        Me.prDthVigenciaFim.SelectionStart = 0
        Me.prDthVigenciaFim.Size = New System.Drawing.Size(160, 20)
        Me.prDthVigenciaFim.SomenteMaiusculas = False
        Me.prDthVigenciaFim.TabelaAceitos = ""
        Me.prDthVigenciaFim.TabelaNaoAceitos = ""
        Me.prDthVigenciaFim.TabIndex = 3
        Me.prDthVigenciaFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthVigenciaFim.UsarAceitosNaoAceitos = False
        Me.prDthVigenciaFim.UseWaitCursor = Nothing
        Me.prDthVigenciaFim.ValorObrigatorio = False
        '
        'prAtivo
        '
        Me.prAtivo.AceitaAcentos = True
        Me.prAtivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prAtivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prAtivo.ChaveHistorico = ""
        Me.prAtivo.ColDelim = "|"
        Me.prAtivo.DisplayMember = ""
        Me.prAtivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prAtivo.Itens.Add("Sim|S")
        Me.prAtivo.Itens.Add("Não|N")
        Me.prAtivo.LabelText = "Ativo:"
        Me.prAtivo.LeftControl = 90
        Me.prAtivo.ListIndex = -1
        Me.prAtivo.Location = New System.Drawing.Point(12, 199)
        Me.prAtivo.MaxLength = 0
        Me.prAtivo.Name = "prAtivo"
        Me.prAtivo.ReadOnly = False
        Me.prAtivo.ReadOnly_ = False
        Me.prAtivo.SelectedIndex = -1
        Me.prAtivo.SelectedItem = Nothing
        Me.prAtivo.SelectionLength = -1
        Me.prAtivo.SelectionStart = -1
        Me.prAtivo.Size = New System.Drawing.Size(206, 21)
        Me.prAtivo.SomenteMaiusculas = False
        Me.prAtivo.Sorted = False
        Me.prAtivo.TabIndex = 4
        Me.prAtivo.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prAtivo.UsarHistorico = False
        Me.prAtivo.Value = Nothing
        Me.prAtivo.ValueCol = 1
        Me.prAtivo.ValueMember = ""
        '
        'frmObservacaoCondutor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 241)
        Me.Controls.Add(Me.prAtivo)
        Me.Controls.Add(Me.prDthVigenciaFim)
        Me.Controls.Add(Me.prDthVigenciaIni)
        Me.Controls.Add(Me.prObservacao)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Name = "frmObservacaoCondutor"
        Me.Text = "Observacao Condutor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prObservacao As JalsaRia.prTextBox
    Friend WithEvents prDthVigenciaIni As JalsaRia.prDataHora
    Friend WithEvents prDthVigenciaFim As JalsaRia.prDataHora
    Friend WithEvents prAtivo As JalsaRia.prCombo
End Class
