<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConciliacaoEtapas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConciliacaoEtapas))
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.gbDados = New System.Windows.Forms.GroupBox()
        Me.prCodBcaUF = New JalsaRia.prTextBox()
        Me.prCodBcaRS = New JalsaRia.prTextBox()
        Me.prUF = New JalsaRia.prUF()
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(227, 14)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(80, 87)
        Me.prOk.TabIndex = 1
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.prCodBcaUF)
        Me.gbDados.Controls.Add(Me.prCodBcaRS)
        Me.gbDados.Controls.Add(Me.prUF)
        Me.gbDados.Location = New System.Drawing.Point(12, 9)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(209, 105)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'prCodBcaUF
        '
        Me.prCodBcaUF.AccessibleRole = Nothing
        Me.prCodBcaUF.AceitaAcentos = True
        Me.prCodBcaUF.AutoCompleteMask = False
        Me.prCodBcaUF.AutoScrollMargin = Nothing
        Me.prCodBcaUF.AutoScrollMinSize = Nothing
        Me.prCodBcaUF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodBcaUF.BackColor = System.Drawing.Color.Transparent
        Me.prCodBcaUF.BackgroundImage = Nothing
        Me.prCodBcaUF.BackgroundImageLayout = Nothing
        Me.prCodBcaUF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodBcaUF.BorderStyle = Nothing
        Me.prCodBcaUF.CausesValidation = Nothing
        Me.prCodBcaUF.ComMascara = False
        Me.prCodBcaUF.LabelText = "Cód. Etapa BCA UF:"
        Me.prCodBcaUF.LeftControl = 110
        Me.prCodBcaUF.LimpaQuandoZero = True
        Me.prCodBcaUF.Location = New System.Drawing.Point(6, 72)
        Me.prCodBcaUF.Mask = ""
        Me.prCodBcaUF.MaxLenght = 6
        Me.prCodBcaUF.MaxLength = 6
        Me.prCodBcaUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodBcaUF.Multiline = False
        Me.prCodBcaUF.Name = "prCodBcaUF"
        Me.prCodBcaUF.NoBorderReadOnly = False
        Me.prCodBcaUF.ReadOnly = False
        Me.prCodBcaUF.ReadOnly_ = False
        Me.prCodBcaUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodBcaUF.SelectedText = ""
        Me.prCodBcaUF.SelectionLength = 0
        Me.prCodBcaUF.SelectionStart = 0
        Me.prCodBcaUF.Size = New System.Drawing.Size(190, 20)
        Me.prCodBcaUF.SomenteMaiusculas = True
        Me.prCodBcaUF.TabelaAceitos = ""
        Me.prCodBcaUF.TabelaNaoAceitos = ""
        Me.prCodBcaUF.TabIndex = 2
        Me.prCodBcaUF.TextValor = 0R
        Me.prCodBcaUF.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodBcaUF.UsarAceitosNaoAceitos = False
        Me.prCodBcaUF.UseWaitCursor = Nothing
        Me.prCodBcaUF.VlrMaxDecimais = CType(0, Short)
        Me.prCodBcaUF.VlrMaxTamanho = CType(0, Short)
        '
        'prCodBcaRS
        '
        Me.prCodBcaRS.AccessibleRole = Nothing
        Me.prCodBcaRS.AceitaAcentos = True
        Me.prCodBcaRS.AutoCompleteMask = False
        Me.prCodBcaRS.AutoScrollMargin = Nothing
        Me.prCodBcaRS.AutoScrollMinSize = Nothing
        Me.prCodBcaRS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodBcaRS.BackColor = System.Drawing.Color.Transparent
        Me.prCodBcaRS.BackgroundImage = Nothing
        Me.prCodBcaRS.BackgroundImageLayout = Nothing
        Me.prCodBcaRS.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodBcaRS.BorderStyle = Nothing
        Me.prCodBcaRS.CausesValidation = Nothing
        Me.prCodBcaRS.ComMascara = False
        Me.prCodBcaRS.LabelText = "Cód. Etapa BCA RS:"
        Me.prCodBcaRS.LeftControl = 110
        Me.prCodBcaRS.LimpaQuandoZero = True
        Me.prCodBcaRS.Location = New System.Drawing.Point(6, 46)
        Me.prCodBcaRS.Mask = ""
        Me.prCodBcaRS.MaxLenght = 6
        Me.prCodBcaRS.MaxLength = 6
        Me.prCodBcaRS.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodBcaRS.Multiline = False
        Me.prCodBcaRS.Name = "prCodBcaRS"
        Me.prCodBcaRS.NoBorderReadOnly = False
        Me.prCodBcaRS.ReadOnly = False
        Me.prCodBcaRS.ReadOnly_ = False
        Me.prCodBcaRS.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodBcaRS.SelectedText = ""
        Me.prCodBcaRS.SelectionLength = 0
        Me.prCodBcaRS.SelectionStart = 0
        Me.prCodBcaRS.Size = New System.Drawing.Size(190, 20)
        Me.prCodBcaRS.SomenteMaiusculas = True
        Me.prCodBcaRS.TabelaAceitos = ""
        Me.prCodBcaRS.TabelaNaoAceitos = ""
        Me.prCodBcaRS.TabIndex = 1
        Me.prCodBcaRS.TextValor = 0R
        Me.prCodBcaRS.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodBcaRS.UsarAceitosNaoAceitos = False
        Me.prCodBcaRS.UseWaitCursor = Nothing
        Me.prCodBcaRS.VlrMaxDecimais = CType(0, Short)
        Me.prCodBcaRS.VlrMaxTamanho = CType(0, Short)
        '
        'prUF
        '
        Me.prUF.BackColor = System.Drawing.Color.Transparent
        Me.prUF.LabelText = "UF:"
        Me.prUF.LeftControl = 110
        Me.prUF.Location = New System.Drawing.Point(6, 19)
        Me.prUF.MaximumSize = New System.Drawing.Size(0, 21)
        Me.prUF.MinimumSize = New System.Drawing.Size(80, 21)
        Me.prUF.MostrarUfEstrangeira = False
        Me.prUF.MostrarUFsRENAINF = False
        Me.prUF.Name = "prUF"
        Me.prUF.ReadOnly = False
        Me.prUF.ReadOnly_ = False
        Me.prUF.Size = New System.Drawing.Size(165, 21)
        Me.prUF.TabIndex = 0
        Me.prUF.Value = ""
        '
        'frmConciliacaoEtapas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 126)
        Me.Controls.Add(Me.gbDados)
        Me.Controls.Add(Me.prOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConciliacaoEtapas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Conciliação de Etapa BCA"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents prCodBcaUF As JalsaRia.prTextBox
    Friend WithEvents prCodBcaRS As JalsaRia.prTextBox
    Friend WithEvents prUF As JalsaRia.prUF
End Class
