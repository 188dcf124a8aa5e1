<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEvento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvento))
        Me.prCodigo = New JalsaRia.prTextBox()
        Me.prDescricao = New JalsaRia.prTextBox()
        Me.prEtapa = New JalsaRia.prCombo()
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.prSituacao = New JalsaRia.prTextBox()
        Me.grpExecAut = New System.Windows.Forms.GroupBox()
        Me.rbExecAutomaticaN = New System.Windows.Forms.RadioButton()
        Me.rbExecAutomaticaS = New System.Windows.Forms.RadioButton()
        Me.prOperador = New JalsaRia.prTextBox()
        Me.prUltimaAlteracao = New JalsaRia.prTextBox()
        Me.grpExecAut.SuspendLayout()
        Me.SuspendLayout()
        '
        'prCodigo
        '
        Me.prCodigo.AccessibleRole = Nothing
        Me.prCodigo.AceitaAcentos = False
        Me.prCodigo.AutoScrollMargin = Nothing
        Me.prCodigo.AutoScrollMinSize = Nothing
        Me.prCodigo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodigo.BackColor = System.Drawing.Color.Transparent
        Me.prCodigo.BackgroundImage = Nothing
        Me.prCodigo.BackgroundImageLayout = Nothing
        Me.prCodigo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodigo.BorderStyle = Nothing
        Me.prCodigo.CausesValidation = Nothing
        Me.prCodigo.ComMascara = False
        Me.prCodigo.LabelText = "Código:"
        Me.prCodigo.LeftControl = 60
        Me.prCodigo.Location = New System.Drawing.Point(12, 12)
        Me.prCodigo.Mask = ""
        Me.prCodigo.MaxLenght = CType(6, Long)
        Me.prCodigo.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prCodigo.Multiline = False
        Me.prCodigo.Name = "prCodigo"
        Me.prCodigo.NoBorderReadOnly = False
        Me.prCodigo.ReadOnly = False
        Me.prCodigo.ReadOnly_ = False
        Me.prCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodigo.SelectedText = ""
        Me.prCodigo.SelectionLength = 0
        Me.prCodigo.SelectionStart = 0
        Me.prCodigo.Size = New System.Drawing.Size(178, 20)
        Me.prCodigo.SomenteMaiusculas = False
        Me.prCodigo.TabelaAceitos = ""
        Me.prCodigo.TabelaNaoAceitos = ""
        Me.prCodigo.TabIndex = 1
        Me.prCodigo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodigo.UsarAceitosNaoAceitos = False
        Me.prCodigo.UseWaitCursor = Nothing
        '
        'prDescricao
        '
        Me.prDescricao.AccessibleRole = Nothing
        Me.prDescricao.AceitaAcentos = True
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
        Me.prDescricao.LeftControl = 60
        Me.prDescricao.Location = New System.Drawing.Point(12, 38)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = CType(60, Long)
        Me.prDescricao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDescricao.Multiline = False
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = False
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDescricao.SelectedText = ""
        Me.prDescricao.SelectionLength = 0
        Me.prDescricao.SelectionStart = 0
        Me.prDescricao.Size = New System.Drawing.Size(397, 20)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = ""
        Me.prDescricao.TabIndex = 2
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = False
        Me.prDescricao.UseWaitCursor = Nothing
        '
        'prEtapa
        '
        Me.prEtapa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prEtapa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prEtapa.ChaveHistorico = ""
        Me.prEtapa.ColDelim = "|"
        Me.prEtapa.DisplayMember = ""
        Me.prEtapa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prEtapa.LabelText = "Etapa:"
        Me.prEtapa.LeftControl = 60
        Me.prEtapa.Location = New System.Drawing.Point(12, 64)
        Me.prEtapa.MaxLength = 0
        Me.prEtapa.Name = "prEtapa"
        Me.prEtapa.ReadOnly = False
        Me.prEtapa.ReadOnly_ = False
        Me.prEtapa.SelectedIndex = -1
        Me.prEtapa.SelectedItem = Nothing
        Me.prEtapa.SelectionLength = 0
        Me.prEtapa.SelectionStart = 0
        Me.prEtapa.Size = New System.Drawing.Size(397, 21)
        Me.prEtapa.Sorted = False
        Me.prEtapa.TabIndex = 3
        Me.prEtapa.UsarHistorico = False
        Me.prEtapa.Value = Nothing
        Me.prEtapa.ValueCol = 0
        Me.prEtapa.ValueMember = ""
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(415, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 4
        '
        'prSituacao
        '
        Me.prSituacao.AccessibleRole = Nothing
        Me.prSituacao.AceitaAcentos = False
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
        Me.prSituacao.Enabled = False
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 60
        Me.prSituacao.Location = New System.Drawing.Point(231, 12)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLenght = CType(6, Long)
        Me.prSituacao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prSituacao.Multiline = False
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = False
        Me.prSituacao.ReadOnly = True
        Me.prSituacao.ReadOnly_ = True
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.SelectedText = ""
        Me.prSituacao.SelectionLength = 0
        Me.prSituacao.SelectionStart = 0
        Me.prSituacao.Size = New System.Drawing.Size(178, 20)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.TabelaAceitos = ""
        Me.prSituacao.TabelaNaoAceitos = ""
        Me.prSituacao.TabIndex = 6
        Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacao.UsarAceitosNaoAceitos = False
        Me.prSituacao.UseWaitCursor = Nothing
        Me.prSituacao.Visible = False
        '
        'grpExecAut
        '
        Me.grpExecAut.Controls.Add(Me.rbExecAutomaticaN)
        Me.grpExecAut.Controls.Add(Me.rbExecAutomaticaS)
        Me.grpExecAut.Location = New System.Drawing.Point(12, 91)
        Me.grpExecAut.Name = "grpExecAut"
        Me.grpExecAut.Size = New System.Drawing.Size(283, 74)
        Me.grpExecAut.TabIndex = 7
        Me.grpExecAut.TabStop = False
        Me.grpExecAut.Text = "Execução Automática"
        '
        'rbExecAutomaticaN
        '
        Me.rbExecAutomaticaN.AutoSize = True
        Me.rbExecAutomaticaN.Location = New System.Drawing.Point(7, 43)
        Me.rbExecAutomaticaN.Name = "rbExecAutomaticaN"
        Me.rbExecAutomaticaN.Size = New System.Drawing.Size(45, 17)
        Me.rbExecAutomaticaN.TabIndex = 1
        Me.rbExecAutomaticaN.Text = "Não"
        Me.rbExecAutomaticaN.UseVisualStyleBackColor = True
        '
        'rbExecAutomaticaS
        '
        Me.rbExecAutomaticaS.AutoSize = True
        Me.rbExecAutomaticaS.Checked = True
        Me.rbExecAutomaticaS.Location = New System.Drawing.Point(7, 20)
        Me.rbExecAutomaticaS.Name = "rbExecAutomaticaS"
        Me.rbExecAutomaticaS.Size = New System.Drawing.Size(42, 17)
        Me.rbExecAutomaticaS.TabIndex = 0
        Me.rbExecAutomaticaS.TabStop = True
        Me.rbExecAutomaticaS.Text = "Sim"
        Me.rbExecAutomaticaS.UseVisualStyleBackColor = True
        '
        'prOperador
        '
        Me.prOperador.AccessibleRole = Nothing
        Me.prOperador.AceitaAcentos = False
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
        Me.prOperador.LabelText = "Operador: "
        Me.prOperador.LeftControl = 100
        Me.prOperador.Location = New System.Drawing.Point(12, 197)
        Me.prOperador.Mask = ""
        Me.prOperador.MaxLenght = CType(0, Long)
        Me.prOperador.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prOperador.Multiline = False
        Me.prOperador.Name = "prOperador"
        Me.prOperador.NoBorderReadOnly = False
        Me.prOperador.ReadOnly = False
        Me.prOperador.ReadOnly_ = False
        Me.prOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOperador.SelectedText = ""
        Me.prOperador.SelectionLength = 0
        Me.prOperador.SelectionStart = 0
        Me.prOperador.Size = New System.Drawing.Size(283, 20)
        Me.prOperador.SomenteMaiusculas = False
        Me.prOperador.TabelaAceitos = ""
        Me.prOperador.TabelaNaoAceitos = ""
        Me.prOperador.TabIndex = 9
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOperador.UsarAceitosNaoAceitos = False
        Me.prOperador.UseWaitCursor = Nothing
        '
        'prUltimaAlteracao
        '
        Me.prUltimaAlteracao.AccessibleRole = Nothing
        Me.prUltimaAlteracao.AceitaAcentos = False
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
        Me.prUltimaAlteracao.LabelText = "Última alteração: "
        Me.prUltimaAlteracao.LeftControl = 100
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 171)
        Me.prUltimaAlteracao.Mask = ""
        Me.prUltimaAlteracao.MaxLenght = CType(0, Long)
        Me.prUltimaAlteracao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prUltimaAlteracao.Multiline = False
        Me.prUltimaAlteracao.Name = "prUltimaAlteracao"
        Me.prUltimaAlteracao.NoBorderReadOnly = False
        Me.prUltimaAlteracao.ReadOnly = False
        Me.prUltimaAlteracao.ReadOnly_ = False
        Me.prUltimaAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUltimaAlteracao.SelectedText = ""
        Me.prUltimaAlteracao.SelectionLength = 0
        Me.prUltimaAlteracao.SelectionStart = 0
        Me.prUltimaAlteracao.Size = New System.Drawing.Size(283, 20)
        Me.prUltimaAlteracao.SomenteMaiusculas = False
        Me.prUltimaAlteracao.TabelaAceitos = ""
        Me.prUltimaAlteracao.TabelaNaoAceitos = ""
        Me.prUltimaAlteracao.TabIndex = 8
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        '
        'frmEvento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 228)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.grpExecAut)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.prEtapa)
        Me.Controls.Add(Me.prDescricao)
        Me.Controls.Add(Me.prCodigo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(504, 119)
        Me.Name = "frmEvento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo Evento"
        Me.grpExecAut.ResumeLayout(False)
        Me.grpExecAut.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prCodigo As JalsaRia.prTextBox
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prEtapa As JalsaRia.prCombo
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prSituacao As JalsaRia.prTextBox
    Friend WithEvents grpExecAut As System.Windows.Forms.GroupBox
    Friend WithEvents rbExecAutomaticaN As System.Windows.Forms.RadioButton
    Friend WithEvents rbExecAutomaticaS As System.Windows.Forms.RadioButton
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
End Class
