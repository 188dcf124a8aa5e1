<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prUF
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
        Me.cmbUF = New System.Windows.Forms.ComboBox
        Me.lblUF = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmbUF
        '
        Me.cmbUF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUF.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUF.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUF.FormattingEnabled = True
        Me.cmbUF.Location = New System.Drawing.Point(33, 0)
        Me.cmbUF.MaxLength = 2
        Me.cmbUF.Name = "cmbUF"
        Me.cmbUF.Size = New System.Drawing.Size(55, 21)
        Me.cmbUF.TabIndex = 0
        '
        'lblUF
        '
        Me.lblUF.AutoSize = True
        Me.lblUF.Location = New System.Drawing.Point(0, 3)
        Me.lblUF.Name = "lblUF"
        Me.lblUF.Size = New System.Drawing.Size(27, 13)
        Me.lblUF.TabIndex = 1
        Me.lblUF.Text = "UF: "
        '
        'prUF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblUF)
        Me.Controls.Add(Me.cmbUF)
        Me.MinimumSize = New System.Drawing.Size(80, 21)
        Me.Name = "prUF"
        Me.Size = New System.Drawing.Size(88, 21)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbUF As System.Windows.Forms.ComboBox
    Friend WithEvents lblUF As System.Windows.Forms.Label
End Class
