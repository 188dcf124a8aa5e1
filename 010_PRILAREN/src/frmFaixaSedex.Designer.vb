<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFaixaSedex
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
        Me.prOkCanc = New JalsaRia.prOkCancelarAjuda
        Me.prFrameIncluir = New JalsaRia.prFrame
        Me.prFinal = New JalsaRia.prTextBox
        Me.prInicial = New JalsaRia.prTextBox
        Me.prSerieAR = New JalsaRia.prTextBox
        Me.prFrameDetalhes = New JalsaRia.prFrame
        Me.prSituacao = New JalsaRia.prTextBox
        Me.prProximo = New JalsaRia.prTextBox
        Me.prEmpresa = New JalsaRia.prTextBox
        Me.prCliente = New JalsaRia.prTextBox
        Me.prDivisao = New JalsaRia.prTextBox
        Me.prFrameIncluir.SuspendLayout()
        Me.prFrameDetalhes.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOkCanc
        '
        Me.prOkCanc.BackColor = System.Drawing.Color.Transparent
        Me.prOkCanc.CancelarEnabled = True
        Me.prOkCanc.CancelarText = "Cancelar"
        Me.prOkCanc.Location = New System.Drawing.Point(321, 4)
        Me.prOkCanc.Name = "prOkCanc"
        Me.prOkCanc.OKEnabled = True
        Me.prOkCanc.OKText = "OK"
        Me.prOkCanc.ReadOnly = False
        Me.prOkCanc.Size = New System.Drawing.Size(75, 81)
        Me.prOkCanc.TabIndex = 2
        '
        'prFrameIncluir
        '
        Me.prFrameIncluir.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.prFrameIncluir.Controls.Add(Me.prFinal)
        Me.prFrameIncluir.Controls.Add(Me.prInicial)
        Me.prFrameIncluir.Controls.Add(Me.prSerieAR)
        Me.prFrameIncluir.Location = New System.Drawing.Point(4, 4)
        Me.prFrameIncluir.Name = "prFrameIncluir"
        Me.prFrameIncluir.Size = New System.Drawing.Size(311, 81)
        Me.prFrameIncluir.TabIndex = 0
        '
        'prFinal
        '
        Me.prFinal.AccessibleRole = Nothing
        Me.prFinal.AceitaAcentos = True
        Me.prFinal.AutoCompleteMask = False
        Me.prFinal.AutoScrollMargin = Nothing
        Me.prFinal.AutoScrollMinSize = Nothing
        Me.prFinal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prFinal.BackColor = System.Drawing.Color.Transparent
        Me.prFinal.BackgroundImage = Nothing
        Me.prFinal.BackgroundImageLayout = Nothing
        Me.prFinal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prFinal.BorderStyle = Nothing
        Me.prFinal.CausesValidation = Nothing
        Me.prFinal.ComMascara = False
        Me.prFinal.LabelText = "Nº Final:"
        Me.prFinal.LeftControl = 60
        Me.prFinal.LimpaQuandoZero = True
        Me.prFinal.Location = New System.Drawing.Point(156, 34)
        Me.prFinal.Mask = ""
        Me.prFinal.MaxLenght = 8
        Me.prFinal.MaxLength = 8
        Me.prFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prFinal.Multiline = False
        Me.prFinal.Name = "prFinal"
        Me.prFinal.NoBorderReadOnly = True
        Me.prFinal.ReadOnly = False
        Me.prFinal.ReadOnly_ = False
        Me.prFinal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prFinal.SelectedText = ""
        Me.prFinal.SelectionLength = 0
        Me.prFinal.SelectionStart = 0
        Me.prFinal.Size = New System.Drawing.Size(147, 20)
        Me.prFinal.SomenteMaiusculas = False
        Me.prFinal.TabelaAceitos = ""
        Me.prFinal.TabelaNaoAceitos = ""
        Me.prFinal.TabIndex = 2
        Me.prFinal.TextValor = 0
        Me.prFinal.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prFinal.UsarAceitosNaoAceitos = False
        Me.prFinal.UseWaitCursor = Nothing
        Me.prFinal.VlrMaxDecimais = CType(0, Short)
        Me.prFinal.VlrMaxTamanho = CType(0, Short)
        '
        'prInicial
        '
        Me.prInicial.AccessibleRole = Nothing
        Me.prInicial.AceitaAcentos = True
        Me.prInicial.AutoCompleteMask = False
        Me.prInicial.AutoScrollMargin = Nothing
        Me.prInicial.AutoScrollMinSize = Nothing
        Me.prInicial.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prInicial.BackColor = System.Drawing.Color.Transparent
        Me.prInicial.BackgroundImage = Nothing
        Me.prInicial.BackgroundImageLayout = Nothing
        Me.prInicial.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prInicial.BorderStyle = Nothing
        Me.prInicial.CausesValidation = Nothing
        Me.prInicial.ComMascara = False
        Me.prInicial.LabelText = "Nº Inicial:"
        Me.prInicial.LeftControl = 60
        Me.prInicial.LimpaQuandoZero = True
        Me.prInicial.Location = New System.Drawing.Point(3, 34)
        Me.prInicial.Mask = ""
        Me.prInicial.MaxLenght = 8
        Me.prInicial.MaxLength = 8
        Me.prInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prInicial.Multiline = False
        Me.prInicial.Name = "prInicial"
        Me.prInicial.NoBorderReadOnly = True
        Me.prInicial.ReadOnly = False
        Me.prInicial.ReadOnly_ = False
        Me.prInicial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prInicial.SelectedText = ""
        Me.prInicial.SelectionLength = 0
        Me.prInicial.SelectionStart = 0
        Me.prInicial.Size = New System.Drawing.Size(147, 20)
        Me.prInicial.SomenteMaiusculas = False
        Me.prInicial.TabelaAceitos = ""
        Me.prInicial.TabelaNaoAceitos = ""
        Me.prInicial.TabIndex = 1
        Me.prInicial.TextValor = 0
        Me.prInicial.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prInicial.UsarAceitosNaoAceitos = False
        Me.prInicial.UseWaitCursor = Nothing
        Me.prInicial.VlrMaxDecimais = CType(0, Short)
        Me.prInicial.VlrMaxTamanho = CType(0, Short)
        '
        'prSerieAR
        '
        Me.prSerieAR.AccessibleRole = Nothing
        Me.prSerieAR.AceitaAcentos = True
        Me.prSerieAR.AutoCompleteMask = False
        Me.prSerieAR.AutoScrollMargin = Nothing
        Me.prSerieAR.AutoScrollMinSize = Nothing
        Me.prSerieAR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSerieAR.BackColor = System.Drawing.Color.Transparent
        Me.prSerieAR.BackgroundImage = Nothing
        Me.prSerieAR.BackgroundImageLayout = Nothing
        Me.prSerieAR.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieAR.BorderStyle = Nothing
        Me.prSerieAR.CausesValidation = Nothing
        Me.prSerieAR.ComMascara = False
        Me.prSerieAR.LabelText = "Série:"
        Me.prSerieAR.LeftControl = 60
        Me.prSerieAR.LimpaQuandoZero = True
        Me.prSerieAR.Location = New System.Drawing.Point(3, 8)
        Me.prSerieAR.Mask = ""
        Me.prSerieAR.MaxLenght = 2
        Me.prSerieAR.MaxLength = 2
        Me.prSerieAR.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieAR.Multiline = False
        Me.prSerieAR.Name = "prSerieAR"
        Me.prSerieAR.NoBorderReadOnly = True
        Me.prSerieAR.ReadOnly = False
        Me.prSerieAR.ReadOnly_ = False
        Me.prSerieAR.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieAR.SelectedText = ""
        Me.prSerieAR.SelectionLength = 0
        Me.prSerieAR.SelectionStart = 0
        Me.prSerieAR.Size = New System.Drawing.Size(103, 20)
        Me.prSerieAR.SomenteMaiusculas = False
        Me.prSerieAR.TabelaAceitos = ""
        Me.prSerieAR.TabelaNaoAceitos = ""
        Me.prSerieAR.TabIndex = 0
        Me.prSerieAR.TextValor = 0
        Me.prSerieAR.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSerieAR.UsarAceitosNaoAceitos = False
        Me.prSerieAR.UseWaitCursor = Nothing
        Me.prSerieAR.VlrMaxDecimais = CType(0, Short)
        Me.prSerieAR.VlrMaxTamanho = CType(0, Short)
        '
        'prFrameDetalhes
        '
        Me.prFrameDetalhes.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.prFrameDetalhes.Controls.Add(Me.prDivisao)
        Me.prFrameDetalhes.Controls.Add(Me.prCliente)
        Me.prFrameDetalhes.Controls.Add(Me.prEmpresa)
        Me.prFrameDetalhes.Controls.Add(Me.prSituacao)
        Me.prFrameDetalhes.Controls.Add(Me.prProximo)
        Me.prFrameDetalhes.Location = New System.Drawing.Point(4, 91)
        Me.prFrameDetalhes.Name = "prFrameDetalhes"
        Me.prFrameDetalhes.Size = New System.Drawing.Size(311, 136)
        Me.prFrameDetalhes.TabIndex = 1
        '
        'prSituacao
        '
        Me.prSituacao.AccessibleRole = Nothing
        Me.prSituacao.AceitaAcentos = True
        Me.prSituacao.AutoCompleteMask = False
        Me.prSituacao.AutoScrollMargin = Nothing
        Me.prSituacao.AutoScrollMinSize = Nothing
        Me.prSituacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSituacao.BackColor = System.Drawing.Color.Transparent
        Me.prSituacao.BackgroundImage = Nothing
        Me.prSituacao.BackgroundImageLayout = Nothing
        Me.prSituacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSituacao.BorderStyle = Nothing
        Me.prSituacao.CausesValidation = Nothing
        Me.prSituacao.ComMascara = False
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 60
        Me.prSituacao.LimpaQuandoZero = True
        Me.prSituacao.Location = New System.Drawing.Point(3, 107)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLenght = 2
        Me.prSituacao.MaxLength = 2
        Me.prSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSituacao.Multiline = False
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = True
        Me.prSituacao.ReadOnly = True
        Me.prSituacao.ReadOnly_ = True
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.SelectedText = ""
        Me.prSituacao.SelectionLength = 0
        Me.prSituacao.SelectionStart = 0
        Me.prSituacao.Size = New System.Drawing.Size(300, 20)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.TabelaAceitos = ""
        Me.prSituacao.TabelaNaoAceitos = ""
        Me.prSituacao.TabIndex = 4
        Me.prSituacao.TextValor = 0
        Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacao.UsarAceitosNaoAceitos = False
        Me.prSituacao.UseWaitCursor = Nothing
        Me.prSituacao.VlrMaxDecimais = CType(0, Short)
        Me.prSituacao.VlrMaxTamanho = CType(0, Short)
        '
        'prProximo
        '
        Me.prProximo.AccessibleRole = Nothing
        Me.prProximo.AceitaAcentos = True
        Me.prProximo.AutoCompleteMask = False
        Me.prProximo.AutoScrollMargin = Nothing
        Me.prProximo.AutoScrollMinSize = Nothing
        Me.prProximo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prProximo.BackColor = System.Drawing.Color.Transparent
        Me.prProximo.BackgroundImage = Nothing
        Me.prProximo.BackgroundImageLayout = Nothing
        Me.prProximo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prProximo.BorderStyle = Nothing
        Me.prProximo.CausesValidation = Nothing
        Me.prProximo.ComMascara = False
        Me.prProximo.LabelText = "Próximo Sedex:"
        Me.prProximo.LeftControl = 90
        Me.prProximo.LimpaQuandoZero = True
        Me.prProximo.Location = New System.Drawing.Point(3, 3)
        Me.prProximo.Mask = ""
        Me.prProximo.MaxLenght = 2
        Me.prProximo.MaxLength = 2
        Me.prProximo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prProximo.Multiline = False
        Me.prProximo.Name = "prProximo"
        Me.prProximo.NoBorderReadOnly = True
        Me.prProximo.ReadOnly = True
        Me.prProximo.ReadOnly_ = True
        Me.prProximo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prProximo.SelectedText = ""
        Me.prProximo.SelectionLength = 0
        Me.prProximo.SelectionStart = 0
        Me.prProximo.Size = New System.Drawing.Size(300, 20)
        Me.prProximo.SomenteMaiusculas = False
        Me.prProximo.TabelaAceitos = ""
        Me.prProximo.TabelaNaoAceitos = ""
        Me.prProximo.TabIndex = 0
        Me.prProximo.TextValor = 0
        Me.prProximo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prProximo.UsarAceitosNaoAceitos = False
        Me.prProximo.UseWaitCursor = Nothing
        Me.prProximo.VlrMaxDecimais = CType(0, Short)
        Me.prProximo.VlrMaxTamanho = CType(0, Short)
        '
        'prEmpresa
        '
        Me.prEmpresa.AccessibleRole = Nothing
        Me.prEmpresa.AceitaAcentos = True
        Me.prEmpresa.AutoCompleteMask = False
        Me.prEmpresa.AutoScrollMargin = Nothing
        Me.prEmpresa.AutoScrollMinSize = Nothing
        Me.prEmpresa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEmpresa.BackColor = System.Drawing.Color.Transparent
        Me.prEmpresa.BackgroundImage = Nothing
        Me.prEmpresa.BackgroundImageLayout = Nothing
        Me.prEmpresa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEmpresa.BorderStyle = Nothing
        Me.prEmpresa.CausesValidation = Nothing
        Me.prEmpresa.ComMascara = False
        Me.prEmpresa.LabelText = "Empresa:"
        Me.prEmpresa.LeftControl = 90
        Me.prEmpresa.LimpaQuandoZero = True
        Me.prEmpresa.Location = New System.Drawing.Point(3, 29)
        Me.prEmpresa.Mask = ""
        Me.prEmpresa.MaxLenght = 3
        Me.prEmpresa.MaxLength = 3
        Me.prEmpresa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEmpresa.Multiline = False
        Me.prEmpresa.Name = "prEmpresa"
        Me.prEmpresa.NoBorderReadOnly = True
        Me.prEmpresa.ReadOnly = True
        Me.prEmpresa.ReadOnly_ = True
        Me.prEmpresa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEmpresa.SelectedText = ""
        Me.prEmpresa.SelectionLength = 0
        Me.prEmpresa.SelectionStart = 0
        Me.prEmpresa.Size = New System.Drawing.Size(300, 20)
        Me.prEmpresa.SomenteMaiusculas = False
        Me.prEmpresa.TabelaAceitos = ""
        Me.prEmpresa.TabelaNaoAceitos = ""
        Me.prEmpresa.TabIndex = 1
        Me.prEmpresa.TextValor = 0
        Me.prEmpresa.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prEmpresa.UsarAceitosNaoAceitos = False
        Me.prEmpresa.UseWaitCursor = Nothing
        Me.prEmpresa.VlrMaxDecimais = CType(0, Short)
        Me.prEmpresa.VlrMaxTamanho = CType(0, Short)
        '
        'prCliente
        '
        Me.prCliente.AccessibleRole = Nothing
        Me.prCliente.AceitaAcentos = True
        Me.prCliente.AutoCompleteMask = False
        Me.prCliente.AutoScrollMargin = Nothing
        Me.prCliente.AutoScrollMinSize = Nothing
        Me.prCliente.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCliente.BackColor = System.Drawing.Color.Transparent
        Me.prCliente.BackgroundImage = Nothing
        Me.prCliente.BackgroundImageLayout = Nothing
        Me.prCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCliente.BorderStyle = Nothing
        Me.prCliente.CausesValidation = Nothing
        Me.prCliente.ComMascara = False
        Me.prCliente.LabelText = "Cliente:"
        Me.prCliente.LeftControl = 90
        Me.prCliente.LimpaQuandoZero = True
        Me.prCliente.Location = New System.Drawing.Point(3, 55)
        Me.prCliente.Mask = ""
        Me.prCliente.MaxLenght = 8
        Me.prCliente.MaxLength = 8
        Me.prCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCliente.Multiline = False
        Me.prCliente.Name = "prCliente"
        Me.prCliente.NoBorderReadOnly = True
        Me.prCliente.ReadOnly = True
        Me.prCliente.ReadOnly_ = True
        Me.prCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCliente.SelectedText = ""
        Me.prCliente.SelectionLength = 0
        Me.prCliente.SelectionStart = 0
        Me.prCliente.Size = New System.Drawing.Size(300, 20)
        Me.prCliente.SomenteMaiusculas = False
        Me.prCliente.TabelaAceitos = ""
        Me.prCliente.TabelaNaoAceitos = ""
        Me.prCliente.TabIndex = 2
        Me.prCliente.TextValor = 0
        Me.prCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCliente.UsarAceitosNaoAceitos = False
        Me.prCliente.UseWaitCursor = Nothing
        Me.prCliente.VlrMaxDecimais = CType(0, Short)
        Me.prCliente.VlrMaxTamanho = CType(0, Short)
        '
        'prDivisao
        '
        Me.prDivisao.AccessibleRole = Nothing
        Me.prDivisao.AceitaAcentos = True
        Me.prDivisao.AutoCompleteMask = False
        Me.prDivisao.AutoScrollMargin = Nothing
        Me.prDivisao.AutoScrollMinSize = Nothing
        Me.prDivisao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDivisao.BackColor = System.Drawing.Color.Transparent
        Me.prDivisao.BackgroundImage = Nothing
        Me.prDivisao.BackgroundImageLayout = Nothing
        Me.prDivisao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDivisao.BorderStyle = Nothing
        Me.prDivisao.CausesValidation = Nothing
        Me.prDivisao.ComMascara = False
        Me.prDivisao.LabelText = "Divisão:"
        Me.prDivisao.LeftControl = 90
        Me.prDivisao.LimpaQuandoZero = True
        Me.prDivisao.Location = New System.Drawing.Point(3, 81)
        Me.prDivisao.Mask = ""
        Me.prDivisao.MaxLenght = 10
        Me.prDivisao.MaxLength = 10
        Me.prDivisao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDivisao.Multiline = False
        Me.prDivisao.Name = "prDivisao"
        Me.prDivisao.NoBorderReadOnly = True
        Me.prDivisao.ReadOnly = True
        Me.prDivisao.ReadOnly_ = True
        Me.prDivisao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDivisao.SelectedText = ""
        Me.prDivisao.SelectionLength = 0
        Me.prDivisao.SelectionStart = 0
        Me.prDivisao.Size = New System.Drawing.Size(300, 20)
        Me.prDivisao.SomenteMaiusculas = False
        Me.prDivisao.TabelaAceitos = ""
        Me.prDivisao.TabelaNaoAceitos = ""
        Me.prDivisao.TabIndex = 3
        Me.prDivisao.TextValor = 0
        Me.prDivisao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDivisao.UsarAceitosNaoAceitos = False
        Me.prDivisao.UseWaitCursor = Nothing
        Me.prDivisao.VlrMaxDecimais = CType(0, Short)
        Me.prDivisao.VlrMaxTamanho = CType(0, Short)
        '
        'frmFaixaSedex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 230)
        Me.Controls.Add(Me.prFrameDetalhes)
        Me.Controls.Add(Me.prFrameIncluir)
        Me.Controls.Add(Me.prOkCanc)
        Me.Name = "frmFaixaSedex"
        Me.Text = "Faixa Sedex"
        Me.prFrameIncluir.ResumeLayout(False)
        Me.prFrameDetalhes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOkCanc As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prFrameIncluir As JalsaRia.prFrame
    Friend WithEvents prFinal As JalsaRia.prTextBox
    Friend WithEvents prInicial As JalsaRia.prTextBox
    Friend WithEvents prSerieAR As JalsaRia.prTextBox
    Friend WithEvents prFrameDetalhes As JalsaRia.prFrame
    Friend WithEvents prDivisao As JalsaRia.prTextBox
    Friend WithEvents prCliente As JalsaRia.prTextBox
    Friend WithEvents prEmpresa As JalsaRia.prTextBox
    Friend WithEvents prSituacao As JalsaRia.prTextBox
    Friend WithEvents prProximo As JalsaRia.prTextBox
End Class
