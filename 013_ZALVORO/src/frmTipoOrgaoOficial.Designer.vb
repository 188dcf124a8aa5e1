<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoOrgaoOficial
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
        Me.prSigla = New JalsaRia.prTextBox()
        Me.prDescricao = New JalsaRia.prTextBox()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.prUltimaAlteracao = New JalsaRia.prTextBox()
        Me.prOperador = New JalsaRia.prTextBox()
        Me.prSituacao = New JalsaRia.prCombo()
        Me.SuspendLayout()
        '
        'prSigla
        '
        Me.prSigla.AccessibleRole = Nothing
        Me.prSigla.AceitaAcentos = True
        Me.prSigla.AutoCompleteMask = False
        Me.prSigla.AutoScrollMargin = Nothing
        Me.prSigla.AutoScrollMinSize = Nothing
        Me.prSigla.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prSigla.BackColor = System.Drawing.Color.Transparent
        Me.prSigla.BackgroundImage = Nothing
        Me.prSigla.BackgroundImageLayout = Nothing
        Me.prSigla.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSigla.BorderStyle = Nothing
        Me.prSigla.CausesValidation = Nothing
        Me.prSigla.ComMascara = False
        Me.prSigla.LabelText = "Sigla Tipo Órgão Oficial: "
        Me.prSigla.LeftControl = 150
        Me.prSigla.LimpaQuandoZero = True
        Me.prSigla.Location = New System.Drawing.Point(12, 12)
        Me.prSigla.Mask = ""
        Me.prSigla.MaxLenght = 16
        Me.prSigla.MaxLength = 16
        Me.prSigla.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSigla.Multiline = False
        Me.prSigla.Name = "prSigla"
        Me.prSigla.NoBorderReadOnly = False
        Me.prSigla.ReadOnly = False
        Me.prSigla.ReadOnly_ = False
        Me.prSigla.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSigla.SelectedText = ""
        Me.prSigla.SelectionLength = 0
        Me.prSigla.SelectionStart = 0
        Me.prSigla.Size = New System.Drawing.Size(489, 20)
        Me.prSigla.SomenteMaiusculas = False
        Me.prSigla.TabelaAceitos = ""
        Me.prSigla.TabelaNaoAceitos = ""
        Me.prSigla.TabIndex = 58
        Me.prSigla.TextValor = 0
        Me.prSigla.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSigla.UsarAceitosNaoAceitos = False
        Me.prSigla.UseWaitCursor = Nothing
        Me.prSigla.VlrMaxDecimais = CType(0, Short)
        Me.prSigla.VlrMaxTamanho = CType(0, Short)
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
        Me.prDescricao.LabelText = "Descrição Tipo Órgão Oficial: "
        Me.prDescricao.LeftControl = 150
        Me.prDescricao.LimpaQuandoZero = True
        Me.prDescricao.Location = New System.Drawing.Point(12, 38)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = 50
        Me.prDescricao.MaxLength = 50
        Me.prDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDescricao.Multiline = True
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = False
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDescricao.SelectedText = ""
        Me.prDescricao.SelectionLength = 0
        Me.prDescricao.SelectionStart = 0
        Me.prDescricao.Size = New System.Drawing.Size(489, 51)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = ""
        Me.prDescricao.TabIndex = 59
        Me.prDescricao.TextValor = 0
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = False
        Me.prDescricao.UseWaitCursor = Nothing
        Me.prDescricao.VlrMaxDecimais = CType(0, Short)
        Me.prDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(519, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 60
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
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 121)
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
        Me.prUltimaAlteracao.TabIndex = 62
        Me.prUltimaAlteracao.TextValor = 0
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        Me.prUltimaAlteracao.VlrMaxDecimais = CType(0, Short)
        Me.prUltimaAlteracao.VlrMaxTamanho = CType(0, Short)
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
        Me.prOperador.Location = New System.Drawing.Point(12, 147)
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
        Me.prOperador.TabIndex = 63
        Me.prOperador.TextValor = 0
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOperador.UsarAceitosNaoAceitos = False
        Me.prOperador.UseWaitCursor = Nothing
        Me.prOperador.VlrMaxDecimais = CType(0, Short)
        Me.prOperador.VlrMaxTamanho = CType(0, Short)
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
        Me.prSituacao.Location = New System.Drawing.Point(12, 95)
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
        Me.prSituacao.TabIndex = 64
        Me.prSituacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prSituacao.UsarHistorico = False
        Me.prSituacao.Value = Nothing
        Me.prSituacao.ValueCol = 0
        Me.prSituacao.ValueMember = ""
        '
        'frmTipoOrgaoOficial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 182)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prDescricao)
        Me.Controls.Add(Me.prSigla)
        Me.Name = "frmTipoOrgaoOficial"
        Me.Text = "Novo/Editar Órgãos Oficiais"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prSigla As JalsaRia.prTextBox
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prSituacao As JalsaRia.prCombo
End Class
