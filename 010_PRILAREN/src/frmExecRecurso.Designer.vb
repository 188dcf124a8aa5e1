<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExecRecurso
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExecRecurso))
        Me.prOK = New JalsaRia.prOkCancelarAjuda
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.prProcPenalidade = New JalsaRia.prTextBox
        Me.prExecRecurso = New PRILAREN.ucExecRecurso
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOK
        '
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(604, 12)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(74, 80)
        Me.prOK.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.prProcPenalidade)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 292)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(586, 51)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados Protocolados:"
        '
        'prProcPenalidade
        '
        Me.prProcPenalidade.AccessibleRole = Nothing
        Me.prProcPenalidade.AceitaAcentos = False
        Me.prProcPenalidade.AutoScrollMargin = Nothing
        Me.prProcPenalidade.AutoScrollMinSize = Nothing
        Me.prProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prProcPenalidade.BackgroundImage = Nothing
        Me.prProcPenalidade.BackgroundImageLayout = Nothing
        Me.prProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prProcPenalidade.BorderStyle = Nothing
        Me.prProcPenalidade.CausesValidation = Nothing
        Me.prProcPenalidade.ComMascara = True
        Me.prProcPenalidade.LabelText = "Processo Penalidade: "
        Me.prProcPenalidade.LeftControl = 115
        Me.prProcPenalidade.Location = New System.Drawing.Point(6, 19)
        Me.prProcPenalidade.Mask = "####/#######-#"
        Me.prProcPenalidade.MaxLenght = 0
        Me.prProcPenalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prProcPenalidade.Multiline = False
        Me.prProcPenalidade.Name = "prProcPenalidade"
        Me.prProcPenalidade.NoBorderReadOnly = True
        Me.prProcPenalidade.ReadOnly = True
        Me.prProcPenalidade.ReadOnly_ = True
        Me.prProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prProcPenalidade.SelectedText = ""
        Me.prProcPenalidade.SelectionLength = 0
        Me.prProcPenalidade.SelectionStart = 0
        Me.prProcPenalidade.Size = New System.Drawing.Size(270, 20)
        Me.prProcPenalidade.SomenteMaiusculas = False
        Me.prProcPenalidade.TabelaAceitos = ""
        Me.prProcPenalidade.TabelaNaoAceitos = ""
        Me.prProcPenalidade.TabIndex = 7
        Me.prProcPenalidade.TabStop = False
        Me.prProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prProcPenalidade.UseWaitCursor = Nothing
        '
        'prExecRecurso
        '
        Me.prExecRecurso.CodigoServico = 0
        Me.prExecRecurso.Location = New System.Drawing.Point(12, 12)
        Me.prExecRecurso.Name = "prExecRecurso"
        Me.prExecRecurso.Size = New System.Drawing.Size(586, 274)
        Me.prExecRecurso.TabIndex = 7
        '
        'frmExecRecurso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 353)
        Me.Controls.Add(Me.prExecRecurso)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.prOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExecRecurso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Execução de Recurso de PSDD"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOK As JalsaRia.prOkCancelarAjuda
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prProcPenalidade As JalsaRia.prTextBox
    Friend WithEvents prExecRecurso As PRILAREN.ucExecRecurso
End Class
