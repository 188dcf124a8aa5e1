<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrgaoOficial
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
        Me.prTipoOrgao = New JalsaRia.prCombo()
        Me.prDescricao = New JalsaRia.prTextBox()
        Me.prEmail = New JalsaRia.prTextBox()
        Me.lblAutoridades = New System.Windows.Forms.Label()
        Me.lstAutoridades = New System.Windows.Forms.ListBox()
        Me.btnIncluirAutoridade = New System.Windows.Forms.Button()
        Me.btnExcluirAutoridade = New System.Windows.Forms.Button()
        Me.prSituacao = New JalsaRia.prCombo()
        Me.prUltimaAlteracao = New JalsaRia.prTextBox()
        Me.prOperador = New JalsaRia.prTextBox()
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda()
        Me.SuspendLayout()
        '
        'prTipoOrgao
        '
        Me.prTipoOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoOrgao.LabelText = "Tipo Órgão Oficial: "
        Me.prTipoOrgao.LeftControl = 120
        Me.prTipoOrgao.Location = New System.Drawing.Point(12, 12)
        Me.prTipoOrgao.Name = "prTipoOrgao"
        Me.prTipoOrgao.Size = New System.Drawing.Size(489, 21)
        Me.prTipoOrgao.TabIndex = 0
        '
        'prDescricao
        '
        Me.prDescricao.LabelText = "Descrição: "
        Me.prDescricao.LeftControl = 120
        Me.prDescricao.Location = New System.Drawing.Point(12, 39)
        Me.prDescricao.MaxLenght = 100
        Me.prDescricao.MaxLength = 100
        Me.prDescricao.Name = "prDescricao"
        Me.prDescricao.Size = New System.Drawing.Size(489, 20)
        Me.prDescricao.TabIndex = 1
        Me.prDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prEmail
        '
        Me.prEmail.LabelText = "E-mail: "
        Me.prEmail.LeftControl = 120
        Me.prEmail.Location = New System.Drawing.Point(12, 65)
        Me.prEmail.MaxLenght = 100
        Me.prEmail.MaxLength = 100
        Me.prEmail.Name = "prEmail"
        Me.prEmail.Size = New System.Drawing.Size(489, 20)
        Me.prEmail.TabIndex = 2
        Me.prEmail.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'lblAutoridades
        '
        Me.lblAutoridades.AutoSize = True
        Me.lblAutoridades.Location = New System.Drawing.Point(12, 94)
        Me.lblAutoridades.Name = "lblAutoridades"
        Me.lblAutoridades.Size = New System.Drawing.Size(68, 13)
        Me.lblAutoridades.Text = "Autoridades:"
        '
        'lstAutoridades
        '
        Me.lstAutoridades.Location = New System.Drawing.Point(132, 91)
        Me.lstAutoridades.Name = "lstAutoridades"
        Me.lstAutoridades.Size = New System.Drawing.Size(369, 69)
        Me.lstAutoridades.TabIndex = 3
        '
        'btnIncluirAutoridade
        '
        Me.btnIncluirAutoridade.Location = New System.Drawing.Point(519, 91)
        Me.btnIncluirAutoridade.Name = "btnIncluirAutoridade"
        Me.btnIncluirAutoridade.Size = New System.Drawing.Size(75, 23)
        Me.btnIncluirAutoridade.TabIndex = 4
        Me.btnIncluirAutoridade.Text = "Incluir..."
        '
        'btnExcluirAutoridade
        '
        Me.btnExcluirAutoridade.Location = New System.Drawing.Point(519, 120)
        Me.btnExcluirAutoridade.Name = "btnExcluirAutoridade"
        Me.btnExcluirAutoridade.Size = New System.Drawing.Size(75, 23)
        Me.btnExcluirAutoridade.TabIndex = 5
        Me.btnExcluirAutoridade.Text = "Excluir"
        '
        'prSituacao
        '
        Me.prSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prSituacao.Itens.Add("Ativo")
        Me.prSituacao.Itens.Add("Inativo")
        Me.prSituacao.LabelText = "Situação: "
        Me.prSituacao.LeftControl = 120
        Me.prSituacao.Location = New System.Drawing.Point(12, 166)
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.Size = New System.Drawing.Size(282, 21)
        Me.prSituacao.TabIndex = 6
        '
        'prUltimaAlteracao
        '
        Me.prUltimaAlteracao.Enabled = False
        Me.prUltimaAlteracao.LabelText = "Última alteração:"
        Me.prUltimaAlteracao.LeftControl = 120
        Me.prUltimaAlteracao.Location = New System.Drawing.Point(12, 193)
        Me.prUltimaAlteracao.Name = "prUltimaAlteracao"
        Me.prUltimaAlteracao.ReadOnly = True
        Me.prUltimaAlteracao.Size = New System.Drawing.Size(282, 20)
        Me.prUltimaAlteracao.TabIndex = 7
        Me.prUltimaAlteracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prOperador
        '
        Me.prOperador.Enabled = False
        Me.prOperador.LabelText = "Operador:"
        Me.prOperador.LeftControl = 120
        Me.prOperador.Location = New System.Drawing.Point(12, 219)
        Me.prOperador.Name = "prOperador"
        Me.prOperador.ReadOnly = True
        Me.prOperador.Size = New System.Drawing.Size(282, 20)
        Me.prOperador.TabIndex = 8
        Me.prOperador.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(519, 12)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(75, 73)
        Me.PrOkCancelarAjuda1.TabIndex = 9
        '
        'frmOrgaoOficial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 251)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.prOperador)
        Me.Controls.Add(Me.prUltimaAlteracao)
        Me.Controls.Add(Me.prSituacao)
        Me.Controls.Add(Me.btnExcluirAutoridade)
        Me.Controls.Add(Me.btnIncluirAutoridade)
        Me.Controls.Add(Me.lstAutoridades)
        Me.Controls.Add(Me.lblAutoridades)
        Me.Controls.Add(Me.prEmail)
        Me.Controls.Add(Me.prDescricao)
        Me.Controls.Add(Me.prTipoOrgao)
        Me.Name = "frmOrgaoOficial"
        Me.Text = "Órgão Oficial"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prTipoOrgao As JalsaRia.prCombo
    Friend WithEvents prDescricao As JalsaRia.prTextBox
    Friend WithEvents prEmail As JalsaRia.prTextBox
    Friend WithEvents lblAutoridades As System.Windows.Forms.Label
    Friend WithEvents lstAutoridades As System.Windows.Forms.ListBox
    Friend WithEvents btnIncluirAutoridade As System.Windows.Forms.Button
    Friend WithEvents btnExcluirAutoridade As System.Windows.Forms.Button
    Friend WithEvents prSituacao As JalsaRia.prCombo
    Friend WithEvents prUltimaAlteracao As JalsaRia.prTextBox
    Friend WithEvents prOperador As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
