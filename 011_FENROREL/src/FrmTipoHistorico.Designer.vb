<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoHistorico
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
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda
        Me.txtChInterna = New PRInfraStr.Controls.Gerais.prMask
        Me.txtDescricao = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox
        Me.txtDataAlteracao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtOperadorAlt = New PRInfraStr.Controls.Gerais.prMask
        Me.txtDataIncluisao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtOperadorInc = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlCamposControle.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = PRInfraStr.Util.Enumeradores.LarguraBotoes.Normal
        Me.prOk.Location = New System.Drawing.Point(290, 176)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 10
        Me.prOk.ToolTipText = ""
        '
        'txtChInterna
        '
        Me.txtChInterna.AcceptsReturn = False
        Me.txtChInterna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChInterna.CaracteresAceitos = ""
        Me.txtChInterna.CaracteresNaoAceitos = ""
        Me.txtChInterna.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtChInterna.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChInterna.LabelText = "Chave Interna:"
        Me.txtChInterna.LeftControl = 80
        Me.txtChInterna.Location = New System.Drawing.Point(12, 38)
        Me.txtChInterna.Mask = ""
        Me.txtChInterna.MaxLength = 15
        Me.txtChInterna.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChInterna.Multiline = False
        Me.txtChInterna.Name = "txtChInterna"
        Me.txtChInterna.NoBorderReadOnly = False
        Me.txtChInterna.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChInterna.ReadOnly = False
        Me.txtChInterna.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChInterna.SelTextNoFoco = False
        Me.txtChInterna.Size = New System.Drawing.Size(248, 20)
        Me.txtChInterna.SomenteMaiusculas = True
        Me.txtChInterna.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtChInterna.TabIndex = 8
        Me.txtChInterna.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChInterna.TextMask = ""
        Me.txtChInterna.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtChInterna.ToolTipText = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AcceptsReturn = False
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.CaracteresAceitos = ""
        Me.txtDescricao.CaracteresNaoAceitos = ""
        Me.txtDescricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDescricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.Location = New System.Drawing.Point(12, 12)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLength = 40
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelTextNoFoco = False
        Me.txtDescricao.Size = New System.Drawing.Size(420, 20)
        Me.txtDescricao.SomenteMaiusculas = True
        Me.txtDescricao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDescricao.TabIndex = 7
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.TextMask = ""
        Me.txtDescricao.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtDescricao.ToolTipText = ""
        '
        'pnlCamposControle
        '
        Me.pnlCamposControle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCamposControle.Controls.Add(Me.txtDataAlteracao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorAlt)
        Me.pnlCamposControle.Controls.Add(Me.txtDataIncluisao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorInc)
        Me.pnlCamposControle.Location = New System.Drawing.Point(5, 96)
        Me.pnlCamposControle.Name = "pnlCamposControle"
        Me.pnlCamposControle.Size = New System.Drawing.Size(523, 74)
        Me.pnlCamposControle.TabIndex = 11
        Me.pnlCamposControle.TabStop = False
        Me.pnlCamposControle.Text = "Campos de Controle"
        '
        'txtDataAlteracao
        '
        Me.txtDataAlteracao.AcceptsReturn = False
        Me.txtDataAlteracao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataAlteracao.CaracteresAceitos = ""
        Me.txtDataAlteracao.CaracteresNaoAceitos = ""
        Me.txtDataAlteracao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataAlteracao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataAlteracao.LabelText = "Data Alteração:"
        Me.txtDataAlteracao.LeftControl = 100
        Me.txtDataAlteracao.Location = New System.Drawing.Point(269, 45)
        Me.txtDataAlteracao.Mask = ""
        Me.txtDataAlteracao.MaxLength = 0
        Me.txtDataAlteracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataAlteracao.Multiline = False
        Me.txtDataAlteracao.Name = "txtDataAlteracao"
        Me.txtDataAlteracao.NoBorderReadOnly = True
        Me.txtDataAlteracao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataAlteracao.ReadOnly = True
        Me.txtDataAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataAlteracao.SelTextNoFoco = False
        Me.txtDataAlteracao.Size = New System.Drawing.Size(243, 20)
        Me.txtDataAlteracao.SomenteMaiusculas = True
        Me.txtDataAlteracao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDataAlteracao.TabIndex = 3
        Me.txtDataAlteracao.TabStop = False
        Me.txtDataAlteracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataAlteracao.TextMask = ""
        Me.txtDataAlteracao.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtDataAlteracao.ToolTipText = ""
        '
        'txtOperadorAlt
        '
        Me.txtOperadorAlt.AcceptsReturn = False
        Me.txtOperadorAlt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorAlt.CaracteresAceitos = ""
        Me.txtOperadorAlt.CaracteresNaoAceitos = ""
        Me.txtOperadorAlt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperadorAlt.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.LabelText = "Operador Alteração:"
        Me.txtOperadorAlt.LeftControl = 107
        Me.txtOperadorAlt.Location = New System.Drawing.Point(269, 19)
        Me.txtOperadorAlt.Mask = ""
        Me.txtOperadorAlt.MaxLength = 0
        Me.txtOperadorAlt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorAlt.Multiline = False
        Me.txtOperadorAlt.Name = "txtOperadorAlt"
        Me.txtOperadorAlt.NoBorderReadOnly = True
        Me.txtOperadorAlt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperadorAlt.ReadOnly = True
        Me.txtOperadorAlt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorAlt.SelTextNoFoco = False
        Me.txtOperadorAlt.Size = New System.Drawing.Size(243, 20)
        Me.txtOperadorAlt.SomenteMaiusculas = True
        Me.txtOperadorAlt.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtOperadorAlt.TabIndex = 2
        Me.txtOperadorAlt.TabStop = False
        Me.txtOperadorAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.TextMask = ""
        Me.txtOperadorAlt.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtOperadorAlt.ToolTipText = ""
        '
        'txtDataIncluisao
        '
        Me.txtDataIncluisao.AcceptsReturn = False
        Me.txtDataIncluisao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataIncluisao.CaracteresAceitos = ""
        Me.txtDataIncluisao.CaracteresNaoAceitos = ""
        Me.txtDataIncluisao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataIncluisao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataIncluisao.LabelText = "Data Inclusão:"
        Me.txtDataIncluisao.LeftControl = 100
        Me.txtDataIncluisao.Location = New System.Drawing.Point(13, 46)
        Me.txtDataIncluisao.Mask = ""
        Me.txtDataIncluisao.MaxLength = 0
        Me.txtDataIncluisao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataIncluisao.Multiline = False
        Me.txtDataIncluisao.Name = "txtDataIncluisao"
        Me.txtDataIncluisao.NoBorderReadOnly = True
        Me.txtDataIncluisao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataIncluisao.ReadOnly = True
        Me.txtDataIncluisao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataIncluisao.SelTextNoFoco = False
        Me.txtDataIncluisao.Size = New System.Drawing.Size(252, 20)
        Me.txtDataIncluisao.SomenteMaiusculas = True
        Me.txtDataIncluisao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDataIncluisao.TabIndex = 1
        Me.txtDataIncluisao.TabStop = False
        Me.txtDataIncluisao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataIncluisao.TextMask = ""
        Me.txtDataIncluisao.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtDataIncluisao.ToolTipText = ""
        '
        'txtOperadorInc
        '
        Me.txtOperadorInc.AcceptsReturn = False
        Me.txtOperadorInc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorInc.CaracteresAceitos = ""
        Me.txtOperadorInc.CaracteresNaoAceitos = ""
        Me.txtOperadorInc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperadorInc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorInc.LabelText = "Operador Inclusão:"
        Me.txtOperadorInc.LeftControl = 100
        Me.txtOperadorInc.Location = New System.Drawing.Point(13, 20)
        Me.txtOperadorInc.Mask = ""
        Me.txtOperadorInc.MaxLength = 0
        Me.txtOperadorInc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorInc.Multiline = False
        Me.txtOperadorInc.Name = "txtOperadorInc"
        Me.txtOperadorInc.NoBorderReadOnly = True
        Me.txtOperadorInc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperadorInc.ReadOnly = True
        Me.txtOperadorInc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorInc.SelTextNoFoco = False
        Me.txtOperadorInc.Size = New System.Drawing.Size(252, 20)
        Me.txtOperadorInc.SomenteMaiusculas = True
        Me.txtOperadorInc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtOperadorInc.TabIndex = 0
        Me.txtOperadorInc.TabStop = False
        Me.txtOperadorInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorInc.TextMask = ""
        Me.txtOperadorInc.Tipo = PRInfraStr.Controls.TipoDigitacao.String
        Me.txtOperadorInc.ToolTipText = ""
        '
        'FrmTipoHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 201)
        Me.Controls.Add(Me.pnlCamposControle)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.txtChInterna)
        Me.Controls.Add(Me.txtDescricao)
        Me.Name = "FrmTipoHistorico"
        Me.Text = "Tipo de Histórico"
        Me.pnlCamposControle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtChInterna As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDescricao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataAlteracao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtOperadorAlt As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDataIncluisao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtOperadorInc As PRInfraStr.Controls.Gerais.prMask

End Class
