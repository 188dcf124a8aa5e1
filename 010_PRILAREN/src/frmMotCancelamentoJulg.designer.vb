<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMotCancelamentoJulg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMotCancelamentoJulg))
        Me.prOK = New JalsaRia.prOkCancelarAjuda
        Me.prSituacao = New JalsaRia.prTextBox
        Me.prDescricao = New JalsaRia.prTextBox
        Me.prOperador = New JalsaRia.prTextBox
        Me.prUltimaAlteracao = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'prOK
        '
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(443, 24)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(75, 81)
        Me.prOK.TabIndex = 1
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
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 60
        Me.prSituacao.Location = New System.Drawing.Point(12, 98)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLenght = 50
        Me.prSituacao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prSituacao.Multiline = True
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = False
        Me.prSituacao.ReadOnly = False
        Me.prSituacao.ReadOnly_ = False
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.Size = New System.Drawing.Size(155, 20)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.TabelaAceitos = ""
        Me.prSituacao.TabelaNaoAceitos = ""
        Me.prSituacao.TabIndex = 9
        Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacao.UsarAceitosNaoAceitos = False
        Me.prSituacao.UseWaitCursor = Nothing
        '
        'prDescricao
        '
        Me.prDescricao.AccessibleRole = Nothing
        Me.prDescricao.AceitaAcentos = False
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
        Me.prDescricao.Location = New System.Drawing.Point(12, 24)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = 30
        Me.prDescricao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDescricao.Multiline = True
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = False
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prDescricao.Size = New System.Drawing.Size(402, 68)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = ""
        Me.prDescricao.TabIndex = 8
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = False
        Me.prDescricao.UseWaitCursor = Nothing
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
        Me.prOperador.Location = New System.Drawing.Point(12, 149)
        Me.prOperador.Mask = ""
        Me.prOperador.MaxLenght = 0
        Me.prOperador.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prOperador.Multiline = False
        Me.prOperador.Name = "prOperador"
        Me.prOperador.NoBorderReadOnly = False
        Me.prOperador.ReadOnly = False
        Me.prOperador.ReadOnly_ = False
        Me.prOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prOperador.Size = New System.Drawing.Size(283, 20)
        Me.prOperador.SomenteMaiusculas = False
        Me.prOperador.TabelaAceitos = ""
        Me.prOperador.TabelaNaoAceitos = ""
        Me.prOperador.TabIndex = 13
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
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 123)
        Me.prUltimaAlteracao.Mask = ""
        Me.prUltimaAlteracao.MaxLenght = 0
        Me.prUltimaAlteracao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prUltimaAlteracao.Multiline = False
        Me.prUltimaAlteracao.Name = "prUltimaAlteracao"
        Me.prUltimaAlteracao.NoBorderReadOnly = False
        Me.prUltimaAlteracao.ReadOnly = False
        Me.prUltimaAlteracao.ReadOnly_ = False
        Me.prUltimaAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prUltimaAlteracao.Size = New System.Drawing.Size(283, 20)
        Me.prUltimaAlteracao.SomenteMaiusculas = False
        Me.prUltimaAlteracao.TabelaAceitos = ""
        Me.prUltimaAlteracao.TabelaNaoAceitos = ""
        Me.prUltimaAlteracao.TabIndex = 12
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        '
        'frmMotCancelamentoJulg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 181)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.prDescricao)
        Me.Controls.Add(Me.prOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMotCancelamentoJulg"
        Me.Text = "Motivo de Cancelamento Julgamento"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOK As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prSituacao As JalsaRia.prTextBox
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
End Class
