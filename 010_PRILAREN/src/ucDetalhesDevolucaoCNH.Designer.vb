<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetalhesDevolucaoCNH
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.txtDataDevolucao = New JalsaRia.prTextBox
        Me.txtTipoDocumento = New JalsaRia.prTextBox
        Me.txtSituacao = New JalsaRia.prTextBox
        Me.txtPosseCNH = New JalsaRia.prTextBox
        Me.txtObs = New JalsaRia.prTextBox
        Me.txtNroReqRecCnh = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'txtDataDevolucao
        '
        Me.txtDataDevolucao.AccessibleRole = Nothing
        Me.txtDataDevolucao.AceitaAcentos = False
        Me.txtDataDevolucao.AutoCompleteMask = False
        Me.txtDataDevolucao.AutoScrollMargin = Nothing
        Me.txtDataDevolucao.AutoScrollMinSize = Nothing
        Me.txtDataDevolucao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataDevolucao.BackColor = System.Drawing.Color.Transparent
        Me.txtDataDevolucao.BackgroundImage = Nothing
        Me.txtDataDevolucao.BackgroundImageLayout = Nothing
        Me.txtDataDevolucao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataDevolucao.BorderStyle = Nothing
        Me.txtDataDevolucao.CausesValidation = Nothing
        Me.txtDataDevolucao.ComMascara = True
        Me.txtDataDevolucao.LabelText = "Data de Devolução:"
        Me.txtDataDevolucao.LeftControl = 120
        Me.txtDataDevolucao.LimpaQuandoZero = True
        Me.txtDataDevolucao.Location = New System.Drawing.Point(41, 12)
        Me.txtDataDevolucao.Mask = "##/##/####"
        Me.txtDataDevolucao.MaxLenght = 0
        Me.txtDataDevolucao.MaxLength = 0
        Me.txtDataDevolucao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataDevolucao.Multiline = False
        Me.txtDataDevolucao.Name = "txtDataDevolucao"
        Me.txtDataDevolucao.NoBorderReadOnly = True
        Me.txtDataDevolucao.ReadOnly = True
        Me.txtDataDevolucao.ReadOnly_ = True
        Me.txtDataDevolucao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataDevolucao.SelectedText = ""
        Me.txtDataDevolucao.SelectionLength = 0
        Me.txtDataDevolucao.SelectionStart = 0
        Me.txtDataDevolucao.Size = New System.Drawing.Size(220, 20)
        Me.txtDataDevolucao.SomenteMaiusculas = False
        Me.txtDataDevolucao.TabelaAceitos = ""
        Me.txtDataDevolucao.TabelaNaoAceitos = ""
        Me.txtDataDevolucao.TabIndex = 0
        Me.txtDataDevolucao.TextValor = 0.0R
        Me.txtDataDevolucao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataDevolucao.UsarAceitosNaoAceitos = False
        Me.txtDataDevolucao.UseWaitCursor = Nothing
        Me.txtDataDevolucao.VlrMaxDecimais = CType(0, Short)
        Me.txtDataDevolucao.VlrMaxTamanho = CType(0, Short)
        '
        'txtTipoDocumento
        '
        Me.txtTipoDocumento.AccessibleRole = Nothing
        Me.txtTipoDocumento.AceitaAcentos = False
        Me.txtTipoDocumento.AutoCompleteMask = False
        Me.txtTipoDocumento.AutoScrollMargin = Nothing
        Me.txtTipoDocumento.AutoScrollMinSize = Nothing
        Me.txtTipoDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTipoDocumento.BackColor = System.Drawing.Color.Transparent
        Me.txtTipoDocumento.BackgroundImage = Nothing
        Me.txtTipoDocumento.BackgroundImageLayout = Nothing
        Me.txtTipoDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocumento.BorderStyle = Nothing
        Me.txtTipoDocumento.CausesValidation = Nothing
        Me.txtTipoDocumento.ComMascara = False
        Me.txtTipoDocumento.LabelText = "Tipo do Documento:"
        Me.txtTipoDocumento.LeftControl = 120
        Me.txtTipoDocumento.LimpaQuandoZero = True
        Me.txtTipoDocumento.Location = New System.Drawing.Point(41, 38)
        Me.txtTipoDocumento.Mask = ""
        Me.txtTipoDocumento.MaxLenght = 0
        Me.txtTipoDocumento.MaxLength = 0
        Me.txtTipoDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocumento.Multiline = False
        Me.txtTipoDocumento.Name = "txtTipoDocumento"
        Me.txtTipoDocumento.NoBorderReadOnly = True
        Me.txtTipoDocumento.ReadOnly = True
        Me.txtTipoDocumento.ReadOnly_ = True
        Me.txtTipoDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocumento.SelectedText = ""
        Me.txtTipoDocumento.SelectionLength = 0
        Me.txtTipoDocumento.SelectionStart = 0
        Me.txtTipoDocumento.Size = New System.Drawing.Size(340, 20)
        Me.txtTipoDocumento.SomenteMaiusculas = False
        Me.txtTipoDocumento.TabelaAceitos = ""
        Me.txtTipoDocumento.TabelaNaoAceitos = ""
        Me.txtTipoDocumento.TabIndex = 1
        Me.txtTipoDocumento.TextValor = 0.0R
        Me.txtTipoDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTipoDocumento.UsarAceitosNaoAceitos = False
        Me.txtTipoDocumento.UseWaitCursor = Nothing
        Me.txtTipoDocumento.VlrMaxDecimais = CType(0, Short)
        Me.txtTipoDocumento.VlrMaxTamanho = CType(0, Short)
        '
        'txtSituacao
        '
        Me.txtSituacao.AccessibleRole = Nothing
        Me.txtSituacao.AceitaAcentos = False
        Me.txtSituacao.AutoCompleteMask = False
        Me.txtSituacao.AutoScrollMargin = Nothing
        Me.txtSituacao.AutoScrollMinSize = Nothing
        Me.txtSituacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSituacao.BackColor = System.Drawing.Color.Transparent
        Me.txtSituacao.BackgroundImage = Nothing
        Me.txtSituacao.BackgroundImageLayout = Nothing
        Me.txtSituacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.BorderStyle = Nothing
        Me.txtSituacao.CausesValidation = Nothing
        Me.txtSituacao.ComMascara = False
        Me.txtSituacao.LabelText = "Situação Final:"
        Me.txtSituacao.LeftControl = 120
        Me.txtSituacao.LimpaQuandoZero = True
        Me.txtSituacao.Location = New System.Drawing.Point(41, 64)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLenght = 0
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao.Multiline = False
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = True
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.ReadOnly_ = True
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelectedText = ""
        Me.txtSituacao.SelectionLength = 0
        Me.txtSituacao.SelectionStart = 0
        Me.txtSituacao.Size = New System.Drawing.Size(340, 20)
        Me.txtSituacao.SomenteMaiusculas = False
        Me.txtSituacao.TabelaAceitos = ""
        Me.txtSituacao.TabelaNaoAceitos = ""
        Me.txtSituacao.TabIndex = 2
        Me.txtSituacao.TextValor = 0.0R
        Me.txtSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtSituacao.UsarAceitosNaoAceitos = False
        Me.txtSituacao.UseWaitCursor = Nothing
        Me.txtSituacao.VlrMaxDecimais = CType(0, Short)
        Me.txtSituacao.VlrMaxTamanho = CType(0, Short)
        '
        'txtPosseCNH
        '
        Me.txtPosseCNH.AccessibleRole = Nothing
        Me.txtPosseCNH.AceitaAcentos = False
        Me.txtPosseCNH.AutoCompleteMask = False
        Me.txtPosseCNH.AutoScrollMargin = Nothing
        Me.txtPosseCNH.AutoScrollMinSize = Nothing
        Me.txtPosseCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPosseCNH.BackColor = System.Drawing.Color.Transparent
        Me.txtPosseCNH.BackgroundImage = Nothing
        Me.txtPosseCNH.BackgroundImageLayout = Nothing
        Me.txtPosseCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPosseCNH.BorderStyle = Nothing
        Me.txtPosseCNH.CausesValidation = Nothing
        Me.txtPosseCNH.ComMascara = False
        Me.txtPosseCNH.LabelText = "Posse da CNH:"
        Me.txtPosseCNH.LeftControl = 120
        Me.txtPosseCNH.LimpaQuandoZero = True
        Me.txtPosseCNH.Location = New System.Drawing.Point(41, 90)
        Me.txtPosseCNH.Mask = ""
        Me.txtPosseCNH.MaxLenght = 0
        Me.txtPosseCNH.MaxLength = 0
        Me.txtPosseCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPosseCNH.Multiline = False
        Me.txtPosseCNH.Name = "txtPosseCNH"
        Me.txtPosseCNH.NoBorderReadOnly = True
        Me.txtPosseCNH.ReadOnly = True
        Me.txtPosseCNH.ReadOnly_ = True
        Me.txtPosseCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPosseCNH.SelectedText = ""
        Me.txtPosseCNH.SelectionLength = 0
        Me.txtPosseCNH.SelectionStart = 0
        Me.txtPosseCNH.Size = New System.Drawing.Size(340, 20)
        Me.txtPosseCNH.SomenteMaiusculas = False
        Me.txtPosseCNH.TabelaAceitos = ""
        Me.txtPosseCNH.TabelaNaoAceitos = ""
        Me.txtPosseCNH.TabIndex = 3
        Me.txtPosseCNH.TextValor = 0.0R
        Me.txtPosseCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtPosseCNH.UsarAceitosNaoAceitos = False
        Me.txtPosseCNH.UseWaitCursor = Nothing
        Me.txtPosseCNH.VlrMaxDecimais = CType(0, Short)
        Me.txtPosseCNH.VlrMaxTamanho = CType(0, Short)
        '
        'txtObs
        '
        Me.txtObs.AccessibleRole = Nothing
        Me.txtObs.AceitaAcentos = True
        Me.txtObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.AutoCompleteMask = False
        Me.txtObs.AutoScrollMargin = Nothing
        Me.txtObs.AutoScrollMinSize = Nothing
        Me.txtObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtObs.BackColor = System.Drawing.Color.Transparent
        Me.txtObs.BackgroundImage = Nothing
        Me.txtObs.BackgroundImageLayout = Nothing
        Me.txtObs.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.BorderStyle = Nothing
        Me.txtObs.CausesValidation = Nothing
        Me.txtObs.ComMascara = False
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 120
        Me.txtObs.LimpaQuandoZero = True
        Me.txtObs.Location = New System.Drawing.Point(41, 142)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLenght = 0
        Me.txtObs.MaxLength = 0
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = True
        Me.txtObs.ReadOnly = True
        Me.txtObs.ReadOnly_ = True
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObs.SelectedText = ""
        Me.txtObs.SelectionLength = 0
        Me.txtObs.SelectionStart = 0
        Me.txtObs.Size = New System.Drawing.Size(340, 85)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaAceitos = ""
        Me.txtObs.TabelaNaoAceitos = ""
        Me.txtObs.TabIndex = 4
        Me.txtObs.TextValor = 0.0R
        Me.txtObs.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtObs.UsarAceitosNaoAceitos = False
        Me.txtObs.UseWaitCursor = Nothing
        Me.txtObs.Visible = False
        Me.txtObs.VlrMaxDecimais = CType(0, Short)
        Me.txtObs.VlrMaxTamanho = CType(0, Short)
        '
        'txtNroReqRecCnh
        '
        Me.txtNroReqRecCnh.AccessibleRole = Nothing
        Me.txtNroReqRecCnh.AceitaAcentos = False
        Me.txtNroReqRecCnh.AutoCompleteMask = False
        Me.txtNroReqRecCnh.AutoScrollMargin = Nothing
        Me.txtNroReqRecCnh.AutoScrollMinSize = Nothing
        Me.txtNroReqRecCnh.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroReqRecCnh.BackColor = System.Drawing.Color.Transparent
        Me.txtNroReqRecCnh.BackgroundImage = Nothing
        Me.txtNroReqRecCnh.BackgroundImageLayout = Nothing
        Me.txtNroReqRecCnh.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroReqRecCnh.BorderStyle = Nothing
        Me.txtNroReqRecCnh.CausesValidation = Nothing
        Me.txtNroReqRecCnh.ComMascara = False
        Me.txtNroReqRecCnh.LabelText = "Requerimento:"
        Me.txtNroReqRecCnh.LeftControl = 120
        Me.txtNroReqRecCnh.LimpaQuandoZero = True
        Me.txtNroReqRecCnh.Location = New System.Drawing.Point(41, 116)
        Me.txtNroReqRecCnh.Mask = ""
        Me.txtNroReqRecCnh.MaxLenght = 0
        Me.txtNroReqRecCnh.MaxLength = 0
        Me.txtNroReqRecCnh.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroReqRecCnh.Multiline = False
        Me.txtNroReqRecCnh.Name = "txtNroReqRecCnh"
        Me.txtNroReqRecCnh.NoBorderReadOnly = True
        Me.txtNroReqRecCnh.ReadOnly = True
        Me.txtNroReqRecCnh.ReadOnly_ = True
        Me.txtNroReqRecCnh.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroReqRecCnh.SelectedText = ""
        Me.txtNroReqRecCnh.SelectionLength = 0
        Me.txtNroReqRecCnh.SelectionStart = 0
        Me.txtNroReqRecCnh.Size = New System.Drawing.Size(340, 20)
        Me.txtNroReqRecCnh.SomenteMaiusculas = False
        Me.txtNroReqRecCnh.TabelaAceitos = ""
        Me.txtNroReqRecCnh.TabelaNaoAceitos = ""
        Me.txtNroReqRecCnh.TabIndex = 5
        Me.txtNroReqRecCnh.TextValor = 0.0R
        Me.txtNroReqRecCnh.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroReqRecCnh.UsarAceitosNaoAceitos = False
        Me.txtNroReqRecCnh.UseWaitCursor = Nothing
        Me.txtNroReqRecCnh.VlrMaxDecimais = CType(0, Short)
        Me.txtNroReqRecCnh.VlrMaxTamanho = CType(0, Short)
        '
        'UCDetalhesDevolucaoCNH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtNroReqRecCnh)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.txtPosseCNH)
        Me.Controls.Add(Me.txtSituacao)
        Me.Controls.Add(Me.txtTipoDocumento)
        Me.Controls.Add(Me.txtDataDevolucao)
        Me.Name = "UCDetalhesDevolucaoCNH"
        Me.Size = New System.Drawing.Size(424, 246)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDataDevolucao As JalsaRia.prTextBox
    Friend WithEvents txtTipoDocumento As JalsaRia.prTextBox
    Friend WithEvents txtSituacao As JalsaRia.prTextBox
    Friend WithEvents txtPosseCNH As JalsaRia.prTextBox
    Friend WithEvents txtObs As JalsaRia.prTextBox
    Friend WithEvents txtNroReqRecCnh As JalsaRia.prTextBox

End Class
