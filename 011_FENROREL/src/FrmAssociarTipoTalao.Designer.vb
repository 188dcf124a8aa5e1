<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAssociarTipoTalao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAssociarTipoTalao))
        Me.dthFim = New JalsaRia.prDataHora
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.dthInicio = New JalsaRia.prDataHora
        Me.btnSelecionarTipoTalao = New JalsaRia.prButton
        Me.txtTipoTalao = New JalsaRia.prTextBox
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox
        Me.txtDataAlteracao = New JalsaRia.prTextBox
        Me.txtOperadorAlt = New JalsaRia.prTextBox
        Me.txtDataIncluisao = New JalsaRia.prTextBox
        Me.txtOperadorInc = New JalsaRia.prTextBox
        Me.pnlCamposControle.SuspendLayout()
        Me.SuspendLayout()
        '
        'dthFim
        '
        Me.dthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthFim.DataMaxima = ""
        Me.dthFim.DataMinima = ""
        Me.dthFim.ExibeCalendario = False
        Me.dthFim.LabelText = "Data Final:"
        Me.dthFim.LeftControl = 80
        Me.dthFim.Location = New System.Drawing.Point(13, 66)
        Me.dthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthFim.Name = "dthFim"
        Me.dthFim.NoBorderReadOnly = False
        Me.dthFim.ValorObrigatorio = False
        Me.dthFim.ReadOnly = False
        Me.dthFim.Size = New System.Drawing.Size(148, 20)
        Me.dthFim.TabIndex = 3
        Me.dthFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(283, 178)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 5
        '
        'dthInicio
        '
        Me.dthInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthInicio.DataMaxima = ""
        Me.dthInicio.DataMinima = ""
        Me.dthInicio.ExibeCalendario = False
        Me.dthInicio.LabelText = "Data Início:"
        Me.dthInicio.LeftControl = 80
        Me.dthInicio.Location = New System.Drawing.Point(13, 40)
        Me.dthInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthInicio.Name = "dthInicio"
        Me.dthInicio.NoBorderReadOnly = False
        Me.dthInicio.ValorObrigatorio = False
        Me.dthInicio.ReadOnly = False
        Me.dthInicio.Size = New System.Drawing.Size(148, 20)
        Me.dthInicio.TabIndex = 2
        Me.dthInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'btnSelecionarTipoTalao
        '
        Me.btnSelecionarTipoTalao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelecionarTipoTalao.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSelecionarTipoTalao.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSelecionarTipoTalao.Image = Nothing
        Me.btnSelecionarTipoTalao.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSelecionarTipoTalao.Location = New System.Drawing.Point(489, 13)
        Me.btnSelecionarTipoTalao.Name = "btnSelecionarTipoTalao"
        Me.btnSelecionarTipoTalao.Size = New System.Drawing.Size(32, 23)
        Me.btnSelecionarTipoTalao.TabIndex = 1
        Me.btnSelecionarTipoTalao.Text = "..."
        Me.btnSelecionarTipoTalao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTipoTalao
        '
        Me.txtTipoTalao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoTalao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoTalao.TabelaAceitos = ""
        Me.txtTipoTalao.TabelaNaoAceitos = ""
        Me.txtTipoTalao.LabelText = "Tipo de Talão:"
        Me.txtTipoTalao.LeftControl = 80
        Me.txtTipoTalao.Location = New System.Drawing.Point(13, 13)
        Me.txtTipoTalao.Mask = ""
        Me.txtTipoTalao.MaxLength = 0
        Me.txtTipoTalao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoTalao.Multiline = False
        Me.txtTipoTalao.Name = "txtTipoTalao"
        Me.txtTipoTalao.NoBorderReadOnly = False
        Me.txtTipoTalao.ReadOnly = True
        Me.txtTipoTalao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoTalao.Size = New System.Drawing.Size(470, 20)
        Me.txtTipoTalao.SomenteMaiusculas = True
        Me.txtTipoTalao.UsarAceitosNaoAceitos = False
        Me.txtTipoTalao.TabIndex = 0
        Me.txtTipoTalao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'pnlCamposControle
        '
        Me.pnlCamposControle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCamposControle.Controls.Add(Me.txtDataAlteracao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorAlt)
        Me.pnlCamposControle.Controls.Add(Me.txtDataIncluisao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorInc)
        Me.pnlCamposControle.Location = New System.Drawing.Point(0, 97)
        Me.pnlCamposControle.Name = "pnlCamposControle"
        Me.pnlCamposControle.Size = New System.Drawing.Size(521, 74)
        Me.pnlCamposControle.TabIndex = 4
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
        'FrmAssociarTipoTalao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 213)
        Me.Controls.Add(Me.pnlCamposControle)
        Me.Controls.Add(Me.dthFim)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.dthInicio)
        Me.Controls.Add(Me.btnSelecionarTipoTalao)
        Me.Controls.Add(Me.txtTipoTalao)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAssociarTipoTalao"
        Me.Text = "Novo Tipo de Talão do Equipamento"
        Me.pnlCamposControle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTipoTalao As JalsaRia.prTextBox
    Friend WithEvents btnSelecionarTipoTalao As JalsaRia.prButton
    Friend WithEvents dthInicio As JalsaRia.prDataHora
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents dthFim As JalsaRia.prDataHora
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDataAlteracao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorAlt As JalsaRia.prTextBox
    Friend WithEvents txtDataIncluisao As JalsaRia.prTextBox
    Friend WithEvents txtOperadorInc As JalsaRia.prTextBox
End Class
