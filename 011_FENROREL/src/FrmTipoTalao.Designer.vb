<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTipoTalao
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTipoTalao))
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda()
        Me.txtQtdMaxDisp = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtQtdMinDisp = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtQtdAit = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtPrefixo = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtDescricao = New PRInfraStr.Controls.Gerais.prMask()
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox()
        Me.txtDataAlteracao = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtOperadorAlt = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtDataIncluisao = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtOperadorInc = New PRInfraStr.Controls.Gerais.prMask()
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
        Me.prOk.Location = New System.Drawing.Point(277, 221)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 6
        Me.prOk.ToolTipText = ""
        '
        'txtQtdMaxDisp
        '
        Me.txtQtdMaxDisp.AcceptsReturn = False
        Me.txtQtdMaxDisp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdMaxDisp.CaracteresAceitos = ""
        Me.txtQtdMaxDisp.CaracteresNaoAceitos = ""
        Me.txtQtdMaxDisp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtQtdMaxDisp.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMaxDisp.LabelText = "Qtd Máxima:"
        Me.txtQtdMaxDisp.LeftControl = 80
        Me.txtQtdMaxDisp.Location = New System.Drawing.Point(13, 117)
        Me.txtQtdMaxDisp.Mask = ""
        Me.txtQtdMaxDisp.MaxLength = 3
        Me.txtQtdMaxDisp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdMaxDisp.Multiline = False
        Me.txtQtdMaxDisp.Name = "txtQtdMaxDisp"
        Me.txtQtdMaxDisp.NoBorderReadOnly = False
        Me.txtQtdMaxDisp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdMaxDisp.ReadOnly = False
        Me.txtQtdMaxDisp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdMaxDisp.SelTextNoFoco = False
        Me.txtQtdMaxDisp.Size = New System.Drawing.Size(154, 20)
        Me.txtQtdMaxDisp.SomenteMaiusculas = True
        Me.txtQtdMaxDisp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtQtdMaxDisp.TabIndex = 4
        Me.txtQtdMaxDisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMaxDisp.TextMask = ""
        Me.txtQtdMaxDisp.Tipo = PRInfraStr.Controls.TipoDigitacao.NUMERO_INTEIRO
        Me.txtQtdMaxDisp.ToolTipText = ""
        '
        'txtQtdMinDisp
        '
        Me.txtQtdMinDisp.AcceptsReturn = False
        Me.txtQtdMinDisp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdMinDisp.CaracteresAceitos = ""
        Me.txtQtdMinDisp.CaracteresNaoAceitos = ""
        Me.txtQtdMinDisp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtQtdMinDisp.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMinDisp.LabelText = "Qtd Mínima:"
        Me.txtQtdMinDisp.LeftControl = 80
        Me.txtQtdMinDisp.Location = New System.Drawing.Point(12, 91)
        Me.txtQtdMinDisp.Mask = ""
        Me.txtQtdMinDisp.MaxLength = 3
        Me.txtQtdMinDisp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdMinDisp.Multiline = False
        Me.txtQtdMinDisp.Name = "txtQtdMinDisp"
        Me.txtQtdMinDisp.NoBorderReadOnly = False
        Me.txtQtdMinDisp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdMinDisp.ReadOnly = False
        Me.txtQtdMinDisp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdMinDisp.SelTextNoFoco = False
        Me.txtQtdMinDisp.Size = New System.Drawing.Size(155, 20)
        Me.txtQtdMinDisp.SomenteMaiusculas = True
        Me.txtQtdMinDisp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtQtdMinDisp.TabIndex = 3
        Me.txtQtdMinDisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdMinDisp.TextMask = ""
        Me.txtQtdMinDisp.Tipo = PRInfraStr.Controls.TipoDigitacao.NUMERO_INTEIRO
        Me.txtQtdMinDisp.ToolTipText = ""
        '
        'txtQtdAit
        '
        Me.txtQtdAit.AcceptsReturn = False
        Me.txtQtdAit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdAit.CaracteresAceitos = ""
        Me.txtQtdAit.CaracteresNaoAceitos = ""
        Me.txtQtdAit.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtQtdAit.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAit.LabelText = "Qtd AIT:"
        Me.txtQtdAit.LeftControl = 80
        Me.txtQtdAit.Location = New System.Drawing.Point(13, 65)
        Me.txtQtdAit.Mask = ""
        Me.txtQtdAit.MaxLength = 3
        Me.txtQtdAit.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdAit.Multiline = False
        Me.txtQtdAit.Name = "txtQtdAit"
        Me.txtQtdAit.NoBorderReadOnly = False
        Me.txtQtdAit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtQtdAit.ReadOnly = False
        Me.txtQtdAit.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdAit.SelTextNoFoco = False
        Me.txtQtdAit.Size = New System.Drawing.Size(154, 20)
        Me.txtQtdAit.SomenteMaiusculas = True
        Me.txtQtdAit.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtQtdAit.TabIndex = 2
        Me.txtQtdAit.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtQtdAit.TextMask = ""
        Me.txtQtdAit.Tipo = PRInfraStr.Controls.TipoDigitacao.NUMERO_INTEIRO
        Me.txtQtdAit.ToolTipText = ""
        '
        'txtPrefixo
        '
        Me.txtPrefixo.AcceptsReturn = False
        Me.txtPrefixo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrefixo.CaracteresAceitos = ""
        Me.txtPrefixo.CaracteresNaoAceitos = ""
        Me.txtPrefixo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPrefixo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPrefixo.LabelText = "Prefixo:"
        Me.txtPrefixo.LeftControl = 80
        Me.txtPrefixo.Location = New System.Drawing.Point(13, 39)
        Me.txtPrefixo.Mask = ""
        Me.txtPrefixo.MaxLength = 2
        Me.txtPrefixo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPrefixo.Multiline = False
        Me.txtPrefixo.Name = "txtPrefixo"
        Me.txtPrefixo.NoBorderReadOnly = False
        Me.txtPrefixo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPrefixo.ReadOnly = False
        Me.txtPrefixo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPrefixo.SelTextNoFoco = False
        Me.txtPrefixo.Size = New System.Drawing.Size(154, 20)
        Me.txtPrefixo.SomenteMaiusculas = True
        Me.txtPrefixo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtPrefixo.TabIndex = 1
        Me.txtPrefixo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPrefixo.TextMask = ""
        Me.txtPrefixo.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
        Me.txtPrefixo.ToolTipText = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AcceptsReturn = False
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.CaracteresAceitos = ""
        Me.txtDescricao.CaracteresNaoAceitos = ""
        Me.txtDescricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDescricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.Location = New System.Drawing.Point(13, 13)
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
        Me.txtDescricao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtDescricao.TabIndex = 0
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.TextMask = ""
        Me.txtDescricao.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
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
        Me.pnlCamposControle.Location = New System.Drawing.Point(3, 143)
        Me.pnlCamposControle.Name = "pnlCamposControle"
        Me.pnlCamposControle.Size = New System.Drawing.Size(512, 74)
        Me.pnlCamposControle.TabIndex = 5
        Me.pnlCamposControle.TabStop = False
        Me.pnlCamposControle.Text = "Campos de Controle"
        '
        'txtDataAlteracao
        '
        Me.txtDataAlteracao.AcceptsReturn = False
        Me.txtDataAlteracao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataAlteracao.CaracteresAceitos = ""
        Me.txtDataAlteracao.CaracteresNaoAceitos = ""
        Me.txtDataAlteracao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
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
        Me.txtDataAlteracao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtDataAlteracao.TabIndex = 3
        Me.txtDataAlteracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataAlteracao.TextMask = ""
        Me.txtDataAlteracao.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
        Me.txtDataAlteracao.ToolTipText = ""
        '
        'txtOperadorAlt
        '
        Me.txtOperadorAlt.AcceptsReturn = False
        Me.txtOperadorAlt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorAlt.CaracteresAceitos = ""
        Me.txtOperadorAlt.CaracteresNaoAceitos = ""
        Me.txtOperadorAlt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtOperadorAlt.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.LabelText = "Operador Alteração:"
        Me.txtOperadorAlt.LeftControl = 100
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
        Me.txtOperadorAlt.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtOperadorAlt.TabIndex = 2
        Me.txtOperadorAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.TextMask = ""
        Me.txtOperadorAlt.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
        Me.txtOperadorAlt.ToolTipText = ""
        '
        'txtDataIncluisao
        '
        Me.txtDataIncluisao.AcceptsReturn = False
        Me.txtDataIncluisao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataIncluisao.CaracteresAceitos = ""
        Me.txtDataIncluisao.CaracteresNaoAceitos = ""
        Me.txtDataIncluisao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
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
        Me.txtDataIncluisao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtDataIncluisao.TabIndex = 1
        Me.txtDataIncluisao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataIncluisao.TextMask = ""
        Me.txtDataIncluisao.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
        Me.txtDataIncluisao.ToolTipText = ""
        '
        'txtOperadorInc
        '
        Me.txtOperadorInc.AcceptsReturn = False
        Me.txtOperadorInc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorInc.CaracteresAceitos = ""
        Me.txtOperadorInc.CaracteresNaoAceitos = ""
        Me.txtOperadorInc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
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
        Me.txtOperadorInc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtOperadorInc.TabIndex = 0
        Me.txtOperadorInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorInc.TextMask = ""
        Me.txtOperadorInc.Tipo = PRInfraStr.Controls.TipoDigitacao.TEXTO_LIVRE
        Me.txtOperadorInc.ToolTipText = ""
        '
        'FrmTipoTalao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 251)
        Me.Controls.Add(Me.pnlCamposControle)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.txtQtdMaxDisp)
        Me.Controls.Add(Me.txtQtdMinDisp)
        Me.Controls.Add(Me.txtQtdAit)
        Me.Controls.Add(Me.txtPrefixo)
        Me.Controls.Add(Me.txtDescricao)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(534, 287)
        Me.Name = "FrmTipoTalao"
        Me.Text = "Tipo de Talão"
        Me.pnlCamposControle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDescricao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtPrefixo As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtQtdAit As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtQtdMinDisp As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtQtdMaxDisp As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataAlteracao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtOperadorAlt As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDataIncluisao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtOperadorInc As PRInfraStr.Controls.Gerais.prMask
End Class
