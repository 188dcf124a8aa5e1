<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prRichTextBox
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
    Friend WithEvents tsToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents cboFontName As System.Windows.Forms.ToolStripComboBox
    Private WithEvents cboFontSize As System.Windows.Forms.ToolStripComboBox
    Private WithEvents btnBold As System.Windows.Forms.ToolStripButton
    Private WithEvents btnItalic As System.Windows.Forms.ToolStripButton
    Private WithEvents btnUnderline As System.Windows.Forms.ToolStripButton
    Private WithEvents btnLeftAlign As System.Windows.Forms.ToolStripButton
    Private WithEvents btnCenterAlign As System.Windows.Forms.ToolStripButton
    Private WithEvents btnRightAlign As System.Windows.Forms.ToolStripButton
    Private WithEvents btnFontColor As System.Windows.Forms.ToolStripButton
    Private WithEvents btnHighlight As System.Windows.Forms.ToolStripButton
    Private WithEvents rtbTextArea As System.Windows.Forms.RichTextBox
    Friend WithEvents cdColor As System.Windows.Forms.ColorDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsToolbar = New System.Windows.Forms.ToolStrip
        Me.cboFontName = New System.Windows.Forms.ToolStripComboBox
        Me.cboFontSize = New System.Windows.Forms.ToolStripComboBox
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnBold = New System.Windows.Forms.ToolStripButton
        Me.btnItalic = New System.Windows.Forms.ToolStripButton
        Me.btnUnderline = New System.Windows.Forms.ToolStripButton
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnLeftAlign = New System.Windows.Forms.ToolStripButton
        Me.btnCenterAlign = New System.Windows.Forms.ToolStripButton
        Me.btnRightAlign = New System.Windows.Forms.ToolStripButton
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnFontColor = New System.Windows.Forms.ToolStripButton
        Me.btnHighlight = New System.Windows.Forms.ToolStripButton
        Me.rtbTextArea = New System.Windows.Forms.RichTextBox
        Me.cdColor = New System.Windows.Forms.ColorDialog
        Me.tsToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsToolbar
        '
        Me.tsToolbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tsToolbar.Dock = System.Windows.Forms.DockStyle.None
        Me.tsToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cboFontName, Me.cboFontSize, Me.tsSeparator1, Me.btnBold, Me.btnItalic, Me.btnUnderline, Me.tsSeparator2, Me.btnLeftAlign, Me.btnCenterAlign, Me.btnRightAlign, Me.tsSeparator3, Me.btnFontColor, Me.btnHighlight})
        Me.tsToolbar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsToolbar.Location = New System.Drawing.Point(0, 0)
        Me.tsToolbar.Name = "tsToolbar"
        Me.tsToolbar.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.tsToolbar.Size = New System.Drawing.Size(658, 25)
        Me.tsToolbar.TabIndex = 0
        Me.tsToolbar.Text = "ToolStrip1"
        '
        'cboFontName
        '
        Me.cboFontName.Name = "cboFontName"
        Me.cboFontName.Size = New System.Drawing.Size(298, 25)
        '
        'cboFontSize
        '
        Me.cboFontSize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.cboFontSize.Name = "cboFontSize"
        Me.cboFontSize.Size = New System.Drawing.Size(110, 25)
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnBold
        '
        Me.btnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBold.Image = My.Resources.Resources.negrito
        Me.btnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBold.Name = "btnBold"
        Me.btnBold.Size = New System.Drawing.Size(23, 22)
        Me.btnBold.Text = "ToolStripButton1"
        '
        'btnItalic
        '
        Me.btnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnItalic.Image = My.Resources.Resources.italico
        Me.btnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnItalic.Name = "btnItalic"
        Me.btnItalic.Size = New System.Drawing.Size(23, 22)
        Me.btnItalic.Text = "ToolStripButton2"
        '
        'btnUnderline
        '
        Me.btnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUnderline.Image = My.Resources.Resources.sublinhado
        Me.btnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUnderline.Name = "btnUnderline"
        Me.btnUnderline.Size = New System.Drawing.Size(23, 22)
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnLeftAlign
        '
        Me.btnLeftAlign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLeftAlign.Image = My.Resources.Resources.leftalign
        Me.btnLeftAlign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLeftAlign.Name = "btnLeftAlign"
        Me.btnLeftAlign.Size = New System.Drawing.Size(23, 22)
        Me.btnLeftAlign.Text = "ToolStripButton4"
        '
        'btnCenterAlign
        '
        Me.btnCenterAlign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCenterAlign.Image = My.Resources.Resources.centeralign
        Me.btnCenterAlign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCenterAlign.Name = "btnCenterAlign"
        Me.btnCenterAlign.Size = New System.Drawing.Size(23, 22)
        Me.btnCenterAlign.Text = "ToolStripButton5"
        '
        'btnRightAlign
        '
        Me.btnRightAlign.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRightAlign.Image = My.Resources.Resources.rightalign
        Me.btnRightAlign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRightAlign.Name = "btnRightAlign"
        Me.btnRightAlign.Size = New System.Drawing.Size(23, 22)
        Me.btnRightAlign.Text = "ToolStripButton6"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnFontColor
        '
        Me.btnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFontColor.Image = My.Resources.Resources.color
        Me.btnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFontColor.Name = "btnFontColor"
        Me.btnFontColor.Size = New System.Drawing.Size(23, 22)
        Me.btnFontColor.Text = "ToolStripButton7"
        '
        'btnHighlight
        '
        Me.btnHighlight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnHighlight.Image = My.Resources.Resources.backcolor
        Me.btnHighlight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHighlight.Name = "btnHighlight"
        Me.btnHighlight.Size = New System.Drawing.Size(23, 22)
        Me.btnHighlight.Text = "ToolStripButton8"
        '
        'rtbTextArea
        '
        Me.rtbTextArea.AcceptsTab = True
        Me.rtbTextArea.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbTextArea.Location = New System.Drawing.Point(0, 39)
        Me.rtbTextArea.Margin = New System.Windows.Forms.Padding(4)
        Me.rtbTextArea.Name = "rtbTextArea"
        Me.rtbTextArea.Size = New System.Drawing.Size(652, 432)
        Me.rtbTextArea.TabIndex = 1
        Me.rtbTextArea.Text = ""
        '
        'prRichTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rtbTextArea)
        Me.Controls.Add(Me.tsToolbar)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "prRichTextBox"
        Me.Size = New System.Drawing.Size(656, 472)
        Me.tsToolbar.ResumeLayout(False)
        Me.tsToolbar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
