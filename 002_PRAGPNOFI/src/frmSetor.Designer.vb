<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetor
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
        Me.prSituacao = New JalsaRia.prCombo()
        Me.prOperador = New JalsaRia.prTextBox()
        Me.prUltimaAlteracao = New JalsaRia.prTextBox()
        Me.prEmail = New JalsaRia.prTextBox()
        Me.prDescricao = New JalsaRia.prTextBox()
        Me.prOk = New JalsaRia.prButton()
        Me.prCancelar = New JalsaRia.prButton()
        Me.prAjuda = New JalsaRia.prButton()
        Me.SuspendLayout()
        '
        'prSituacao
        '
        Me.prSituacao.AceitaAcentos = True
        Me.prSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prSituacao.ChaveHistorico = ""
        Me.prSituacao.ColDelim = "|"
        Me.prSituacao.DisplayMember = ""
        Me.prSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prSituacao.Itens.Add("Ativo")
        Me.prSituacao.Itens.Add("Inativo")
        Me.prSituacao.LabelText = "Situação: "
        Me.prSituacao.LeftControl = 100
        Me.prSituacao.ListIndex = -1
        Me.prSituacao.Location = New System.Drawing.Point(12, 64)
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.ReadOnly = False
        Me.prSituacao.ReadOnly_ = False
        Me.prSituacao.SelectedIndex = -1
        Me.prSituacao.SelectedItem = Nothing
        Me.prSituacao.SelectionLength = -1
        Me.prSituacao.SelectionStart = -1
        Me.prSituacao.Size = New System.Drawing.Size(282, 21)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.Sorted = False
        Me.prSituacao.TabIndex = 75
        Me.prSituacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prSituacao.UsarHistorico = False
        Me.prSituacao.Value = Nothing
        Me.prSituacao.ValueCol = 0
        Me.prSituacao.ValueMember = ""
        '
        'prOperador
        '
        Me.prOperador.AccessibleRole = Nothing
        Me.prOperador.AceitaAcentos = True
        Me.prOperador.AutoCompleteMask = False
        Me.prOperador.AutoScrollMargin = Nothing
        Me.prOperador.AutoScrollMinSize = Nothing
        Me.prOperador.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prOperador.BackColor = System.Drawing.Color.Transparent
        Me.prOperador.BackgroundImage = Nothing
        Me.prOperador.BackgroundImageLayout = Nothing
        Me.prOperador.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prOperador.BorderStyle = Nothing
        Me.prOperador.CausesValidation = Nothing
        Me.prOperador.ComMascara = False
        Me.prOperador.Enabled = False
        Me.prOperador.LabelText = "Operador:"
        Me.prOperador.LeftControl = 100
        Me.prOperador.LimpaQuandoZero = True
        Me.prOperador.Location = New System.Drawing.Point(12, 117)
        Me.prOperador.Mask = ""
        Me.prOperador.MaxLenght = 0
        Me.prOperador.MaxLength = 0
        Me.prOperador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prOperador.Multiline = False
        Me.prOperador.Name = "prOperador"
        Me.prOperador.NoBorderReadOnly = False
        Me.prOperador.ReadOnly = True
        Me.prOperador.ReadOnly_ = True
        Me.prOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOperador.SelectedText = ""
        Me.prOperador.SelectionLength = 0
        Me.prOperador.SelectionStart = 0
        Me.prOperador.Size = New System.Drawing.Size(282, 20)
        Me.prOperador.SomenteMaiusculas = False
        Me.prOperador.TabelaAceitos = ""
        Me.prOperador.TabelaNaoAceitos = ""
        Me.prOperador.TabIndex = 74
        Me.prOperador.TextValor = 0R
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOperador.UsarAceitosNaoAceitos = False
        Me.prOperador.UseWaitCursor = Nothing
        Me.prOperador.VlrMaxDecimais = CType(0, Short)
        Me.prOperador.VlrMaxTamanho = CType(0, Short)
        '
        'prUltimaAlteracao
        '
        Me.prUltimaAlteracao.AccessibleRole = Nothing
        Me.prUltimaAlteracao.AceitaAcentos = True
        Me.prUltimaAlteracao.AutoCompleteMask = False
        Me.prUltimaAlteracao.AutoScrollMargin = Nothing
        Me.prUltimaAlteracao.AutoScrollMinSize = Nothing
        Me.prUltimaAlteracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prUltimaAlteracao.BackColor = System.Drawing.Color.Transparent
        Me.prUltimaAlteracao.BackgroundImage = Nothing
        Me.prUltimaAlteracao.BackgroundImageLayout = Nothing
        Me.prUltimaAlteracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prUltimaAlteracao.BorderStyle = Nothing
        Me.prUltimaAlteracao.CausesValidation = Nothing
        Me.prUltimaAlteracao.ComMascara = False
        Me.prUltimaAlteracao.Enabled = False
        Me.prUltimaAlteracao.LabelText = "Última alteração:"
        Me.prUltimaAlteracao.LeftControl = 100
        Me.prUltimaAlteracao.LimpaQuandoZero = True
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 91)
        Me.prUltimaAlteracao.Mask = ""
        Me.prUltimaAlteracao.MaxLenght = 0
        Me.prUltimaAlteracao.MaxLength = 0
        Me.prUltimaAlteracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prUltimaAlteracao.Multiline = False
        Me.prUltimaAlteracao.Name = "prUltimaAlteracao"
        Me.prUltimaAlteracao.NoBorderReadOnly = False
        Me.prUltimaAlteracao.ReadOnly = True
        Me.prUltimaAlteracao.ReadOnly_ = True
        Me.prUltimaAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUltimaAlteracao.SelectedText = ""
        Me.prUltimaAlteracao.SelectionLength = 0
        Me.prUltimaAlteracao.SelectionStart = 0
        Me.prUltimaAlteracao.Size = New System.Drawing.Size(282, 20)
        Me.prUltimaAlteracao.SomenteMaiusculas = False
        Me.prUltimaAlteracao.TabelaAceitos = ""
        Me.prUltimaAlteracao.TabelaNaoAceitos = ""
        Me.prUltimaAlteracao.TabIndex = 73
        Me.prUltimaAlteracao.TextValor = 0R
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        Me.prUltimaAlteracao.VlrMaxDecimais = CType(0, Short)
        Me.prUltimaAlteracao.VlrMaxTamanho = CType(0, Short)
        '
        'prEmail
        '
        Me.prEmail.AccessibleRole = Nothing
        Me.prEmail.AceitaAcentos = True
        Me.prEmail.AutoCompleteMask = False
        Me.prEmail.AutoScrollMargin = Nothing
        Me.prEmail.AutoScrollMinSize = Nothing
        Me.prEmail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEmail.BackColor = System.Drawing.Color.Transparent
        Me.prEmail.BackgroundImage = Nothing
        Me.prEmail.BackgroundImageLayout = Nothing
        Me.prEmail.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEmail.BorderStyle = Nothing
        Me.prEmail.CausesValidation = Nothing
        Me.prEmail.ComMascara = False
        Me.prEmail.LabelText = "E-mail:"
        Me.prEmail.LeftControl = 100
        Me.prEmail.LimpaQuandoZero = True
        Me.prEmail.Location = New System.Drawing.Point(12, 38)
        Me.prEmail.Mask = ""
        Me.prEmail.MaxLenght = 50
        Me.prEmail.MaxLength = 50
        Me.prEmail.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prEmail.Multiline = False
        Me.prEmail.Name = "prEmail"
        Me.prEmail.NoBorderReadOnly = False
        Me.prEmail.ReadOnly = False
        Me.prEmail.ReadOnly_ = False
        Me.prEmail.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEmail.SelectedText = ""
        Me.prEmail.SelectionLength = 0
        Me.prEmail.SelectionStart = 0
        Me.prEmail.Size = New System.Drawing.Size(439, 20)
        Me.prEmail.SomenteMaiusculas = False
        Me.prEmail.TabelaAceitos = ""
        Me.prEmail.TabelaNaoAceitos = ""
        Me.prEmail.TabIndex = 72
        Me.prEmail.TextValor = 0R
        Me.prEmail.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEmail.UsarAceitosNaoAceitos = False
        Me.prEmail.UseWaitCursor = Nothing
        Me.prEmail.VlrMaxDecimais = CType(0, Short)
        Me.prEmail.VlrMaxTamanho = CType(0, Short)
        '
        'prDescricao
        '
        Me.prDescricao.AccessibleRole = Nothing
        Me.prDescricao.AceitaAcentos = True
        Me.prDescricao.AutoCompleteMask = False
        Me.prDescricao.AutoScrollMargin = Nothing
        Me.prDescricao.AutoScrollMinSize = Nothing
        Me.prDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDescricao.BackColor = System.Drawing.Color.Transparent
        Me.prDescricao.BackgroundImage = Nothing
        Me.prDescricao.BackgroundImageLayout = Nothing
        Me.prDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDescricao.BorderStyle = Nothing
        Me.prDescricao.CausesValidation = Nothing
        Me.prDescricao.ComMascara = False
        Me.prDescricao.LabelText = "Descrição:"
        Me.prDescricao.LeftControl = 100
        Me.prDescricao.LimpaQuandoZero = True
        Me.prDescricao.Location = New System.Drawing.Point(12, 12)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = 150
        Me.prDescricao.MaxLength = 150
        Me.prDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDescricao.Multiline = False
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = False
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDescricao.SelectedText = ""
        Me.prDescricao.SelectionLength = 0
        Me.prDescricao.SelectionStart = 0
        Me.prDescricao.Size = New System.Drawing.Size(439, 20)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = ""
        Me.prDescricao.TabIndex = 71
        Me.prDescricao.TextValor = 0R
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = False
        Me.prDescricao.UseWaitCursor = Nothing
        Me.prDescricao.VlrMaxDecimais = CType(0, Short)
        Me.prDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.Location = New System.Drawing.Point(458, 12)
        Me.prOk.Name = "prOk"
        Me.prOk.Size = New System.Drawing.Size(75, 23)
        Me.prOk.TabIndex = 76
        Me.prOk.Text = "OK"
        Me.prOk.UseVisualStyleBackColor = True
        '
        'prCancelar
        '
        Me.prCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prCancelar.Location = New System.Drawing.Point(458, 41)
        Me.prCancelar.Name = "prCancelar"
        Me.prCancelar.Size = New System.Drawing.Size(75, 23)
        Me.prCancelar.TabIndex = 77
        Me.prCancelar.Text = "Cancelar"
        Me.prCancelar.UseVisualStyleBackColor = True
        '
        'prAjuda
        '
        Me.prAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAjuda.Location = New System.Drawing.Point(458, 70)
        Me.prAjuda.Name = "prAjuda"
        Me.prAjuda.Size = New System.Drawing.Size(75, 23)
        Me.prAjuda.TabIndex = 78
        Me.prAjuda.Text = "Ajuda"
        Me.prAjuda.UseVisualStyleBackColor = True
        '
        'frmSetor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 151)
        Me.Controls.Add(Me.prAjuda)
        Me.Controls.Add(Me.prCancelar)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.prEmail)
        Me.Controls.Add(Me.prDescricao)
        Me.Name = "frmSetor"
        Me.Text = "Setor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prSituacao As JalsaRia.prCombo
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prEmail As JalsaRia.prTextBox
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prOk As JalsaRia.prButton
    Friend WithEvents prCancelar As JalsaRia.prButton
    Friend WithEvents prAjuda As JalsaRia.prButton
End Class
