<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prVeiChassi
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.prChassi = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'prChassi
        '
        Me.prChassi.AceitaAcentos = True
        Me.prChassi.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prChassi.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prChassi.ChaveHistorico = "CHASSI"
        Me.prChassi.ColDelim = "|"
        Me.prChassi.DisplayMember = ""
        Me.prChassi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prChassi.LabelText = "Chassi:"
        Me.prChassi.LeftControl = 40
        Me.prChassi.ListIndex = -1
        Me.prChassi.Location = New System.Drawing.Point(3, 0)
        Me.prChassi.MaxLength = 21
        Me.prChassi.Name = "prChassi"
        Me.prChassi.ReadOnly = False
        Me.prChassi.ReadOnly_ = False
        Me.prChassi.SelectedIndex = -1
        Me.prChassi.SelectedItem = Nothing
        Me.prChassi.SelectionLength = -1
        Me.prChassi.SelectionStart = -1
        Me.prChassi.Size = New System.Drawing.Size(222, 21)
        Me.prChassi.Sorted = False
        Me.prChassi.TabIndex = 0
        Me.prChassi.Tipo = CFunGen.enTipo.Alfanumerico
        Me.prChassi.UsarHistorico = True
        Me.prChassi.Value = Nothing
        Me.prChassi.ValueCol = 0
        Me.prChassi.ValueMember = ""
        '
        'prVeiChassi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prChassi)
        Me.Name = "prVeiChassi"
        Me.Size = New System.Drawing.Size(226, 22)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prChassi As prCombo

End Class
