<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuantCondSuspCass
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
        Me.prCondSuspensos = New JalsaRia.prTextBox
        Me.prCondSuspensosCumprindo = New JalsaRia.prTextBox
        Me.prCondCassados = New JalsaRia.prTextBox
        Me.prCondCassadosCumprindo = New JalsaRia.prTextBox
        Me.prAtualizar = New JalsaRia.prButton
        Me.SuspendLayout()
        '
        'prCondSuspensos
        '
        Me.prCondSuspensos.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondSuspensos.VlrMaxDecimais = CType(0, Byte)
        Me.prCondSuspensos.LabelText = "Quantidade de Condutores Suspensos:"
        Me.prCondSuspensos.LeftControl = 306
        Me.prCondSuspensos.LimpaQuandoZero = True
        Me.prCondSuspensos.Location = New System.Drawing.Point(12, 12)
        Me.prCondSuspensos.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondSuspensos.Name = "prCondSuspensos"
        Me.prCondSuspensos.NoBorderReadOnly = True
        Me.prCondSuspensos.ReadOnly = True
        Me.prCondSuspensos.Size = New System.Drawing.Size(430, 20)
        Me.prCondSuspensos.TabIndex = 6
        Me.prCondSuspensos.TabStop = False
        Me.prCondSuspensos.VlrMaxTamanho = CType(12, Byte)
        Me.prCondSuspensos.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prCondSuspensosCumprindo
        '
        Me.prCondSuspensosCumprindo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondSuspensosCumprindo.VlrMaxDecimais = CType(0, Byte)
        Me.prCondSuspensosCumprindo.LabelText = "Quantidade de Condutores Suspensos Cumprindo Penalidade:"
        Me.prCondSuspensosCumprindo.LeftControl = 306
        Me.prCondSuspensosCumprindo.LimpaQuandoZero = True
        Me.prCondSuspensosCumprindo.Location = New System.Drawing.Point(12, 38)
        Me.prCondSuspensosCumprindo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondSuspensosCumprindo.Name = "prCondSuspensosCumprindo"
        Me.prCondSuspensosCumprindo.NoBorderReadOnly = True
        Me.prCondSuspensosCumprindo.ReadOnly = True
        Me.prCondSuspensosCumprindo.Size = New System.Drawing.Size(430, 20)
        Me.prCondSuspensosCumprindo.TabIndex = 7
        Me.prCondSuspensosCumprindo.TabStop = False
        Me.prCondSuspensosCumprindo.VlrMaxTamanho = CType(12, Byte)
        Me.prCondSuspensosCumprindo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prCondCassados
        '
        Me.prCondCassados.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondCassados.VlrMaxDecimais = CType(0, Byte)
        Me.prCondCassados.LabelText = "Quantidade de Condutores Cassados:"
        Me.prCondCassados.LeftControl = 306
        Me.prCondCassados.LimpaQuandoZero = True
        Me.prCondCassados.Location = New System.Drawing.Point(12, 64)
        Me.prCondCassados.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondCassados.Name = "prCondCassados"
        Me.prCondCassados.NoBorderReadOnly = True
        Me.prCondCassados.ReadOnly = True
        Me.prCondCassados.Size = New System.Drawing.Size(430, 20)
        Me.prCondCassados.TabIndex = 8
        Me.prCondCassados.TabStop = False
        Me.prCondCassados.VlrMaxTamanho = CType(12, Byte)
        Me.prCondCassados.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prCondCassadosCumprindo
        '
        Me.prCondCassadosCumprindo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCondCassadosCumprindo.VlrMaxDecimais = CType(0, Byte)
        Me.prCondCassadosCumprindo.LabelText = "Quantidade de Condutores Cassados Cumprindo Penalidade:"
        Me.prCondCassadosCumprindo.LeftControl = 306
        Me.prCondCassadosCumprindo.LimpaQuandoZero = True
        Me.prCondCassadosCumprindo.Location = New System.Drawing.Point(12, 90)
        Me.prCondCassadosCumprindo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCondCassadosCumprindo.Name = "prCondCassadosCumprindo"
        Me.prCondCassadosCumprindo.NoBorderReadOnly = True
        Me.prCondCassadosCumprindo.ReadOnly = True
        Me.prCondCassadosCumprindo.Size = New System.Drawing.Size(430, 20)
        Me.prCondCassadosCumprindo.TabIndex = 9
        Me.prCondCassadosCumprindo.TabStop = False
        Me.prCondCassadosCumprindo.VlrMaxTamanho = CType(12, Byte)
        Me.prCondCassadosCumprindo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prAtualizar
        '
        Me.prAtualizar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.prAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.prAtualizar.Image = Nothing
        Me.prAtualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.prAtualizar.Location = New System.Drawing.Point(12, 116)
        Me.prAtualizar.Name = "prAtualizar"
        Me.prAtualizar.Size = New System.Drawing.Size(75, 23)
        Me.prAtualizar.TabIndex = 10
        Me.prAtualizar.Text = "Atualizar"
        Me.prAtualizar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmQuantCondSuspCass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 147)
        Me.Controls.Add(Me.prAtualizar)
        Me.Controls.Add(Me.prCondCassadosCumprindo)
        Me.Controls.Add(Me.prCondCassados)
        Me.Controls.Add(Me.prCondSuspensosCumprindo)
        Me.Controls.Add(Me.prCondSuspensos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuantCondSuspCass"
        Me.Text = "Quantitativo de Condutores Suspensos / Cassados"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prCondSuspensos As JalsaRia.prTextBox
    Friend WithEvents prCondSuspensosCumprindo As JalsaRia.prTextBox
    Friend WithEvents prCondCassados As JalsaRia.prTextBox
    Friend WithEvents prCondCassadosCumprindo As JalsaRia.prTextBox
    Friend WithEvents prAtualizar As JalsaRia.prButton
End Class
