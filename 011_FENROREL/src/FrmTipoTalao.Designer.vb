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
        Me.prOk = New JalsaRia.prOkCancelarAjuda()
        Me.txtQtdMaxDisp = New JalsaRia.prTextBox()
        Me.txtQtdMinDisp = New JalsaRia.prTextBox()
        Me.txtQtdAit = New JalsaRia.prTextBox()
        Me.txtPrefixo = New JalsaRia.prTextBox()
        Me.txtDescricao = New JalsaRia.prTextBox()
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox()
        Me.txtDataAlteracao = New JalsaRia.prTextBox()
        Me.txtOperadorAlt = New JalsaRia.prTextBox()
        Me.txtDataIncluisao = New JalsaRia.prTextBox()
        Me.txtOperadorInc = New JalsaRia.prTextBox()
        Me.pnlCamposControle.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(277, 221)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 6
        '
        'txtQtdMaxDisp
        '
        Me.txtQtdMaxDisp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdMaxDisp.TabelaAceitos = ""
        Me.txtQtdMaxDisp.TabelaNaoAceitos = ""
        Me.txtQtdMaxDisp.LabelText = "Qtd Máxima:"
        Me.txtQtdMaxDisp.LeftControl = 80
        Me.txtQtdMaxDisp.Location = New System.Drawing.Point(13, 117)
        Me.txtQtdMaxDisp.Mask = ""
        Me.txtQtdMaxDisp.MaxLength = 3
        Me.txtQtdMaxDisp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdMaxDisp.Multiline = False
        Me.txtQtdMaxDisp.Name = "txtQtdMaxDisp"
        Me.txtQtdMaxDisp.NoBorderReadOnly = False
        Me.txtQtdMaxDisp.ReadOnly = False
        Me.txtQtdMaxDisp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdMaxDisp.Size = New System.Drawing.Size(154, 20)
        Me.txtQtdMaxDisp.SomenteMaiusculas = True
        Me.txtQtdMaxDisp.UsarAceitosNaoAceitos = False
        Me.txtQtdMaxDisp.TabIndex = 4
        Me.txtQtdMaxDisp.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'txtQtdMinDisp
        '
        Me.txtQtdMinDisp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdMinDisp.TabelaAceitos = ""
        Me.txtQtdMinDisp.TabelaNaoAceitos = ""
        Me.txtQtdMinDisp.LabelText = "Qtd Mínima:"
        Me.txtQtdMinDisp.LeftControl = 80
        Me.txtQtdMinDisp.Location = New System.Drawing.Point(12, 91)
        Me.txtQtdMinDisp.Mask = ""
        Me.txtQtdMinDisp.MaxLength = 3
        Me.txtQtdMinDisp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdMinDisp.Multiline = False
        Me.txtQtdMinDisp.Name = "txtQtdMinDisp"
        Me.txtQtdMinDisp.NoBorderReadOnly = False
        Me.txtQtdMinDisp.ReadOnly = False
        Me.txtQtdMinDisp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdMinDisp.Size = New System.Drawing.Size(155, 20)
        Me.txtQtdMinDisp.SomenteMaiusculas = True
        Me.txtQtdMinDisp.UsarAceitosNaoAceitos = False
        Me.txtQtdMinDisp.TabIndex = 3
        Me.txtQtdMinDisp.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'txtQtdAit
        '
        Me.txtQtdAit.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtQtdAit.TabelaAceitos = ""
        Me.txtQtdAit.TabelaNaoAceitos = ""
        Me.txtQtdAit.LabelText = "Qtd AIT:"
        Me.txtQtdAit.LeftControl = 80
        Me.txtQtdAit.Location = New System.Drawing.Point(13, 65)
        Me.txtQtdAit.Mask = ""
        Me.txtQtdAit.MaxLength = 3
        Me.txtQtdAit.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtQtdAit.Multiline = False
        Me.txtQtdAit.Name = "txtQtdAit"
        Me.txtQtdAit.NoBorderReadOnly = False
        Me.txtQtdAit.ReadOnly = False
        Me.txtQtdAit.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtQtdAit.Size = New System.Drawing.Size(154, 20)
        Me.txtQtdAit.SomenteMaiusculas = True
        Me.txtQtdAit.UsarAceitosNaoAceitos = False
        Me.txtQtdAit.TabIndex = 2
        Me.txtQtdAit.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'txtPrefixo
        '
        Me.txtPrefixo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrefixo.TabelaAceitos = ""
        Me.txtPrefixo.TabelaNaoAceitos = ""
        Me.txtPrefixo.LabelText = "Prefixo:"
        Me.txtPrefixo.LeftControl = 80
        Me.txtPrefixo.Location = New System.Drawing.Point(13, 39)
        Me.txtPrefixo.Mask = ""
        Me.txtPrefixo.MaxLength = 2
        Me.txtPrefixo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPrefixo.Multiline = False
        Me.txtPrefixo.Name = "txtPrefixo"
        Me.txtPrefixo.NoBorderReadOnly = False
        Me.txtPrefixo.ReadOnly = False
        Me.txtPrefixo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPrefixo.Size = New System.Drawing.Size(154, 20)
        Me.txtPrefixo.SomenteMaiusculas = True
        Me.txtPrefixo.UsarAceitosNaoAceitos = False
        Me.txtPrefixo.TabIndex = 1
        Me.txtPrefixo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtDescricao
        '
        Me.txtDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.TabelaAceitos = ""
        Me.txtDescricao.TabelaNaoAceitos = ""
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.Location = New System.Drawing.Point(13, 13)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLength = 40
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.Size = New System.Drawing.Size(420, 20)
        Me.txtDescricao.SomenteMaiusculas = True
        Me.txtDescricao.UsarAceitosNaoAceitos = False
        Me.txtDescricao.TabIndex = 0
        Me.txtDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtDataAlteracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataAlteracao.TabelaAceitos = ""
        Me.txtDataAlteracao.TabelaNaoAceitos = ""
        Me.txtDataAlteracao.LabelText = "Data Alteração:"
        Me.txtDataAlteracao.LeftControl = 100
        Me.txtDataAlteracao.Location = New System.Drawing.Point(269, 45)
        Me.txtDataAlteracao.Mask = ""
        Me.txtDataAlteracao.MaxLength = 0
        Me.txtDataAlteracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataAlteracao.Multiline = False
        Me.txtDataAlteracao.Name = "txtDataAlteracao"
        Me.txtDataAlteracao.NoBorderReadOnly = True
        Me.txtDataAlteracao.ReadOnly = True
        Me.txtDataAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataAlteracao.Size = New System.Drawing.Size(243, 20)
        Me.txtDataAlteracao.SomenteMaiusculas = True
        Me.txtDataAlteracao.UsarAceitosNaoAceitos = False
        Me.txtDataAlteracao.TabIndex = 3
        Me.txtDataAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtOperadorAlt
        '
        Me.txtOperadorAlt.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorAlt.TabelaAceitos = ""
        Me.txtOperadorAlt.TabelaNaoAceitos = ""
        Me.txtOperadorAlt.LabelText = "Operador Alteração:"
        Me.txtOperadorAlt.LeftControl = 100
        Me.txtOperadorAlt.Location = New System.Drawing.Point(269, 19)
        Me.txtOperadorAlt.Mask = ""
        Me.txtOperadorAlt.MaxLength = 0
        Me.txtOperadorAlt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorAlt.Multiline = False
        Me.txtOperadorAlt.Name = "txtOperadorAlt"
        Me.txtOperadorAlt.NoBorderReadOnly = True
        Me.txtOperadorAlt.ReadOnly = True
        Me.txtOperadorAlt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorAlt.Size = New System.Drawing.Size(243, 20)
        Me.txtOperadorAlt.SomenteMaiusculas = True
        Me.txtOperadorAlt.UsarAceitosNaoAceitos = False
        Me.txtOperadorAlt.TabIndex = 2
        Me.txtOperadorAlt.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtDataIncluisao
        '
        Me.txtDataIncluisao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataIncluisao.TabelaAceitos = ""
        Me.txtDataIncluisao.TabelaNaoAceitos = ""
        Me.txtDataIncluisao.LabelText = "Data Inclusão:"
        Me.txtDataIncluisao.LeftControl = 100
        Me.txtDataIncluisao.Location = New System.Drawing.Point(13, 46)
        Me.txtDataIncluisao.Mask = ""
        Me.txtDataIncluisao.MaxLength = 0
        Me.txtDataIncluisao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataIncluisao.Multiline = False
        Me.txtDataIncluisao.Name = "txtDataIncluisao"
        Me.txtDataIncluisao.NoBorderReadOnly = True
        Me.txtDataIncluisao.ReadOnly = True
        Me.txtDataIncluisao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataIncluisao.Size = New System.Drawing.Size(252, 20)
        Me.txtDataIncluisao.SomenteMaiusculas = True
        Me.txtDataIncluisao.UsarAceitosNaoAceitos = False
        Me.txtDataIncluisao.TabIndex = 1
        Me.txtDataIncluisao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtOperadorInc
        '
        Me.txtOperadorInc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorInc.TabelaAceitos = ""
        Me.txtOperadorInc.TabelaNaoAceitos = ""
        Me.txtOperadorInc.LabelText = "Operador Inclusão:"
        Me.txtOperadorInc.LeftControl = 100
        Me.txtOperadorInc.Location = New System.Drawing.Point(13, 20)
        Me.txtOperadorInc.Mask = ""
        Me.txtOperadorInc.MaxLength = 0
        Me.txtOperadorInc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorInc.Multiline = False
        Me.txtOperadorInc.Name = "txtOperadorInc"
        Me.txtOperadorInc.NoBorderReadOnly = True
        Me.txtOperadorInc.ReadOnly = True
        Me.txtOperadorInc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorInc.Size = New System.Drawing.Size(252, 20)
        Me.txtOperadorInc.SomenteMaiusculas = True
        Me.txtOperadorInc.UsarAceitosNaoAceitos = False
        Me.txtOperadorInc.TabIndex = 0
        Me.txtOperadorInc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
    Friend WithEvents txtDescricao As JalsaRia.prTextBox
    Friend WithEvents txtPrefixo As JalsaRia.prTextBox
    Friend WithEvents txtQtdAit As JalsaRia.prTextBox
    Friend WithEvents txtQtdMinDisp As JalsaRia.prTextBox
    Friend WithEvents txtQtdMaxDisp As JalsaRia.prTextBox
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataAlteracao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorAlt As JalsaRia.prTextBox
    Friend WithEvents txtDataIncluisao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorInc As JalsaRia.prTextBox
End Class
