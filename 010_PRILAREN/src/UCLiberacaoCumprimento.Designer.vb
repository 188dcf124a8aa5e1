<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLiberacaoCumprimento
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
        Me.txtMotivo = New JalsaRia.prTextBox
        Me.pnlInfo = New System.Windows.Forms.Panel
        Me.txtCodProceso = New System.Windows.Forms.TextBox
        Me.lblCodProcesso = New System.Windows.Forms.Label
        Me.txtCNH = New JalsaRia.prTextBox
        Me.txtNomeCondutor = New JalsaRia.prTextBox
        Me.txtSituacao = New JalsaRia.prTextBox
        Me.txtTipo = New JalsaRia.prTextBox
        Me.pnlInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMotivo
        '
        Me.txtMotivo.AccessibleRole = Nothing
        Me.txtMotivo.AceitaAcentos = True
        Me.txtMotivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMotivo.AutoCompleteMask = False
        Me.txtMotivo.AutoScrollMargin = Nothing
        Me.txtMotivo.AutoScrollMinSize = Nothing
        Me.txtMotivo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMotivo.BackColor = System.Drawing.Color.Transparent
        Me.txtMotivo.BackgroundImage = Nothing
        Me.txtMotivo.BackgroundImageLayout = Nothing
        Me.txtMotivo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMotivo.BorderStyle = Nothing
        Me.txtMotivo.CausesValidation = Nothing
        Me.txtMotivo.ComMascara = False
        Me.txtMotivo.LabelText = "Motivo:"
        Me.txtMotivo.LeftControl = 50
        Me.txtMotivo.LimpaQuandoZero = True
        Me.txtMotivo.Location = New System.Drawing.Point(14, 153)
        Me.txtMotivo.Mask = ""
        Me.txtMotivo.MaxLenght = 300
        Me.txtMotivo.MaxLength = 300
        Me.txtMotivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMotivo.Multiline = True
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.NoBorderReadOnly = False
        Me.txtMotivo.ReadOnly = False
        Me.txtMotivo.ReadOnly_ = False
        Me.txtMotivo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMotivo.SelectedText = ""
        Me.txtMotivo.SelectionLength = 0
        Me.txtMotivo.SelectionStart = 0
        Me.txtMotivo.Size = New System.Drawing.Size(367, 73)
        Me.txtMotivo.SomenteMaiusculas = False
        Me.txtMotivo.TabelaAceitos = ""
        Me.txtMotivo.TabelaNaoAceitos = ""
        Me.txtMotivo.TabIndex = 3
        Me.txtMotivo.TextValor = 0.0R
        Me.txtMotivo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtMotivo.UsarAceitosNaoAceitos = False
        Me.txtMotivo.UseWaitCursor = Nothing
        Me.txtMotivo.VlrMaxDecimais = CType(0, Short)
        Me.txtMotivo.VlrMaxTamanho = CType(0, Short)
        '
        'pnlInfo
        '
        Me.pnlInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInfo.Controls.Add(Me.txtCodProceso)
        Me.pnlInfo.Controls.Add(Me.lblCodProcesso)
        Me.pnlInfo.Controls.Add(Me.txtCNH)
        Me.pnlInfo.Controls.Add(Me.txtNomeCondutor)
        Me.pnlInfo.Controls.Add(Me.txtSituacao)
        Me.pnlInfo.Controls.Add(Me.txtTipo)
        Me.pnlInfo.Location = New System.Drawing.Point(0, 3)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(381, 144)
        Me.pnlInfo.TabIndex = 2
        '
        'txtCodProceso
        '
        Me.txtCodProceso.BackColor = System.Drawing.SystemColors.Window
        Me.txtCodProceso.Location = New System.Drawing.Point(158, 13)
        Me.txtCodProceso.Name = "txtCodProceso"
        Me.txtCodProceso.ReadOnly = True
        Me.txtCodProceso.Size = New System.Drawing.Size(153, 20)
        Me.txtCodProceso.TabIndex = 6
        '
        'lblCodProcesso
        '
        Me.lblCodProcesso.AutoSize = True
        Me.lblCodProcesso.Location = New System.Drawing.Point(17, 17)
        Me.lblCodProcesso.Name = "lblCodProcesso"
        Me.lblCodProcesso.Size = New System.Drawing.Size(135, 13)
        Me.lblCodProcesso.TabIndex = 5
        Me.lblCodProcesso.Text = "Cód. Processo Penalidade:"
        '
        'txtCNH
        '
        Me.txtCNH.AccessibleRole = Nothing
        Me.txtCNH.AceitaAcentos = True
        Me.txtCNH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCNH.AutoCompleteMask = False
        Me.txtCNH.AutoScrollMargin = Nothing
        Me.txtCNH.AutoScrollMinSize = Nothing
        Me.txtCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCNH.BackColor = System.Drawing.Color.Transparent
        Me.txtCNH.BackgroundImage = Nothing
        Me.txtCNH.BackgroundImageLayout = Nothing
        Me.txtCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCNH.BorderStyle = Nothing
        Me.txtCNH.CausesValidation = Nothing
        Me.txtCNH.ComMascara = False
        Me.txtCNH.LabelText = "CNH:"
        Me.txtCNH.LeftControl = 40
        Me.txtCNH.LimpaQuandoZero = True
        Me.txtCNH.Location = New System.Drawing.Point(14, 117)
        Me.txtCNH.Mask = ""
        Me.txtCNH.MaxLenght = 0
        Me.txtCNH.MaxLength = 0
        Me.txtCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCNH.Multiline = False
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.NoBorderReadOnly = True
        Me.txtCNH.ReadOnly = True
        Me.txtCNH.ReadOnly_ = True
        Me.txtCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCNH.SelectedText = ""
        Me.txtCNH.SelectionLength = 0
        Me.txtCNH.SelectionStart = 0
        Me.txtCNH.Size = New System.Drawing.Size(184, 20)
        Me.txtCNH.SomenteMaiusculas = False
        Me.txtCNH.TabelaAceitos = ""
        Me.txtCNH.TabelaNaoAceitos = ""
        Me.txtCNH.TabIndex = 4
        Me.txtCNH.TextValor = 0.0R
        Me.txtCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCNH.UsarAceitosNaoAceitos = False
        Me.txtCNH.UseWaitCursor = Nothing
        Me.txtCNH.VlrMaxDecimais = CType(0, Short)
        Me.txtCNH.VlrMaxTamanho = CType(0, Short)
        '
        'txtNomeCondutor
        '
        Me.txtNomeCondutor.AccessibleRole = Nothing
        Me.txtNomeCondutor.AceitaAcentos = True
        Me.txtNomeCondutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeCondutor.AutoCompleteMask = False
        Me.txtNomeCondutor.AutoScrollMargin = Nothing
        Me.txtNomeCondutor.AutoScrollMinSize = Nothing
        Me.txtNomeCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtNomeCondutor.BackgroundImage = Nothing
        Me.txtNomeCondutor.BackgroundImageLayout = Nothing
        Me.txtNomeCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCondutor.BorderStyle = Nothing
        Me.txtNomeCondutor.CausesValidation = Nothing
        Me.txtNomeCondutor.ComMascara = False
        Me.txtNomeCondutor.LabelText = "Nome Condutor:"
        Me.txtNomeCondutor.LeftControl = 90
        Me.txtNomeCondutor.LimpaQuandoZero = True
        Me.txtNomeCondutor.Location = New System.Drawing.Point(14, 91)
        Me.txtNomeCondutor.Mask = ""
        Me.txtNomeCondutor.MaxLenght = 0
        Me.txtNomeCondutor.MaxLength = 0
        Me.txtNomeCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCondutor.Multiline = False
        Me.txtNomeCondutor.Name = "txtNomeCondutor"
        Me.txtNomeCondutor.NoBorderReadOnly = True
        Me.txtNomeCondutor.ReadOnly = True
        Me.txtNomeCondutor.ReadOnly_ = True
        Me.txtNomeCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCondutor.SelectedText = ""
        Me.txtNomeCondutor.SelectionLength = 0
        Me.txtNomeCondutor.SelectionStart = 0
        Me.txtNomeCondutor.Size = New System.Drawing.Size(348, 20)
        Me.txtNomeCondutor.SomenteMaiusculas = False
        Me.txtNomeCondutor.TabelaAceitos = ""
        Me.txtNomeCondutor.TabelaNaoAceitos = ""
        Me.txtNomeCondutor.TabIndex = 3
        Me.txtNomeCondutor.TextValor = 0.0R
        Me.txtNomeCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNomeCondutor.UsarAceitosNaoAceitos = False
        Me.txtNomeCondutor.UseWaitCursor = Nothing
        Me.txtNomeCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtNomeCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'txtSituacao
        '
        Me.txtSituacao.AccessibleRole = Nothing
        Me.txtSituacao.AceitaAcentos = True
        Me.txtSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 60
        Me.txtSituacao.LimpaQuandoZero = True
        Me.txtSituacao.Location = New System.Drawing.Point(14, 65)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLenght = 0
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao.Multiline = True
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = True
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.ReadOnly_ = True
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelectedText = ""
        Me.txtSituacao.SelectionLength = 0
        Me.txtSituacao.SelectionStart = 0
        Me.txtSituacao.Size = New System.Drawing.Size(348, 20)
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
        'txtTipo
        '
        Me.txtTipo.AccessibleRole = Nothing
        Me.txtTipo.AceitaAcentos = True
        Me.txtTipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipo.AutoCompleteMask = False
        Me.txtTipo.AutoScrollMargin = Nothing
        Me.txtTipo.AutoScrollMinSize = Nothing
        Me.txtTipo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTipo.BackColor = System.Drawing.Color.Transparent
        Me.txtTipo.BackgroundImage = Nothing
        Me.txtTipo.BackgroundImageLayout = Nothing
        Me.txtTipo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipo.BorderStyle = Nothing
        Me.txtTipo.CausesValidation = Nothing
        Me.txtTipo.ComMascara = False
        Me.txtTipo.LabelText = "Tipo:"
        Me.txtTipo.LeftControl = 40
        Me.txtTipo.LimpaQuandoZero = True
        Me.txtTipo.Location = New System.Drawing.Point(14, 39)
        Me.txtTipo.Mask = ""
        Me.txtTipo.MaxLenght = 0
        Me.txtTipo.MaxLength = 0
        Me.txtTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipo.Multiline = False
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.NoBorderReadOnly = True
        Me.txtTipo.ReadOnly = True
        Me.txtTipo.ReadOnly_ = True
        Me.txtTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipo.SelectedText = ""
        Me.txtTipo.SelectionLength = 0
        Me.txtTipo.SelectionStart = 0
        Me.txtTipo.Size = New System.Drawing.Size(348, 20)
        Me.txtTipo.SomenteMaiusculas = False
        Me.txtTipo.TabelaAceitos = ""
        Me.txtTipo.TabelaNaoAceitos = ""
        Me.txtTipo.TabIndex = 1
        Me.txtTipo.TextValor = 0.0R
        Me.txtTipo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTipo.UsarAceitosNaoAceitos = False
        Me.txtTipo.UseWaitCursor = Nothing
        Me.txtTipo.VlrMaxDecimais = CType(0, Short)
        Me.txtTipo.VlrMaxTamanho = CType(0, Short)
        '
        'UCLiberacaoCumprimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.pnlInfo)
        Me.MinimumSize = New System.Drawing.Size(385, 278)
        Me.Name = "UCLiberacaoCumprimento"
        Me.Size = New System.Drawing.Size(385, 278)
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents txtMotivo As JalsaRia.prTextBox
    Private WithEvents txtCNH As JalsaRia.prTextBox
    Private WithEvents txtNomeCondutor As JalsaRia.prTextBox
    Private WithEvents txtSituacao As JalsaRia.prTextBox
    Private WithEvents txtTipo As JalsaRia.prTextBox
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents txtCodProceso As System.Windows.Forms.TextBox
    Friend WithEvents lblCodProcesso As System.Windows.Forms.Label

End Class
