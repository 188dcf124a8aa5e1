<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlegacao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlegacao))
        Me.prAlegacao = New JalsaRia.prTextBox()
        Me.prResumo = New JalsaRia.prTextBox()
        Me.prParecer = New JalsaRia.prTextBox()
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.prUltimaAlteracao = New JalsaRia.prTextBox()
        Me.prOperador = New JalsaRia.prTextBox()
        Me.SuspendLayout()
        '
        'prAlegacao
        '
        Me.prAlegacao.AccessibleRole = Nothing
        Me.prAlegacao.AceitaAcentos = True
        Me.prAlegacao.AutoCompleteMask = False
        Me.prAlegacao.AutoScrollMargin = Nothing
        Me.prAlegacao.AutoScrollMinSize = Nothing
        Me.prAlegacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAlegacao.BackColor = System.Drawing.Color.Transparent
        Me.prAlegacao.BackgroundImage = Nothing
        Me.prAlegacao.BackgroundImageLayout = Nothing
        Me.prAlegacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAlegacao.BorderStyle = Nothing
        Me.prAlegacao.CausesValidation = Nothing
        Me.prAlegacao.ComMascara = False
        Me.prAlegacao.LabelText = "Alegação:"
        Me.prAlegacao.LeftControl = 60
        Me.prAlegacao.LimpaQuandoZero = True
        Me.prAlegacao.Location = New System.Drawing.Point(12, 12)
        Me.prAlegacao.Mask = ""
        Me.prAlegacao.MaxLenght = 800
        Me.prAlegacao.MaxLength = 800
        Me.prAlegacao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prAlegacao.Multiline = True
        Me.prAlegacao.Name = "prAlegacao"
        Me.prAlegacao.NoBorderReadOnly = True
        Me.prAlegacao.ReadOnly = False
        Me.prAlegacao.ReadOnly_ = False
        Me.prAlegacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prAlegacao.SelectedText = ""
        Me.prAlegacao.SelectionLength = 0
        Me.prAlegacao.SelectionStart = 0
        Me.prAlegacao.Size = New System.Drawing.Size(388, 47)
        Me.prAlegacao.SomenteMaiusculas = False
        Me.prAlegacao.TabelaAceitos = ""
        Me.prAlegacao.TabelaNaoAceitos = ""
        Me.prAlegacao.TabIndex = 0
        Me.prAlegacao.TextValor = 0.0R
        Me.prAlegacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAlegacao.UsarAceitosNaoAceitos = False
        Me.prAlegacao.UseWaitCursor = Nothing
        Me.prAlegacao.VlrMaxDecimais = CType(0, Short)
        Me.prAlegacao.VlrMaxTamanho = CType(0, Short)
        '
        'prResumo
        '
        Me.prResumo.AccessibleRole = Nothing
        Me.prResumo.AceitaAcentos = False
        Me.prResumo.AutoCompleteMask = False
        Me.prResumo.AutoScrollMargin = Nothing
        Me.prResumo.AutoScrollMinSize = Nothing
        Me.prResumo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prResumo.BackColor = System.Drawing.Color.Transparent
        Me.prResumo.BackgroundImage = Nothing
        Me.prResumo.BackgroundImageLayout = Nothing
        Me.prResumo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prResumo.BorderStyle = Nothing
        Me.prResumo.CausesValidation = Nothing
        Me.prResumo.ComMascara = False
        Me.prResumo.LabelText = "Resumo:"
        Me.prResumo.LeftControl = 60
        Me.prResumo.LimpaQuandoZero = True
        Me.prResumo.Location = New System.Drawing.Point(12, 65)
        Me.prResumo.Mask = ""
        Me.prResumo.MaxLenght = 50
        Me.prResumo.MaxLength = 50
        Me.prResumo.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prResumo.Multiline = False
        Me.prResumo.Name = "prResumo"
        Me.prResumo.NoBorderReadOnly = True
        Me.prResumo.ReadOnly = False
        Me.prResumo.ReadOnly_ = False
        Me.prResumo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prResumo.SelectedText = ""
        Me.prResumo.SelectionLength = 0
        Me.prResumo.SelectionStart = 0
        Me.prResumo.Size = New System.Drawing.Size(388, 20)
        Me.prResumo.SomenteMaiusculas = False
        Me.prResumo.TabelaAceitos = ""
        Me.prResumo.TabelaNaoAceitos = ""
        Me.prResumo.TabIndex = 1
        Me.prResumo.TextValor = 0.0R
        Me.prResumo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prResumo.UsarAceitosNaoAceitos = False
        Me.prResumo.UseWaitCursor = Nothing
        Me.prResumo.VlrMaxDecimais = CType(0, Short)
        Me.prResumo.VlrMaxTamanho = CType(0, Short)
        '
        'prParecer
        '
        Me.prParecer.AccessibleRole = Nothing
        Me.prParecer.AceitaAcentos = True
        Me.prParecer.AutoCompleteMask = False
        Me.prParecer.AutoScrollMargin = Nothing
        Me.prParecer.AutoScrollMinSize = Nothing
        Me.prParecer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prParecer.BackColor = System.Drawing.Color.Transparent
        Me.prParecer.BackgroundImage = Nothing
        Me.prParecer.BackgroundImageLayout = Nothing
        Me.prParecer.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prParecer.BorderStyle = Nothing
        Me.prParecer.CausesValidation = Nothing
        Me.prParecer.ComMascara = False
        Me.prParecer.LabelText = "Parecer:"
        Me.prParecer.LeftControl = 60
        Me.prParecer.LimpaQuandoZero = True
        Me.prParecer.Location = New System.Drawing.Point(12, 91)
        Me.prParecer.Mask = ""
        Me.prParecer.MaxLenght = 1200
        Me.prParecer.MaxLength = 1200
        Me.prParecer.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prParecer.Multiline = True
        Me.prParecer.Name = "prParecer"
        Me.prParecer.NoBorderReadOnly = False
        Me.prParecer.ReadOnly = False
        Me.prParecer.ReadOnly_ = False
        Me.prParecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.prParecer.SelectedText = ""
        Me.prParecer.SelectionLength = 0
        Me.prParecer.SelectionStart = 0
        Me.prParecer.Size = New System.Drawing.Size(388, 50)
        Me.prParecer.SomenteMaiusculas = False
        Me.prParecer.TabelaAceitos = ""
        Me.prParecer.TabelaNaoAceitos = ""
        Me.prParecer.TabIndex = 2
        Me.prParecer.TextValor = 0.0R
        Me.prParecer.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prParecer.UsarAceitosNaoAceitos = False
        Me.prParecer.UseWaitCursor = Nothing
        Me.prParecer.VlrMaxDecimais = CType(0, Short)
        Me.prParecer.VlrMaxTamanho = CType(0, Short)
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(406, 12)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 3
        '
        'prUltimaAlteracao
        '
        Me.prUltimaAlteracao.AccessibleRole = Nothing
        Me.prUltimaAlteracao.AceitaAcentos = False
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
        Me.prUltimaAlteracao.LabelText = "Última alteração: "
        Me.prUltimaAlteracao.LeftControl = 100
        Me.prUltimaAlteracao.LimpaQuandoZero = True
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 147)
        Me.prUltimaAlteracao.Mask = ""
        Me.prUltimaAlteracao.MaxLenght = 0
        Me.prUltimaAlteracao.MaxLength = 0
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
        Me.prUltimaAlteracao.TabIndex = 4
        Me.prUltimaAlteracao.TextValor = 0.0R
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prUltimaAlteracao.UsarAceitosNaoAceitos = False
        Me.prUltimaAlteracao.UseWaitCursor = Nothing
        Me.prUltimaAlteracao.VlrMaxDecimais = CType(0, Short)
        Me.prUltimaAlteracao.VlrMaxTamanho = CType(0, Short)
        '
        'prOperador
        '
        Me.prOperador.AccessibleRole = Nothing
        Me.prOperador.AceitaAcentos = False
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
        Me.prOperador.LabelText = "Operador: "
        Me.prOperador.LeftControl = 100
        Me.prOperador.LimpaQuandoZero = True
        Me.prOperador.Location = New System.Drawing.Point(12, 173)
        Me.prOperador.Mask = ""
        Me.prOperador.MaxLenght = 0
        Me.prOperador.MaxLength = 0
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
        Me.prOperador.TabIndex = 5
        Me.prOperador.TextValor = 0.0R
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prOperador.UsarAceitosNaoAceitos = False
        Me.prOperador.UseWaitCursor = Nothing
        Me.prOperador.VlrMaxDecimais = CType(0, Short)
        Me.prOperador.VlrMaxTamanho = CType(0, Short)
        '
        'frmAlegacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 205)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.prParecer)
        Me.Controls.Add(Me.prResumo)
        Me.Controls.Add(Me.prAlegacao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlegacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Alegação"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prAlegacao As JalsaRia.prTextBox
    Friend WithEvents prResumo As JalsaRia.prTextBox
    Friend WithEvents prParecer As JalsaRia.prTextBox
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
End Class
