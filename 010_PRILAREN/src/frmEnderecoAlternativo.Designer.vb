<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnderecoAlternativo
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
        Me.prFrameDetalhes = New JalsaRia.prFrame
        Me.prStatus = New JalsaRia.prTextBox
        Me.prJustificativa = New JalsaRia.prTextBox
        Me.prCEP = New JalsaRia.prTextBox
        Me.prUF = New JalsaRia.prTextBox
        Me.prMunicipio = New JalsaRia.prTextBox
        Me.prEndereco = New JalsaRia.prTextBox
        Me.txtCondutor = New JalsaRia.prTextBox
        Me.btnPesqCondutor = New JalsaRia.prButton
        Me.prFrameDetalhes.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOkCanc
        '
        Me.prOkCanc.BackColor = System.Drawing.Color.Transparent
        Me.prOkCanc.CancelarEnabled = True
        Me.prOkCanc.CancelarText = "Cancelar"
        Me.prOkCanc.Location = New System.Drawing.Point(484, 4)
        Me.prOkCanc.Name = "prOkCanc"
        Me.prOkCanc.OKEnabled = True
        Me.prOkCanc.OKText = "OK"
        Me.prOkCanc.ReadOnly = False
        Me.prOkCanc.Size = New System.Drawing.Size(75, 81)
        Me.prOkCanc.TabIndex = 1
        '
        'prFrameDetalhes
        '
        Me.prFrameDetalhes.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.prFrameDetalhes.Controls.Add(Me.prStatus)
        Me.prFrameDetalhes.Controls.Add(Me.prJustificativa)
        Me.prFrameDetalhes.Controls.Add(Me.prCEP)
        Me.prFrameDetalhes.Controls.Add(Me.prUF)
        Me.prFrameDetalhes.Controls.Add(Me.prMunicipio)
        Me.prFrameDetalhes.Controls.Add(Me.prEndereco)
        Me.prFrameDetalhes.Controls.Add(Me.txtCondutor)
        Me.prFrameDetalhes.Controls.Add(Me.btnPesqCondutor)
        Me.prFrameDetalhes.Location = New System.Drawing.Point(4, 4)
        Me.prFrameDetalhes.Name = "prFrameDetalhes"
        Me.prFrameDetalhes.Size = New System.Drawing.Size(474, 273)
        Me.prFrameDetalhes.TabIndex = 0
        '
        'prStatus
        '
        Me.prStatus.AccessibleRole = Nothing
        Me.prStatus.AceitaAcentos = True
        Me.prStatus.AutoCompleteMask = False
        Me.prStatus.AutoScrollMargin = Nothing
        Me.prStatus.AutoScrollMinSize = Nothing
        Me.prStatus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prStatus.BackColor = System.Drawing.Color.Transparent
        Me.prStatus.BackgroundImage = Nothing
        Me.prStatus.BackgroundImageLayout = Nothing
        Me.prStatus.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prStatus.BorderStyle = Nothing
        Me.prStatus.CausesValidation = Nothing
        Me.prStatus.ComMascara = False
        Me.prStatus.LabelText = "Status:"
        Me.prStatus.LeftControl = 61
        Me.prStatus.LimpaQuandoZero = True
        Me.prStatus.Location = New System.Drawing.Point(3, 243)
        Me.prStatus.Mask = ""
        Me.prStatus.MaxLenght = 0
        Me.prStatus.MaxLength = 0
        Me.prStatus.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prStatus.Multiline = False
        Me.prStatus.Name = "prStatus"
        Me.prStatus.NoBorderReadOnly = True
        Me.prStatus.ReadOnly = True
        Me.prStatus.ReadOnly_ = True
        Me.prStatus.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prStatus.SelectedText = ""
        Me.prStatus.SelectionLength = 0
        Me.prStatus.SelectionStart = 0
        Me.prStatus.Size = New System.Drawing.Size(197, 20)
        Me.prStatus.SomenteMaiusculas = False
        Me.prStatus.TabelaAceitos = ""
        Me.prStatus.TabelaNaoAceitos = ""
        Me.prStatus.TabIndex = 7
        Me.prStatus.TextValor = 0
        Me.prStatus.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prStatus.UsarAceitosNaoAceitos = False
        Me.prStatus.UseWaitCursor = Nothing
        Me.prStatus.VlrMaxDecimais = CType(0, Short)
        Me.prStatus.VlrMaxTamanho = CType(0, Short)
        '
        'prJustificativa
        '
        Me.prJustificativa.AccessibleRole = Nothing
        Me.prJustificativa.AceitaAcentos = True
        Me.prJustificativa.AutoCompleteMask = False
        Me.prJustificativa.AutoScrollMargin = Nothing
        Me.prJustificativa.AutoScrollMinSize = Nothing
        Me.prJustificativa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prJustificativa.BackColor = System.Drawing.Color.Transparent
        Me.prJustificativa.BackgroundImage = Nothing
        Me.prJustificativa.BackgroundImageLayout = Nothing
        Me.prJustificativa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prJustificativa.BorderStyle = Nothing
        Me.prJustificativa.CausesValidation = Nothing
        Me.prJustificativa.ComMascara = False
        Me.prJustificativa.LabelText = "Motivo:"
        Me.prJustificativa.LeftControl = 61
        Me.prJustificativa.LimpaQuandoZero = True
        Me.prJustificativa.Location = New System.Drawing.Point(3, 107)
        Me.prJustificativa.Mask = ""
        Me.prJustificativa.MaxLenght = 500
        Me.prJustificativa.MaxLength = 500
        Me.prJustificativa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prJustificativa.Multiline = True
        Me.prJustificativa.Name = "prJustificativa"
        Me.prJustificativa.NoBorderReadOnly = True
        Me.prJustificativa.ReadOnly = False
        Me.prJustificativa.ReadOnly_ = False
        Me.prJustificativa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prJustificativa.SelectedText = ""
        Me.prJustificativa.SelectionLength = 0
        Me.prJustificativa.SelectionStart = 0
        Me.prJustificativa.Size = New System.Drawing.Size(468, 130)
        Me.prJustificativa.SomenteMaiusculas = False
        Me.prJustificativa.TabelaAceitos = ""
        Me.prJustificativa.TabelaNaoAceitos = ""
        Me.prJustificativa.TabIndex = 6
        Me.prJustificativa.TextValor = 0
        Me.prJustificativa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prJustificativa.UsarAceitosNaoAceitos = False
        Me.prJustificativa.UseWaitCursor = Nothing
        Me.prJustificativa.VlrMaxDecimais = CType(0, Short)
        Me.prJustificativa.VlrMaxTamanho = CType(0, Short)
        '
        'prCEP
        '
        Me.prCEP.AccessibleRole = Nothing
        Me.prCEP.AceitaAcentos = True
        Me.prCEP.AutoCompleteMask = False
        Me.prCEP.AutoScrollMargin = Nothing
        Me.prCEP.AutoScrollMinSize = Nothing
        Me.prCEP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCEP.BackColor = System.Drawing.Color.Transparent
        Me.prCEP.BackgroundImage = Nothing
        Me.prCEP.BackgroundImageLayout = Nothing
        Me.prCEP.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCEP.BorderStyle = Nothing
        Me.prCEP.CausesValidation = Nothing
        Me.prCEP.ComMascara = False
        Me.prCEP.LabelText = "CEP:"
        Me.prCEP.LeftControl = 61
        Me.prCEP.LimpaQuandoZero = True
        Me.prCEP.Location = New System.Drawing.Point(3, 81)
        Me.prCEP.Mask = ""
        Me.prCEP.MaxLenght = 8
        Me.prCEP.MaxLength = 8
        Me.prCEP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCEP.Multiline = False
        Me.prCEP.Name = "prCEP"
        Me.prCEP.NoBorderReadOnly = True
        Me.prCEP.ReadOnly = False
        Me.prCEP.ReadOnly_ = False
        Me.prCEP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCEP.SelectedText = ""
        Me.prCEP.SelectionLength = 0
        Me.prCEP.SelectionStart = 0
        Me.prCEP.Size = New System.Drawing.Size(133, 20)
        Me.prCEP.SomenteMaiusculas = False
        Me.prCEP.TabelaAceitos = ""
        Me.prCEP.TabelaNaoAceitos = ""
        Me.prCEP.TabIndex = 5
        Me.prCEP.TextValor = 0
        Me.prCEP.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCEP.UsarAceitosNaoAceitos = False
        Me.prCEP.UseWaitCursor = Nothing
        Me.prCEP.VlrMaxDecimais = CType(0, Short)
        Me.prCEP.VlrMaxTamanho = CType(0, Short)
        '
        'prUF
        '
        Me.prUF.AccessibleRole = Nothing
        Me.prUF.AceitaAcentos = True
        Me.prUF.AutoCompleteMask = False
        Me.prUF.AutoScrollMargin = Nothing
        Me.prUF.AutoScrollMinSize = Nothing
        Me.prUF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prUF.BackColor = System.Drawing.Color.Transparent
        Me.prUF.BackgroundImage = Nothing
        Me.prUF.BackgroundImageLayout = Nothing
        Me.prUF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prUF.BorderStyle = Nothing
        Me.prUF.CausesValidation = Nothing
        Me.prUF.ComMascara = False
        Me.prUF.LabelText = "UF:"
        Me.prUF.LeftControl = 29
        Me.prUF.LimpaQuandoZero = True
        Me.prUF.Location = New System.Drawing.Point(300, 55)
        Me.prUF.Mask = ""
        Me.prUF.MaxLenght = 2
        Me.prUF.MaxLength = 2
        Me.prUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prUF.Multiline = False
        Me.prUF.Name = "prUF"
        Me.prUF.NoBorderReadOnly = True
        Me.prUF.ReadOnly = False
        Me.prUF.ReadOnly_ = False
        Me.prUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUF.SelectedText = ""
        Me.prUF.SelectionLength = 0
        Me.prUF.SelectionStart = 0
        Me.prUF.Size = New System.Drawing.Size(73, 20)
        Me.prUF.SomenteMaiusculas = True
        Me.prUF.TabelaAceitos = ""
        Me.prUF.TabelaNaoAceitos = ""
        Me.prUF.TabIndex = 4
        Me.prUF.TextValor = 0
        Me.prUF.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUF.UsarAceitosNaoAceitos = False
        Me.prUF.UseWaitCursor = Nothing
        Me.prUF.VlrMaxDecimais = CType(0, Short)
        Me.prUF.VlrMaxTamanho = CType(0, Short)
        '
        'prMunicipio
        '
        Me.prMunicipio.AccessibleRole = Nothing
        Me.prMunicipio.AceitaAcentos = True
        Me.prMunicipio.AutoCompleteMask = False
        Me.prMunicipio.AutoScrollMargin = Nothing
        Me.prMunicipio.AutoScrollMinSize = Nothing
        Me.prMunicipio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prMunicipio.BackColor = System.Drawing.Color.Transparent
        Me.prMunicipio.BackgroundImage = Nothing
        Me.prMunicipio.BackgroundImageLayout = Nothing
        Me.prMunicipio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMunicipio.BorderStyle = Nothing
        Me.prMunicipio.CausesValidation = Nothing
        Me.prMunicipio.ComMascara = False
        Me.prMunicipio.LabelText = "Município:"
        Me.prMunicipio.LeftControl = 61
        Me.prMunicipio.LimpaQuandoZero = True
        Me.prMunicipio.Location = New System.Drawing.Point(3, 55)
        Me.prMunicipio.Mask = ""
        Me.prMunicipio.MaxLenght = 30
        Me.prMunicipio.MaxLength = 30
        Me.prMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMunicipio.Multiline = False
        Me.prMunicipio.Name = "prMunicipio"
        Me.prMunicipio.NoBorderReadOnly = True
        Me.prMunicipio.ReadOnly = False
        Me.prMunicipio.ReadOnly_ = False
        Me.prMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMunicipio.SelectedText = ""
        Me.prMunicipio.SelectionLength = 0
        Me.prMunicipio.SelectionStart = 0
        Me.prMunicipio.Size = New System.Drawing.Size(291, 20)
        Me.prMunicipio.SomenteMaiusculas = True
        Me.prMunicipio.TabelaAceitos = ""
        Me.prMunicipio.TabelaNaoAceitos = ""
        Me.prMunicipio.TabIndex = 3
        Me.prMunicipio.TextValor = 0
        Me.prMunicipio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prMunicipio.UsarAceitosNaoAceitos = False
        Me.prMunicipio.UseWaitCursor = Nothing
        Me.prMunicipio.VlrMaxDecimais = CType(0, Short)
        Me.prMunicipio.VlrMaxTamanho = CType(0, Short)
        '
        'prEndereco
        '
        Me.prEndereco.AccessibleRole = Nothing
        Me.prEndereco.AceitaAcentos = True
        Me.prEndereco.AutoCompleteMask = False
        Me.prEndereco.AutoScrollMargin = Nothing
        Me.prEndereco.AutoScrollMinSize = Nothing
        Me.prEndereco.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEndereco.BackColor = System.Drawing.Color.Transparent
        Me.prEndereco.BackgroundImage = Nothing
        Me.prEndereco.BackgroundImageLayout = Nothing
        Me.prEndereco.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEndereco.BorderStyle = Nothing
        Me.prEndereco.CausesValidation = Nothing
        Me.prEndereco.ComMascara = False
        Me.prEndereco.LabelText = "Endereço:"
        Me.prEndereco.LeftControl = 61
        Me.prEndereco.LimpaQuandoZero = True
        Me.prEndereco.Location = New System.Drawing.Point(3, 29)
        Me.prEndereco.Mask = ""
        Me.prEndereco.MaxLenght = 150
        Me.prEndereco.MaxLength = 150
        Me.prEndereco.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEndereco.Multiline = False
        Me.prEndereco.Name = "prEndereco"
        Me.prEndereco.NoBorderReadOnly = True
        Me.prEndereco.ReadOnly = False
        Me.prEndereco.ReadOnly_ = False
        Me.prEndereco.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEndereco.SelectedText = ""
        Me.prEndereco.SelectionLength = 0
        Me.prEndereco.SelectionStart = 0
        Me.prEndereco.Size = New System.Drawing.Size(468, 20)
        Me.prEndereco.SomenteMaiusculas = True
        Me.prEndereco.TabelaAceitos = ""
        Me.prEndereco.TabelaNaoAceitos = ""
        Me.prEndereco.TabIndex = 2
        Me.prEndereco.TextValor = 0
        Me.prEndereco.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEndereco.UsarAceitosNaoAceitos = False
        Me.prEndereco.UseWaitCursor = Nothing
        Me.prEndereco.VlrMaxDecimais = CType(0, Short)
        Me.prEndereco.VlrMaxTamanho = CType(0, Short)
        '
        'txtCondutor
        '
        Me.txtCondutor.AccessibleRole = Nothing
        Me.txtCondutor.AceitaAcentos = False
        Me.txtCondutor.AutoCompleteMask = False
        Me.txtCondutor.AutoScrollMargin = Nothing
        Me.txtCondutor.AutoScrollMinSize = Nothing
        Me.txtCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtCondutor.BackgroundImage = Nothing
        Me.txtCondutor.BackgroundImageLayout = Nothing
        Me.txtCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCondutor.BorderStyle = Nothing
        Me.txtCondutor.CausesValidation = Nothing
        Me.txtCondutor.ComMascara = False
        Me.txtCondutor.LabelText = "Condutor:"
        Me.txtCondutor.LeftControl = 61
        Me.txtCondutor.LimpaQuandoZero = True
        Me.txtCondutor.Location = New System.Drawing.Point(3, 3)
        Me.txtCondutor.Mask = ""
        Me.txtCondutor.MaxLenght = 70
        Me.txtCondutor.MaxLength = 70
        Me.txtCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCondutor.Multiline = False
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.NoBorderReadOnly = False
        Me.txtCondutor.ReadOnly = True
        Me.txtCondutor.ReadOnly_ = True
        Me.txtCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCondutor.SelectedText = ""
        Me.txtCondutor.SelectionLength = 0
        Me.txtCondutor.SelectionStart = 0
        Me.txtCondutor.Size = New System.Drawing.Size(437, 20)
        Me.txtCondutor.SomenteMaiusculas = True
        Me.txtCondutor.TabelaAceitos = ""
        Me.txtCondutor.TabelaNaoAceitos = ""
        Me.txtCondutor.TabIndex = 0
        Me.txtCondutor.TextValor = 0
        Me.txtCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCondutor.UsarAceitosNaoAceitos = False
        Me.txtCondutor.UseWaitCursor = Nothing
        Me.txtCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'btnPesqCondutor
        '
        Me.btnPesqCondutor.Location = New System.Drawing.Point(443, 3)
        Me.btnPesqCondutor.Name = "btnPesqCondutor"
        Me.btnPesqCondutor.Size = New System.Drawing.Size(28, 20)
        Me.btnPesqCondutor.TabIndex = 1
        Me.btnPesqCondutor.Text = "..."
        Me.btnPesqCondutor.UseVisualStyleBackColor = True
        '
        'frmEnderecoAlternativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 281)
        Me.Controls.Add(Me.prFrameDetalhes)
        Me.Controls.Add(Me.prOkCanc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnderecoAlternativo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Endereço Alternativo"
        Me.prFrameDetalhes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOkCanc As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prFrameDetalhes As JalsaRia.prFrame
    Friend WithEvents prEndereco As JalsaRia.prTextBox
    Friend WithEvents txtCondutor As JalsaRia.prTextBox
    Friend WithEvents btnPesqCondutor As JalsaRia.prButton
    Friend WithEvents prJustificativa As JalsaRia.prTextBox
    Friend WithEvents prCEP As JalsaRia.prTextBox
    Friend WithEvents prUF As JalsaRia.prTextBox
    Friend WithEvents prMunicipio As JalsaRia.prTextBox
    Friend WithEvents prStatus As JalsaRia.prTextBox
End Class
