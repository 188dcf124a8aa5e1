<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEtapa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEtapa))
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prOperador = New JalsaRia.prTextBox
        Me.prUltimaAlteracao = New JalsaRia.prTextBox
        Me.prDescricao = New JalsaRia.prTextBox
        Me.prCodigo = New JalsaRia.prTextBox
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(440, 12)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 2
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prOperador)
        Me.PrFrame1.Controls.Add(Me.prUltimaAlteracao)
        Me.PrFrame1.Controls.Add(Me.prDescricao)
        Me.PrFrame1.Controls.Add(Me.prCodigo)
        Me.PrFrame1.Location = New System.Drawing.Point(12, 12)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(422, 120)
        Me.PrFrame1.TabIndex = 3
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
        Me.prOperador.Location = New System.Drawing.Point(12, 93)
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
        Me.prOperador.TabIndex = 7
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
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 67)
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
        Me.prUltimaAlteracao.TabIndex = 6
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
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
        Me.prDescricao.Location = New System.Drawing.Point(12, 41)
        Me.prDescricao.Mask = ""
        Me.prDescricao.MaxLenght = 50
        Me.prDescricao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDescricao.Multiline = False
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.NoBorderReadOnly = False
        Me.prDescricao.ReadOnly = False
        Me.prDescricao.ReadOnly_ = False
        Me.prDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDescricao.Size = New System.Drawing.Size(397, 20)
        Me.prDescricao.SomenteMaiusculas = False
        Me.prDescricao.TabelaAceitos = ""
        Me.prDescricao.TabelaNaoAceitos = """'"
        Me.prDescricao.TabIndex = 1
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDescricao.UsarAceitosNaoAceitos = True
        Me.prDescricao.UseWaitCursor = Nothing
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
        Me.prCodigo.Location = New System.Drawing.Point(12, 15)
        Me.prCodigo.Mask = ""
        Me.prCodigo.MaxLenght = 6
        Me.prCodigo.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prCodigo.Multiline = False
        Me.prCodigo.Name = "prCodigo"
        Me.prCodigo.NoBorderReadOnly = False
        Me.prCodigo.ReadOnly = False
        Me.prCodigo.ReadOnly_ = False
        Me.prCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodigo.Size = New System.Drawing.Size(178, 20)
        Me.prCodigo.SomenteMaiusculas = False
        Me.prCodigo.TabelaAceitos = ""
        Me.prCodigo.TabelaNaoAceitos = ""
        Me.prCodigo.TabIndex = 0
        Me.prCodigo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodigo.UsarAceitosNaoAceitos = False
        Me.prCodigo.UseWaitCursor = Nothing
        '
        'frmEtapa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 139)
        Me.Controls.Add(Me.PrFrame1)
        Me.Controls.Add(Me.prOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(504, 119)
        Me.Name = "frmEtapa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Etapa"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prCodigo As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
End Class
