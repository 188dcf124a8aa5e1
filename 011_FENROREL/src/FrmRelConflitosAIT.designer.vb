<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelConflitosAIT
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
        Me.txtCliente = New PRInfraStr.Controls.Gerais.prMask
        Me.prDtInicio = New PRInfraStr.Controls.Gerais.prDataHora
        Me.prDtFim = New PRInfraStr.Controls.Gerais.prDataHora
        Me.cboSituacao = New PRInfraStr.Controls.Gerais.prCombo
        Me.PrOkCancelarAjuda1 = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda
        Me.txtOperador = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEquipto = New PRInfraStr.Controls.Gerais.prMask
        Me.SuspendLayout()
        '
        'txtCliente
        '
        Me.txtCliente.AcceptsReturn = False
        Me.txtCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.CaracteresAceitos = ""
        Me.txtCliente.CaracteresNaoAceitos = ""
        Me.txtCliente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCliente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 83
        Me.txtCliente.Location = New System.Drawing.Point(15, 15)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.SelTextNoFoco = False
        Me.txtCliente.Size = New System.Drawing.Size(270, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.SomenteValoresPermitidos
        Me.txtCliente.TabIndex = 1168
        Me.txtCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.TextMask = ""
        Me.txtCliente.Tipo = PRInfraStr.Controls.TipoDigitacao.QualquerTexto
        Me.txtCliente.ToolTipText = ""
        '
        'prDtInicio
        '
        Me.prDtInicio.AutoTab = False
        Me.prDtInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtInicio.DataMaxima = ""
        Me.prDtInicio.DataMinima = ""
        Me.prDtInicio.ExibeCalendario = False
        Me.prDtInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDtInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDtInicio.LabelText = "Período: de"
        Me.prDtInicio.LeftControl = 83
        Me.prDtInicio.Location = New System.Drawing.Point(15, 41)
        Me.prDtInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtInicio.Name = "prDtInicio"
        Me.prDtInicio.NoBorderReadOnly = False
        Me.prDtInicio.Obrigatorio = False
        Me.prDtInicio.ReadOnly = False
        Me.prDtInicio.SelTextNoFoco = False
        Me.prDtInicio.Size = New System.Drawing.Size(152, 20)
        Me.prDtInicio.TabIndex = 1170
        Me.prDtInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDtInicio.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDtInicio.ToolTipText = ""
        '
        'prDtFim
        '
        Me.prDtFim.AutoTab = False
        Me.prDtFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtFim.DataMaxima = ""
        Me.prDtFim.DataMinima = ""
        Me.prDtFim.ExibeCalendario = False
        Me.prDtFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prDtFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDtFim.LabelText = "Até"
        Me.prDtFim.LeftControl = 40
        Me.prDtFim.Location = New System.Drawing.Point(183, 41)
        Me.prDtFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtFim.Name = "prDtFim"
        Me.prDtFim.NoBorderReadOnly = False
        Me.prDtFim.Obrigatorio = False
        Me.prDtFim.ReadOnly = False
        Me.prDtFim.SelTextNoFoco = False
        Me.prDtFim.Size = New System.Drawing.Size(130, 20)
        Me.prDtFim.TabIndex = 1171
        Me.prDtFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prDtFim.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.prDtFim.ToolTipText = ""
        '
        'cboSituacao
        '
        Me.cboSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboSituacao.ColDelim = "|"
        Me.cboSituacao.DisplayMember = ""
        Me.cboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboSituacao.LabelText = "Situação: "
        Me.cboSituacao.LeftControl = 83
        Me.cboSituacao.Location = New System.Drawing.Point(15, 67)
        Me.cboSituacao.MaxLength = 0
        Me.cboSituacao.Name = "cboSituacao"
        Me.cboSituacao.NomeChaveHistorico = ""
        Me.cboSituacao.ReadOnly = False
        Me.cboSituacao.Size = New System.Drawing.Size(270, 21)
        Me.cboSituacao.SomenteMaiusculas = False
        Me.cboSituacao.Sorted = False
        Me.cboSituacao.TabIndex = 1172
        Me.cboSituacao.Tipo = PRInfraStr.Controls.TipoDigitacao.QualquerTexto
        Me.cboSituacao.ToolTipText = ""
        Me.cboSituacao.UsarHistorico = False
        Me.cboSituacao.ValueCol = 1
        Me.cboSituacao.ValueMember = ""
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.FecharText = "Fechar"
        Me.PrOkCancelarAjuda1.LarguraBotoes = PRInfraStr.Util.Enumeradores.LarguraBotoes.Medio
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(375, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1173
        Me.PrOkCancelarAjuda1.ToolTipText = ""
        '
        'txtOperador
        '
        Me.txtOperador.AcceptsReturn = False
        Me.txtOperador.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperador.CaracteresAceitos = ""
        Me.txtOperador.CaracteresNaoAceitos = ""
        Me.txtOperador.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperador.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperador.LabelText = "Operador:"
        Me.txtOperador.LeftControl = 83
        Me.txtOperador.Location = New System.Drawing.Point(15, 94)
        Me.txtOperador.Mask = ""
        Me.txtOperador.MaxLength = 10
        Me.txtOperador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperador.Multiline = False
        Me.txtOperador.Name = "txtOperador"
        Me.txtOperador.NoBorderReadOnly = False
        Me.txtOperador.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperador.ReadOnly = False
        Me.txtOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperador.SelTextNoFoco = False
        Me.txtOperador.Size = New System.Drawing.Size(270, 20)
        Me.txtOperador.SomenteMaiusculas = True
        Me.txtOperador.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.SomenteValoresPermitidos
        Me.txtOperador.TabIndex = 1174
        Me.txtOperador.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperador.TextMask = ""
        Me.txtOperador.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtOperador.ToolTipText = ""
        '
        'txtEquipto
        '
        Me.txtEquipto.AcceptsReturn = False
        Me.txtEquipto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEquipto.CaracteresAceitos = ""
        Me.txtEquipto.CaracteresNaoAceitos = ""
        Me.txtEquipto.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtEquipto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEquipto.LabelText = "Equipamento:"
        Me.txtEquipto.LeftControl = 83
        Me.txtEquipto.Location = New System.Drawing.Point(15, 120)
        Me.txtEquipto.Mask = ""
        Me.txtEquipto.MaxLength = 10
        Me.txtEquipto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEquipto.Multiline = False
        Me.txtEquipto.Name = "txtEquipto"
        Me.txtEquipto.NoBorderReadOnly = False
        Me.txtEquipto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEquipto.ReadOnly = False
        Me.txtEquipto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEquipto.SelTextNoFoco = False
        Me.txtEquipto.Size = New System.Drawing.Size(270, 20)
        Me.txtEquipto.SomenteMaiusculas = True
        Me.txtEquipto.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.SomenteValoresPermitidos
        Me.txtEquipto.TabIndex = 1175
        Me.txtEquipto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEquipto.TextMask = ""
        Me.txtEquipto.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtEquipto.ToolTipText = ""
        '
        'FrmRelConflitosAIT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 157)
        Me.Controls.Add(Me.txtEquipto)
        Me.Controls.Add(Me.txtOperador)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.cboSituacao)
        Me.Controls.Add(Me.prDtFim)
        Me.Controls.Add(Me.prDtInicio)
        Me.Controls.Add(Me.txtCliente)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmRelConflitosAIT"
        Me.Text = "Relatório de Conflitos de Sessão de Autos"
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents txtCliente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prDtInicio As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents prDtFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents cboSituacao As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents PrOkCancelarAjuda1 As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtOperador As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtEquipto As PRInfraStr.Controls.Gerais.prMask
End Class
