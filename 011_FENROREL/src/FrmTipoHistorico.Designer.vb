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
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.txtChInterna = New JalsaRia.prTextBox
        Me.txtDescricao = New JalsaRia.prTextBox
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox
        Me.txtDataAlteracao = New JalsaRia.prTextBox
        Me.txtOperadorAlt = New JalsaRia.prTextBox
        Me.txtDataIncluisao = New JalsaRia.prTextBox
        Me.txtOperadorInc = New JalsaRia.prTextBox
        Me.pnlCamposControle.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(290, 176)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 10
        '
        'txtChInterna
        '
        Me.txtChInterna.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChInterna.TabelaAceitos = ""
        Me.txtChInterna.TabelaNaoAceitos = ""
        Me.txtChInterna.LabelText = "Chave Interna:"
        Me.txtChInterna.LeftControl = 80
        Me.txtChInterna.Location = New System.Drawing.Point(12, 38)
        Me.txtChInterna.Mask = ""
        Me.txtChInterna.MaxLength = 15
        Me.txtChInterna.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChInterna.Multiline = False
        Me.txtChInterna.Name = "txtChInterna"
        Me.txtChInterna.NoBorderReadOnly = False
        Me.txtChInterna.ReadOnly = False
        Me.txtChInterna.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChInterna.Size = New System.Drawing.Size(248, 20)
        Me.txtChInterna.SomenteMaiusculas = True
        Me.txtChInterna.UsarAceitosNaoAceitos = False
        Me.txtChInterna.TabIndex = 8
        Me.txtChInterna.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtDescricao
        '
        Me.txtDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.TabelaAceitos = ""
        Me.txtDescricao.TabelaNaoAceitos = ""
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.Location = New System.Drawing.Point(12, 12)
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
        Me.txtDescricao.TabIndex = 7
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
        Me.pnlCamposControle.Location = New System.Drawing.Point(5, 96)
        Me.pnlCamposControle.Name = "pnlCamposControle"
        Me.pnlCamposControle.Size = New System.Drawing.Size(523, 74)
        Me.pnlCamposControle.TabIndex = 11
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
        Me.txtDataAlteracao.TabStop = False
        Me.txtDataAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtOperadorAlt
        '
        Me.txtOperadorAlt.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorAlt.TabelaAceitos = ""
        Me.txtOperadorAlt.TabelaNaoAceitos = ""
        Me.txtOperadorAlt.LabelText = "Operador Alteração:"
        Me.txtOperadorAlt.LeftControl = 107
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
        Me.txtOperadorAlt.TabStop = False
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
        Me.txtDataIncluisao.TabStop = False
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
        Me.txtOperadorInc.TabStop = False
        Me.txtOperadorInc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents txtChInterna As JalsaRia.prTextBox
    Friend WithEvents txtDescricao As JalsaRia.prTextBox
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataAlteracao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorAlt As JalsaRia.prTextBox
    Friend WithEvents txtDataIncluisao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorInc As JalsaRia.prTextBox

End Class
