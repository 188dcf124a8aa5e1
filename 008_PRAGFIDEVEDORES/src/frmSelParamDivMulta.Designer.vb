<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelParamDivMulta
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
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.cboSuspensao = New JalsaRia.prCombo
        Me.cboPrescricao = New JalsaRia.prCombo
        Me.cboOrgao = New JalsaRia.prCombo
        Me.PrOkCancelarAjuda1 = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.cboSuspensao)
        Me.PrFrame1.Controls.Add(Me.cboPrescricao)
        Me.PrFrame1.Controls.Add(Me.cboOrgao)
        Me.PrFrame1.Location = New System.Drawing.Point(3, 3)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(241, 94)
        Me.PrFrame1.TabIndex = 0
        '
        'cboSuspensao
        '
        Me.cboSuspensao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboSuspensao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboSuspensao.ChaveHistorico = ""
        Me.cboSuspensao.ColDelim = "|"
        Me.cboSuspensao.DisplayMember = ""
        Me.cboSuspensao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSuspensao.LabelText = "Suspensão:"
        Me.cboSuspensao.LeftControl = 70
        Me.cboSuspensao.Location = New System.Drawing.Point(9, 63)
        Me.cboSuspensao.MaxLength = 0
        Me.cboSuspensao.Name = "cboSuspensao"
        Me.cboSuspensao.ReadOnly = False
        Me.cboSuspensao.ReadOnly_ = False
        Me.cboSuspensao.SelectedIndex = -1
        Me.cboSuspensao.SelectedItem = Nothing
        Me.cboSuspensao.SelectionLength = 0
        Me.cboSuspensao.SelectionStart = 0
        Me.cboSuspensao.Size = New System.Drawing.Size(225, 21)
        Me.cboSuspensao.Sorted = False
        Me.cboSuspensao.TabIndex = 2
        Me.cboSuspensao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboSuspensao.UsarHistorico = False
        Me.cboSuspensao.Value = Nothing
        Me.cboSuspensao.ValueCol = 1
        Me.cboSuspensao.ValueMember = ""
        '
        'cboPrescricao
        '
        Me.cboPrescricao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboPrescricao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboPrescricao.ChaveHistorico = ""
        Me.cboPrescricao.ColDelim = "|"
        Me.cboPrescricao.DisplayMember = ""
        Me.cboPrescricao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrescricao.LabelText = "Prescrição:"
        Me.cboPrescricao.LeftControl = 70
        Me.cboPrescricao.Location = New System.Drawing.Point(9, 36)
        Me.cboPrescricao.MaxLength = 0
        Me.cboPrescricao.Name = "cboPrescricao"
        Me.cboPrescricao.ReadOnly = False
        Me.cboPrescricao.ReadOnly_ = False
        Me.cboPrescricao.SelectedIndex = -1
        Me.cboPrescricao.SelectedItem = Nothing
        Me.cboPrescricao.SelectionLength = 0
        Me.cboPrescricao.SelectionStart = 0
        Me.cboPrescricao.Size = New System.Drawing.Size(225, 21)
        Me.cboPrescricao.Sorted = False
        Me.cboPrescricao.TabIndex = 1
        Me.cboPrescricao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboPrescricao.UsarHistorico = False
        Me.cboPrescricao.Value = Nothing
        Me.cboPrescricao.ValueCol = 1
        Me.cboPrescricao.ValueMember = ""
        '
        'cboOrgao
        '
        Me.cboOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboOrgao.ChaveHistorico = ""
        Me.cboOrgao.ColDelim = "|"
        Me.cboOrgao.DisplayMember = ""
        Me.cboOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrgao.LabelText = "Órgão:"
        Me.cboOrgao.LeftControl = 70
        Me.cboOrgao.Location = New System.Drawing.Point(9, 9)
        Me.cboOrgao.MaxLength = 0
        Me.cboOrgao.Name = "cboOrgao"
        Me.cboOrgao.ReadOnly = False
        Me.cboOrgao.ReadOnly_ = False
        Me.cboOrgao.SelectedIndex = -1
        Me.cboOrgao.SelectedItem = Nothing
        Me.cboOrgao.SelectionLength = 0
        Me.cboOrgao.SelectionStart = 0
        Me.cboOrgao.Size = New System.Drawing.Size(225, 21)
        Me.cboOrgao.Sorted = False
        Me.cboOrgao.TabIndex = 0
        Me.cboOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboOrgao.UsarHistorico = False
        Me.cboOrgao.Value = Nothing
        Me.cboOrgao.ValueCol = 1
        Me.cboOrgao.ValueMember = ""
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(250, 3)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(77, 84)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'frmSelParamDivMulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 102)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.PrFrame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelParamDivMulta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parâmetros para Seleção"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents cboSuspensao As JalsaRia.prCombo
    Friend WithEvents cboPrescricao As JalsaRia.prCombo
    Friend WithEvents cboOrgao As JalsaRia.prCombo
    Friend WithEvents PrOkCancelarAjuda1 As JalsaRia.prOkCancelarAjuda
End Class
