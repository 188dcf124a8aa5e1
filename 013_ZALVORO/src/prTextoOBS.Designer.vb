<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prTextoOBS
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
        Me.components = New System.ComponentModel.Container
        Me.txtOBS = New JalsaRia.prTextBox
        Me.lblOBS = New System.Windows.Forms.Label
        Me.lblCaracteresRestantes = New System.Windows.Forms.Label
        Me.txtQTD = New System.Windows.Forms.TextBox
        Me.tooltipObs = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'txtOBS
        '
        Me.txtOBS.AccessibleRole = Nothing
        Me.txtOBS.AceitaAcentos = True
        Me.txtOBS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOBS.AutoCompleteMask = False
        Me.txtOBS.AutoScrollMargin = Nothing
        Me.txtOBS.AutoScrollMinSize = Nothing
        Me.txtOBS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOBS.BackColor = System.Drawing.Color.Transparent
        Me.txtOBS.BackgroundImage = Nothing
        Me.txtOBS.BackgroundImageLayout = Nothing
        Me.txtOBS.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOBS.BorderStyle = Nothing
        Me.txtOBS.CausesValidation = Nothing
        Me.txtOBS.ComMascara = False
        Me.txtOBS.LabelText = Nothing
        Me.txtOBS.LeftControl = 0
        Me.txtOBS.LimpaQuandoZero = True
        Me.txtOBS.Location = New System.Drawing.Point(0, 26)
        Me.txtOBS.Mask = ""
        Me.txtOBS.MaxLenght = 0
        Me.txtOBS.MaxLength = 0
        Me.txtOBS.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOBS.Multiline = True
        Me.txtOBS.Name = "txtOBS"
        Me.txtOBS.NoBorderReadOnly = False
        Me.txtOBS.ReadOnly = False
        Me.txtOBS.ReadOnly_ = False
        Me.txtOBS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOBS.SelectedText = ""
        Me.txtOBS.SelectionLength = 0
        Me.txtOBS.SelectionStart = 0
        Me.txtOBS.Size = New System.Drawing.Size(450, 185)
        Me.txtOBS.SomenteMaiusculas = False
        Me.txtOBS.TabelaAceitos = ""
        Me.txtOBS.TabelaNaoAceitos = "'"""
        Me.txtOBS.TabIndex = 0
        Me.txtOBS.TextValor = 0
        Me.txtOBS.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtOBS.UsarAceitosNaoAceitos = True
        Me.txtOBS.UseWaitCursor = Nothing
        Me.txtOBS.VlrMaxDecimais = CType(0, Short)
        Me.txtOBS.VlrMaxTamanho = CType(0, Short)
        '
        'lblOBS
        '
        Me.lblOBS.AutoSize = True
        Me.lblOBS.Location = New System.Drawing.Point(0, 3)
        Me.lblOBS.Name = "lblOBS"
        Me.lblOBS.Size = New System.Drawing.Size(32, 13)
        Me.lblOBS.TabIndex = 2
        Me.lblOBS.Text = "OBS:"
        '
        'lblCaracteresRestantes
        '
        Me.lblCaracteresRestantes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaracteresRestantes.AutoSize = True
        Me.lblCaracteresRestantes.Location = New System.Drawing.Point(304, 3)
        Me.lblCaracteresRestantes.Name = "lblCaracteresRestantes"
        Me.lblCaracteresRestantes.Size = New System.Drawing.Size(107, 13)
        Me.lblCaracteresRestantes.TabIndex = 3
        Me.lblCaracteresRestantes.Text = "Caracteres restantes:"
        '
        'txtQTD
        '
        Me.txtQTD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQTD.BackColor = System.Drawing.SystemColors.Window
        Me.txtQTD.Location = New System.Drawing.Point(417, 0)
        Me.txtQTD.Name = "txtQTD"
        Me.txtQTD.ReadOnly = True
        Me.txtQTD.Size = New System.Drawing.Size(33, 20)
        Me.txtQTD.TabIndex = 1
        Me.txtQTD.TabStop = False
        Me.txtQTD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'prTextoOBS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblOBS)
        Me.Controls.Add(Me.txtOBS)
        Me.Controls.Add(Me.lblCaracteresRestantes)
        Me.Controls.Add(Me.txtQTD)
        Me.Name = "prTextoOBS"
        Me.Size = New System.Drawing.Size(450, 211)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOBS As JalsaRia.prTextBox
    Friend WithEvents lblOBS As System.Windows.Forms.Label
    Friend WithEvents lblCaracteresRestantes As System.Windows.Forms.Label
    Friend WithEvents txtQTD As System.Windows.Forms.TextBox
    Friend WithEvents tooltipObs As System.Windows.Forms.ToolTip
End Class
