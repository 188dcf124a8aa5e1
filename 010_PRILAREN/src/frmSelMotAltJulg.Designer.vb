<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelMotAltJulg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelMotAltJulg))
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.cboMotivo = New JalsaRia.prCombo
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(613, 2)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 80)
        Me.prOk.TabIndex = 23
        '
        'PrFrame1
        '
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.cboMotivo)
        Me.PrFrame1.Location = New System.Drawing.Point(2, 2)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(605, 80)
        Me.PrFrame1.TabIndex = 22
        '
        'cboMotivo
        '
        Me.cboMotivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboMotivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboMotivo.ChaveHistorico = ""
        Me.cboMotivo.ColDelim = "|"
        Me.cboMotivo.DisplayMember = "descricao"
        Me.cboMotivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMotivo.LabelText = "Motivo Alteração:"
        Me.cboMotivo.LeftControl = 100
        Me.cboMotivo.Location = New System.Drawing.Point(10, 26)
        Me.cboMotivo.MaxLength = 0
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.ReadOnly = False
        Me.cboMotivo.ReadOnly_ = False
        Me.cboMotivo.SelectedIndex = -1
        Me.cboMotivo.SelectedItem = Nothing
        Me.cboMotivo.SelectionLength = 0
        Me.cboMotivo.SelectionStart = 0
        Me.cboMotivo.Size = New System.Drawing.Size(581, 21)
        Me.cboMotivo.Sorted = False
        Me.cboMotivo.TabIndex = 3
        Me.cboMotivo.UsarHistorico = False
        Me.cboMotivo.Value = Nothing
        Me.cboMotivo.ValueCol = 0
        Me.cboMotivo.ValueMember = "nroIntMotAltJulg"
        '
        'frmSelMotAltJulg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 86)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.PrFrame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelMotAltJulg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivo de Alteração de Julgamento"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents cboMotivo As JalsaRia.prCombo
End Class
