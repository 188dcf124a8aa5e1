<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEmailConsulta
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
        Me.components = New System.ComponentModel.Container()
        Me.prRemetente = New JalsaRia.prTextBox()
        Me.prPara = New JalsaRia.prTextBox()
        Me.prCc = New JalsaRia.prTextBox()
        Me.prAssunto = New JalsaRia.prTextBox()
        Me.prDataEnvio = New JalsaRia.prTextBox()
        Me.prMensagem = New JalsaRia.prEditorRTF()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'prRemetente
        '
        Me.prRemetente.AccessibleRole = Nothing
        Me.prRemetente.AceitaAcentos = True
        Me.prRemetente.AutoCompleteMask = False
        Me.prRemetente.AutoScrollMargin = Nothing
        Me.prRemetente.AutoScrollMinSize = Nothing
        Me.prRemetente.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prRemetente.BackColor = System.Drawing.Color.Transparent
        Me.prRemetente.BackgroundImage = Nothing
        Me.prRemetente.BackgroundImageLayout = Nothing
        Me.prRemetente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prRemetente.BorderStyle = Nothing
        Me.prRemetente.CausesValidation = Nothing
        Me.prRemetente.ComMascara = False
        Me.prRemetente.LabelText = "Remetente: "
        Me.prRemetente.LeftControl = 80
        Me.prRemetente.LimpaQuandoZero = True
        Me.prRemetente.Location = New System.Drawing.Point(16, 47)
        Me.prRemetente.Mask = Nothing
        Me.prRemetente.MaxLenght = 0
        Me.prRemetente.MaxLength = 0
        Me.prRemetente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prRemetente.Multiline = False
        Me.prRemetente.Name = "prRemetente"
        Me.prRemetente.NoBorderReadOnly = False
        Me.prRemetente.ReadOnly = True
        Me.prRemetente.ReadOnly_ = True
        Me.prRemetente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prRemetente.SelectedText = ""
        Me.prRemetente.SelectionLength = 0
        Me.prRemetente.SelectionStart = 0
        Me.prRemetente.Size = New System.Drawing.Size(596, 20)
        Me.prRemetente.SomenteMaiusculas = False
        Me.prRemetente.TabelaAceitos = ""
        Me.prRemetente.TabelaNaoAceitos = ""
        Me.prRemetente.TabIndex = 0
        Me.prRemetente.TextValor = 0.0R
        Me.prRemetente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prRemetente.UsarAceitosNaoAceitos = False
        Me.prRemetente.UseWaitCursor = Nothing
        Me.prRemetente.VlrMaxDecimais = CType(0, Short)
        Me.prRemetente.VlrMaxTamanho = CType(0, Short)
        '
        'prPara
        '
        Me.prPara.AccessibleRole = Nothing
        Me.prPara.AceitaAcentos = True
        Me.prPara.AutoCompleteMask = False
        Me.prPara.AutoScrollMargin = Nothing
        Me.prPara.AutoScrollMinSize = Nothing
        Me.prPara.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPara.BackColor = System.Drawing.Color.Transparent
        Me.prPara.BackgroundImage = Nothing
        Me.prPara.BackgroundImageLayout = Nothing
        Me.prPara.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPara.BorderStyle = Nothing
        Me.prPara.CausesValidation = Nothing
        Me.prPara.ComMascara = False
        Me.prPara.LabelText = "Para: "
        Me.prPara.LeftControl = 80
        Me.prPara.LimpaQuandoZero = True
        Me.prPara.Location = New System.Drawing.Point(16, 73)
        Me.prPara.Mask = ""
        Me.prPara.MaxLenght = 0
        Me.prPara.MaxLength = 0
        Me.prPara.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPara.Multiline = False
        Me.prPara.Name = "prPara"
        Me.prPara.NoBorderReadOnly = False
        Me.prPara.ReadOnly = True
        Me.prPara.ReadOnly_ = True
        Me.prPara.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPara.SelectedText = ""
        Me.prPara.SelectionLength = 0
        Me.prPara.SelectionStart = 0
        Me.prPara.Size = New System.Drawing.Size(596, 20)
        Me.prPara.SomenteMaiusculas = False
        Me.prPara.TabelaAceitos = ""
        Me.prPara.TabelaNaoAceitos = ""
        Me.prPara.TabIndex = 1
        Me.prPara.TextValor = 0.0R
        Me.prPara.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPara.UsarAceitosNaoAceitos = False
        Me.prPara.UseWaitCursor = Nothing
        Me.prPara.VlrMaxDecimais = CType(0, Short)
        Me.prPara.VlrMaxTamanho = CType(0, Short)
        '
        'prCc
        '
        Me.prCc.AccessibleRole = Nothing
        Me.prCc.AceitaAcentos = True
        Me.prCc.AutoCompleteMask = False
        Me.prCc.AutoScrollMargin = Nothing
        Me.prCc.AutoScrollMinSize = Nothing
        Me.prCc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCc.BackColor = System.Drawing.Color.Transparent
        Me.prCc.BackgroundImage = Nothing
        Me.prCc.BackgroundImageLayout = Nothing
        Me.prCc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCc.BorderStyle = Nothing
        Me.prCc.CausesValidation = Nothing
        Me.prCc.ComMascara = False
        Me.prCc.LabelText = "CC:"
        Me.prCc.LeftControl = 80
        Me.prCc.LimpaQuandoZero = True
        Me.prCc.Location = New System.Drawing.Point(16, 99)
        Me.prCc.Mask = ""
        Me.prCc.MaxLenght = 0
        Me.prCc.MaxLength = 0
        Me.prCc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCc.Multiline = False
        Me.prCc.Name = "prCc"
        Me.prCc.NoBorderReadOnly = False
        Me.prCc.ReadOnly = True
        Me.prCc.ReadOnly_ = True
        Me.prCc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCc.SelectedText = ""
        Me.prCc.SelectionLength = 0
        Me.prCc.SelectionStart = 0
        Me.prCc.Size = New System.Drawing.Size(596, 20)
        Me.prCc.SomenteMaiusculas = False
        Me.prCc.TabelaAceitos = ""
        Me.prCc.TabelaNaoAceitos = ""
        Me.prCc.TabIndex = 2
        Me.prCc.TextValor = 0.0R
        Me.prCc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prCc.UsarAceitosNaoAceitos = False
        Me.prCc.UseWaitCursor = Nothing
        Me.prCc.VlrMaxDecimais = CType(0, Short)
        Me.prCc.VlrMaxTamanho = CType(0, Short)
        '
        'prAssunto
        '
        Me.prAssunto.AccessibleRole = Nothing
        Me.prAssunto.AceitaAcentos = True
        Me.prAssunto.AutoCompleteMask = False
        Me.prAssunto.AutoScrollMargin = Nothing
        Me.prAssunto.AutoScrollMinSize = Nothing
        Me.prAssunto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prAssunto.BackColor = System.Drawing.Color.Transparent
        Me.prAssunto.BackgroundImage = Nothing
        Me.prAssunto.BackgroundImageLayout = Nothing
        Me.prAssunto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAssunto.BorderStyle = Nothing
        Me.prAssunto.CausesValidation = Nothing
        Me.prAssunto.ComMascara = False
        Me.prAssunto.LabelText = "Assunto:"
        Me.prAssunto.LeftControl = 80
        Me.prAssunto.LimpaQuandoZero = True
        Me.prAssunto.Location = New System.Drawing.Point(16, 125)
        Me.prAssunto.Mask = ""
        Me.prAssunto.MaxLenght = 0
        Me.prAssunto.MaxLength = 0
        Me.prAssunto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAssunto.Multiline = False
        Me.prAssunto.Name = "prAssunto"
        Me.prAssunto.NoBorderReadOnly = False
        Me.prAssunto.ReadOnly = True
        Me.prAssunto.ReadOnly_ = True
        Me.prAssunto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAssunto.SelectedText = ""
        Me.prAssunto.SelectionLength = 0
        Me.prAssunto.SelectionStart = 0
        Me.prAssunto.Size = New System.Drawing.Size(596, 20)
        Me.prAssunto.SomenteMaiusculas = False
        Me.prAssunto.TabelaAceitos = ""
        Me.prAssunto.TabelaNaoAceitos = ""
        Me.prAssunto.TabIndex = 3
        Me.prAssunto.TextValor = 0.0R
        Me.prAssunto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prAssunto.UsarAceitosNaoAceitos = False
        Me.prAssunto.UseWaitCursor = Nothing
        Me.prAssunto.VlrMaxDecimais = CType(0, Short)
        Me.prAssunto.VlrMaxTamanho = CType(0, Short)
        '
        'prDataEnvio
        '
        Me.prDataEnvio.AccessibleRole = Nothing
        Me.prDataEnvio.AceitaAcentos = True
        Me.prDataEnvio.AutoCompleteMask = False
        Me.prDataEnvio.AutoScrollMargin = Nothing
        Me.prDataEnvio.AutoScrollMinSize = Nothing
        Me.prDataEnvio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataEnvio.BackColor = System.Drawing.Color.Transparent
        Me.prDataEnvio.BackgroundImage = Nothing
        Me.prDataEnvio.BackgroundImageLayout = Nothing
        Me.prDataEnvio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataEnvio.BorderStyle = Nothing
        Me.prDataEnvio.CausesValidation = Nothing
        Me.prDataEnvio.ComMascara = False
        Me.prDataEnvio.LabelText = "Data Envio:"
        Me.prDataEnvio.LeftControl = 80
        Me.prDataEnvio.LimpaQuandoZero = True
        Me.prDataEnvio.Location = New System.Drawing.Point(16, 21)
        Me.prDataEnvio.Mask = ""
        Me.prDataEnvio.MaxLenght = 0
        Me.prDataEnvio.MaxLength = 0
        Me.prDataEnvio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataEnvio.Multiline = False
        Me.prDataEnvio.Name = "prDataEnvio"
        Me.prDataEnvio.NoBorderReadOnly = False
        Me.prDataEnvio.ReadOnly = True
        Me.prDataEnvio.ReadOnly_ = True
        Me.prDataEnvio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataEnvio.SelectedText = ""
        Me.prDataEnvio.SelectionLength = 0
        Me.prDataEnvio.SelectionStart = 0
        Me.prDataEnvio.Size = New System.Drawing.Size(596, 20)
        Me.prDataEnvio.SomenteMaiusculas = False
        Me.prDataEnvio.TabelaAceitos = ""
        Me.prDataEnvio.TabelaNaoAceitos = ""
        Me.prDataEnvio.TabIndex = 4
        Me.prDataEnvio.TextValor = 0.0R
        Me.prDataEnvio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataEnvio.UsarAceitosNaoAceitos = False
        Me.prDataEnvio.UseWaitCursor = Nothing
        Me.prDataEnvio.VlrMaxDecimais = CType(0, Short)
        Me.prDataEnvio.VlrMaxTamanho = CType(0, Short)
        '
        'prMensagem
        '
        Me.prMensagem.FonteTexto = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prMensagem.FonteTextoVisible = False
        Me.prMensagem.Location = New System.Drawing.Point(95, 151)
        Me.prMensagem.MinimumSize = New System.Drawing.Size(397, 120)
        Me.prMensagem.Name = "prMensagem"
        Me.prMensagem.ReadOnly = True
        Me.prMensagem.ShowBarraControles = False
        Me.prMensagem.ShowBarraRodape = False
        Me.prMensagem.Size = New System.Drawing.Size(517, 245)
        Me.prMensagem.TabIndex = 21
        Me.prMensagem.TamanhoTotal = 0.0R
        '
        'lblMensagem
        '
        Me.lblMensagem.AutoSize = True
        Me.lblMensagem.Location = New System.Drawing.Point(13, 161)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(62, 13)
        Me.lblMensagem.TabIndex = 22
        Me.lblMensagem.Text = "Mensagem:"
        '
        'frmEmailConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblMensagem)
        Me.Controls.Add(Me.prMensagem)
        Me.Controls.Add(Me.prDataEnvio)
        Me.Controls.Add(Me.prAssunto)
        Me.Controls.Add(Me.prCc)
        Me.Controls.Add(Me.prPara)
        Me.Controls.Add(Me.prRemetente)
        Me.Name = "frmEmailConsulta"
        Me.Size = New System.Drawing.Size(643, 414)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prRemetente As JalsaRia.prTextBox
    Friend WithEvents prPara As JalsaRia.prTextBox
    Friend WithEvents prCc As JalsaRia.prTextBox
    Friend WithEvents prAssunto As JalsaRia.prTextBox
    Friend WithEvents prDataEnvio As JalsaRia.prTextBox
    Friend WithEvents prMensagem As JalsaRia.prEditorRTF
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
End Class
