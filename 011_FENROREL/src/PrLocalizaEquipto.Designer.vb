<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrLocalizaEquipto
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents prCodigo As JalsaRia.prCombo
    Friend WithEvents cmdLocalizar As JalsaRia.prButton
    Friend WithEvents txtDescEquipto As JalsaRia.prTextBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrLocalizaEquipto))
        Me.txtDescEquipto = New JalsaRia.prTextBox
        Me.cmdLocalizar = New JalsaRia.prButton
        Me.prCodigo = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'txtDescEquipto
        '
        Me.txtDescEquipto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDescEquipto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescEquipto.TabelaAceitos = ""
        Me.txtDescEquipto.TabelaNaoAceitos = ""
        Me.txtDescEquipto.LabelText = ""
        Me.txtDescEquipto.LeftControl = 0
        Me.txtDescEquipto.Location = New System.Drawing.Point(206, 0)
        Me.txtDescEquipto.Mask = ""
        Me.txtDescEquipto.MaxLength = 0
        Me.txtDescEquipto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescEquipto.Multiline = False
        Me.txtDescEquipto.Name = "txtDescEquipto"
        Me.txtDescEquipto.NoBorderReadOnly = True
        Me.txtDescEquipto.ReadOnly = True
        Me.txtDescEquipto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescEquipto.Size = New System.Drawing.Size(207, 20)
        Me.txtDescEquipto.SomenteMaiusculas = True
        Me.txtDescEquipto.UsarAceitosNaoAceitos = False
        Me.txtDescEquipto.TabIndex = 4
        Me.txtDescEquipto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'cmdLocalizar
        '
        Me.cmdLocalizar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdLocalizar.Image = CType(resources.GetObject("cmdLocalizar.Image"), System.Drawing.Image)
        Me.cmdLocalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLocalizar.Location = New System.Drawing.Point(170, -1)
        Me.cmdLocalizar.Name = "cmdLocalizar"
        Me.cmdLocalizar.Size = New System.Drawing.Size(25, 21)
        Me.cmdLocalizar.TabIndex = 3
        Me.cmdLocalizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'prCodigo
        '
        Me.prCodigo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCodigo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCodigo.ColDelim = ";"
        Me.prCodigo.DisplayMember = ""
        Me.prCodigo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prCodigo.LabelText = "Cód. Equipto:"
        Me.prCodigo.LeftControl = 100
        Me.prCodigo.Location = New System.Drawing.Point(0, 0)
        Me.prCodigo.MaxLength = 6
        Me.prCodigo.Name = "prCodigo"
        Me.prCodigo.ChaveHistorico = ""
        Me.prCodigo.ReadOnly = False
        Me.prCodigo.Size = New System.Drawing.Size(164, 21)
        Me.prCodigo.SomenteMaiusculas = False
        Me.prCodigo.Sorted = False
        Me.prCodigo.TabIndex = 0
        Me.prCodigo.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.prCodigo.UsarHistorico = False
        Me.prCodigo.ValueCol = 0
        Me.prCodigo.ValueMember = ""
        '
        'PrLocalizaEquipto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtDescEquipto)
        Me.Controls.Add(Me.cmdLocalizar)
        Me.Controls.Add(Me.prCodigo)
        Me.Name = "PrLocalizaEquipto"
        Me.Size = New System.Drawing.Size(416, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
