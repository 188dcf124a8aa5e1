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
        Me.txtCliente = New JalsaRia.prTextBox
        Me.prDtInicio = New JalsaRia.prDataHora
        Me.prDtFim = New JalsaRia.prDataHora
        Me.cboSituacao = New JalsaRia.prCombo
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.txtOperador = New JalsaRia.prTextBox
        Me.txtEquipto = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'txtCliente
        '
        Me.txtCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.TabelaAceitos = ""
        Me.txtCliente.TabelaNaoAceitos = ""
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 83
        Me.txtCliente.Location = New System.Drawing.Point(15, 15)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.Size = New System.Drawing.Size(270, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.UsarAceitosNaoAceitos = True
        Me.txtCliente.TabIndex = 1168
        Me.txtCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prDtInicio
        '
        Me.prDtInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtInicio.DataMaxima = ""
        Me.prDtInicio.DataMinima = ""
        Me.prDtInicio.ExibeCalendario = False
        Me.prDtInicio.LabelText = "Período: de"
        Me.prDtInicio.LeftControl = 83
        Me.prDtInicio.Location = New System.Drawing.Point(15, 41)
        Me.prDtInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtInicio.Name = "prDtInicio"
        Me.prDtInicio.NoBorderReadOnly = False
        Me.prDtInicio.ValorObrigatorio = False
        Me.prDtInicio.ReadOnly = False
        Me.prDtInicio.Size = New System.Drawing.Size(152, 20)
        Me.prDtInicio.TabIndex = 1170
        Me.prDtInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDtFim
        '
        Me.prDtFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtFim.DataMaxima = ""
        Me.prDtFim.DataMinima = ""
        Me.prDtFim.ExibeCalendario = False
        Me.prDtFim.LabelText = "Até"
        Me.prDtFim.LeftControl = 40
        Me.prDtFim.Location = New System.Drawing.Point(183, 41)
        Me.prDtFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtFim.Name = "prDtFim"
        Me.prDtFim.NoBorderReadOnly = False
        Me.prDtFim.ValorObrigatorio = False
        Me.prDtFim.ReadOnly = False
        Me.prDtFim.Size = New System.Drawing.Size(130, 20)
        Me.prDtFim.TabIndex = 1171
        Me.prDtFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'cboSituacao
        '
        Me.cboSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboSituacao.ColDelim = "|"
        Me.cboSituacao.DisplayMember = ""
        Me.cboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSituacao.LabelText = "Situação: "
        Me.cboSituacao.LeftControl = 83
        Me.cboSituacao.Location = New System.Drawing.Point(15, 67)
        Me.cboSituacao.MaxLength = 0
        Me.cboSituacao.Name = "cboSituacao"
        Me.cboSituacao.ChaveHistorico = ""
        Me.cboSituacao.ReadOnly = False
        Me.cboSituacao.Size = New System.Drawing.Size(270, 21)
        Me.cboSituacao.SomenteMaiusculas = False
        Me.cboSituacao.Sorted = False
        Me.cboSituacao.TabIndex = 1172
        Me.cboSituacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboSituacao.UsarHistorico = False
        Me.cboSituacao.ValueCol = 1
        Me.cboSituacao.ValueMember = ""
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(375, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda1.TabIndex = 1173
        '
        'txtOperador
        '
        Me.txtOperador.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperador.TabelaAceitos = ""
        Me.txtOperador.TabelaNaoAceitos = ""
        Me.txtOperador.LabelText = "Operador:"
        Me.txtOperador.LeftControl = 83
        Me.txtOperador.Location = New System.Drawing.Point(15, 94)
        Me.txtOperador.Mask = ""
        Me.txtOperador.MaxLength = 10
        Me.txtOperador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperador.Multiline = False
        Me.txtOperador.Name = "txtOperador"
        Me.txtOperador.NoBorderReadOnly = False
        Me.txtOperador.ReadOnly = False
        Me.txtOperador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperador.Size = New System.Drawing.Size(270, 20)
        Me.txtOperador.SomenteMaiusculas = True
        Me.txtOperador.UsarAceitosNaoAceitos = True
        Me.txtOperador.TabIndex = 1174
        Me.txtOperador.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'txtEquipto
        '
        Me.txtEquipto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEquipto.TabelaAceitos = ""
        Me.txtEquipto.TabelaNaoAceitos = ""
        Me.txtEquipto.LabelText = "Equipamento:"
        Me.txtEquipto.LeftControl = 83
        Me.txtEquipto.Location = New System.Drawing.Point(15, 120)
        Me.txtEquipto.Mask = ""
        Me.txtEquipto.MaxLength = 10
        Me.txtEquipto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEquipto.Multiline = False
        Me.txtEquipto.Name = "txtEquipto"
        Me.txtEquipto.NoBorderReadOnly = False
        Me.txtEquipto.ReadOnly = False
        Me.txtEquipto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEquipto.Size = New System.Drawing.Size(270, 20)
        Me.txtEquipto.SomenteMaiusculas = True
        Me.txtEquipto.UsarAceitosNaoAceitos = True
        Me.txtEquipto.TabIndex = 1175
        Me.txtEquipto.Tipo = JalsaRia.prTextBase.enTipo.Numerico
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
    Protected Friend WithEvents txtCliente As JalsaRia.prTextBox
    Friend WithEvents prDtInicio As JalsaRia.prDataHora
    Friend WithEvents prDtFim As JalsaRia.prDataHora
    Friend WithEvents cboSituacao As JalsaRia.prCombo
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
    Friend WithEvents txtOperador As JalsaRia.prTextBox
    Friend WithEvents txtEquipto As JalsaRia.prTextBox
End Class
