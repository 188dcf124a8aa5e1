<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prCombo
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuRecortar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopiar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuColar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExcluir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSelecionarTudo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(3, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRecortar, Me.mnuCopiar, Me.mnuColar, Me.mnuExcluir, Me.ToolStripSeparator1, Me.mnuSelecionarTudo})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 120)
        '
        'mnuRecortar
        '
        Me.mnuRecortar.Name = "mnuRecortar"
        Me.mnuRecortar.Size = New System.Drawing.Size(156, 22)
        Me.mnuRecortar.Text = "Recortar"
        '
        'mnuCopiar
        '
        Me.mnuCopiar.Name = "mnuCopiar"
        Me.mnuCopiar.Size = New System.Drawing.Size(156, 22)
        Me.mnuCopiar.Text = "Copiar"
        '
        'mnuColar
        '
        Me.mnuColar.Name = "mnuColar"
        Me.mnuColar.Size = New System.Drawing.Size(156, 22)
        Me.mnuColar.Text = "Colar"
        '
        'mnuExcluir
        '
        Me.mnuExcluir.Name = "mnuExcluir"
        Me.mnuExcluir.Size = New System.Drawing.Size(156, 22)
        Me.mnuExcluir.Text = "Excluir"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'mnuSelecionarTudo
        '
        Me.mnuSelecionarTudo.Name = "mnuSelecionarTudo"
        Me.mnuSelecionarTudo.Size = New System.Drawing.Size(156, 22)
        Me.mnuSelecionarTudo.Text = "Selecionar tudo"
        '
        'prCombo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "prCombo"
        Me.Size = New System.Drawing.Size(106, 21)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuRecortar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopiar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuColar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExcluir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSelecionarTudo As System.Windows.Forms.ToolStripMenuItem

End Class
