<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestaConsultaAR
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
        Me.btnTestar = New System.Windows.Forms.Button()
        Me.txtResultados = New System.Windows.Forms.TextBox()
        Me.prCodProcesso = New JalsaRia.prTextBox()
        Me.SuspendLayout()
        '
        'btnTestar
        '
        Me.btnTestar.Location = New System.Drawing.Point(241, 12)
        Me.btnTestar.Name = "btnTestar"
        Me.btnTestar.Size = New System.Drawing.Size(75, 23)
        Me.btnTestar.TabIndex = 0
        Me.btnTestar.Text = "Testar"
        Me.btnTestar.UseVisualStyleBackColor = True
        '
        'txtResultados
        '
        Me.txtResultados.AcceptsTab = True
        Me.txtResultados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtResultados.Location = New System.Drawing.Point(12, 41)
        Me.txtResultados.Multiline = True
        Me.txtResultados.Name = "txtResultados"
        Me.txtResultados.ReadOnly = True
        Me.txtResultados.Size = New System.Drawing.Size(815, 298)
        Me.txtResultados.TabIndex = 2
        '
        'prCodProcesso
        '
        Me.prCodProcesso.AccessibleRole = Nothing
        Me.prCodProcesso.AceitaAcentos = True
        Me.prCodProcesso.AutoCompleteMask = False
        Me.prCodProcesso.AutoScrollMargin = Nothing
        Me.prCodProcesso.AutoScrollMinSize = Nothing
        Me.prCodProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodProcesso.BackColor = System.Drawing.Color.Transparent
        Me.prCodProcesso.BackgroundImage = Nothing
        Me.prCodProcesso.BackgroundImageLayout = Nothing
        Me.prCodProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodProcesso.BorderStyle = Nothing
        Me.prCodProcesso.CausesValidation = Nothing
        Me.prCodProcesso.ComMascara = False
        Me.prCodProcesso.LabelText = "Cód. Processo:"
        Me.prCodProcesso.LeftControl = 84
        Me.prCodProcesso.LimpaQuandoZero = True
        Me.prCodProcesso.Location = New System.Drawing.Point(13, 13)
        Me.prCodProcesso.Mask = Nothing
        Me.prCodProcesso.MaxLenght = 0
        Me.prCodProcesso.MaxLength = 0
        Me.prCodProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodProcesso.Multiline = False
        Me.prCodProcesso.Name = "prCodProcesso"
        Me.prCodProcesso.NoBorderReadOnly = False
        Me.prCodProcesso.ReadOnly = False
        Me.prCodProcesso.ReadOnly_ = False
        Me.prCodProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodProcesso.SelectedText = ""
        Me.prCodProcesso.SelectionLength = 0
        Me.prCodProcesso.SelectionStart = 0
        Me.prCodProcesso.Size = New System.Drawing.Size(222, 20)
        Me.prCodProcesso.SomenteMaiusculas = False
        Me.prCodProcesso.TabelaAceitos = ""
        Me.prCodProcesso.TabelaNaoAceitos = ""
        Me.prCodProcesso.TabIndex = 3
        Me.prCodProcesso.TextValor = CType(0, Long)
        Me.prCodProcesso.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodProcesso.UsarAceitosNaoAceitos = False
        Me.prCodProcesso.UseWaitCursor = Nothing
        Me.prCodProcesso.VlrMaxDecimais = CType(0, Short)
        Me.prCodProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'frmTestaConsultaAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 351)
        Me.Controls.Add(Me.prCodProcesso)
        Me.Controls.Add(Me.txtResultados)
        Me.Controls.Add(Me.btnTestar)
        Me.Name = "frmTestaConsultaAR"
        Me.Text = "Testar Consulta de AR"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTestar As System.Windows.Forms.Button
    Friend WithEvents txtResultados As System.Windows.Forms.TextBox
    Friend WithEvents prCodProcesso As JalsaRia.prTextBox
End Class
