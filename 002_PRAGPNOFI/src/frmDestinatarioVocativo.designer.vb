<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDestinatarioVocativo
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
        Me.prDestinatario = New JalsaRia.prTextBox()
        Me.prVocativo = New JalsaRia.prTextBox()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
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
        Me.prSituacao.TabIndex = 69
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
        Me.prOperador.TabIndex = 68
        Me.prOperador.TextValor = 0.0R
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
        Me.prUltimaAlteracao.TabIndex = 67
        Me.prUltimaAlteracao.TextValor = 0.0R
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        Me.prUltimaAlteracao.VlrMaxDecimais = CType(0, Short)
        Me.prUltimaAlteracao.VlrMaxTamanho = CType(0, Short)
        '
        'prDestinatario
        '
        Me.prDestinatario.AccessibleRole = Nothing
        Me.prDestinatario.AceitaAcentos = True
        Me.prDestinatario.AutoCompleteMask = False
        Me.prDestinatario.AutoScrollMargin = Nothing
        Me.prDestinatario.AutoScrollMinSize = Nothing
        Me.prDestinatario.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDestinatario.BackColor = System.Drawing.Color.Transparent
        Me.prDestinatario.BackgroundImage = Nothing
        Me.prDestinatario.BackgroundImageLayout = Nothing
        Me.prDestinatario.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDestinatario.BorderStyle = Nothing
        Me.prDestinatario.CausesValidation = Nothing
        Me.prDestinatario.ComMascara = False
        Me.prDestinatario.LabelText = "Destinatário:"
        Me.prDestinatario.LeftControl = 100
        Me.prDestinatario.LimpaQuandoZero = True
        Me.prDestinatario.Location = New System.Drawing.Point(12, 38)
        Me.prDestinatario.Mask = ""
        Me.prDestinatario.MaxLenght = 100
        Me.prDestinatario.MaxLength = 100
        Me.prDestinatario.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDestinatario.Multiline = True
        Me.prDestinatario.Name = "prDestinatario"
        Me.prDestinatario.NoBorderReadOnly = False
        Me.prDestinatario.ReadOnly = False
        Me.prDestinatario.ReadOnly_ = False
        Me.prDestinatario.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDestinatario.SelectedText = ""
        Me.prDestinatario.SelectionLength = 0
        Me.prDestinatario.SelectionStart = 0
        Me.prDestinatario.Size = New System.Drawing.Size(439, 51)
        Me.prDestinatario.SomenteMaiusculas = False
        Me.prDestinatario.TabelaAceitos = ""
        Me.prDestinatario.TabelaNaoAceitos = ""
        Me.prDestinatario.TabIndex = 66
        Me.prDestinatario.TextValor = 0.0R
        Me.prDestinatario.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDestinatario.UsarAceitosNaoAceitos = False
        Me.prDestinatario.UseWaitCursor = Nothing
        Me.prDestinatario.VlrMaxDecimais = CType(0, Short)
        Me.prDestinatario.VlrMaxTamanho = CType(0, Short)
        '
        'prVocativo
        '
        Me.prVocativo.AccessibleRole = Nothing
        Me.prVocativo.AceitaAcentos = True
        Me.prVocativo.AutoCompleteMask = False
        Me.prVocativo.AutoScrollMargin = Nothing
        Me.prVocativo.AutoScrollMinSize = Nothing
        Me.prVocativo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prVocativo.BackColor = System.Drawing.Color.Transparent
        Me.prVocativo.BackgroundImage = Nothing
        Me.prVocativo.BackgroundImageLayout = Nothing
        Me.prVocativo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prVocativo.BorderStyle = Nothing
        Me.prVocativo.CausesValidation = Nothing
        Me.prVocativo.ComMascara = False
        Me.prVocativo.LabelText = "Vocativo:"
        Me.prVocativo.LeftControl = 100
        Me.prVocativo.LimpaQuandoZero = True
        Me.prVocativo.Location = New System.Drawing.Point(12, 12)
        Me.prVocativo.Mask = ""
        Me.prVocativo.MaxLenght = 50
        Me.prVocativo.MaxLength = 50
        Me.prVocativo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prVocativo.Multiline = False
        Me.prVocativo.Name = "prVocativo"
        Me.prVocativo.NoBorderReadOnly = False
        Me.prVocativo.ReadOnly = False
        Me.prVocativo.ReadOnly_ = False
        Me.prVocativo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prVocativo.SelectedText = ""
        Me.prVocativo.SelectionLength = 0
        Me.prVocativo.SelectionStart = 0
        Me.prVocativo.Size = New System.Drawing.Size(439, 20)
        Me.prVocativo.SomenteMaiusculas = False
        Me.prVocativo.TabelaAceitos = ""
        Me.prVocativo.TabelaNaoAceitos = ""
        Me.prVocativo.TabIndex = 65
        Me.prVocativo.TextValor = 0.0R
        Me.prVocativo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prVocativo.UsarAceitosNaoAceitos = False
        Me.prVocativo.UseWaitCursor = Nothing
        Me.prVocativo.VlrMaxDecimais = CType(0, Short)
        Me.prVocativo.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(457, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 70
        '
        'frmDestinatarioVocativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 176)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.prDestinatario)
        Me.Controls.Add(Me.prVocativo)
        Me.Name = "frmDestinatarioVocativo"
        Me.Text = "Destinatário Vocativo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prSituacao As JalsaRia.prCombo
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prDestinatario As JalsaRia.prTextBox
    Friend WithEvents prVocativo As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
