<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdita_prList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdita_prList))
        Me.grpObjetos = New System.Windows.Forms.GroupBox
        Me.btnParaBaixo = New System.Windows.Forms.Button
        Me.btnParaCima = New System.Windows.Forms.Button
        Me.lstObjetos = New System.Windows.Forms.ListBox
        Me.grpPropriedades = New System.Windows.Forms.GroupBox
        Me.pgrObjeto = New System.Windows.Forms.PropertyGrid
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnRemover = New System.Windows.Forms.Button
        Me.grpObjetos.SuspendLayout()
        Me.grpPropriedades.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpObjetos
        '
        Me.grpObjetos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpObjetos.Controls.Add(Me.btnParaBaixo)
        Me.grpObjetos.Controls.Add(Me.btnParaCima)
        Me.grpObjetos.Controls.Add(Me.lstObjetos)
        Me.grpObjetos.Location = New System.Drawing.Point(12, 12)
        Me.grpObjetos.Name = "grpObjetos"
        Me.grpObjetos.Size = New System.Drawing.Size(188, 318)
        Me.grpObjetos.TabIndex = 2
        Me.grpObjetos.TabStop = False
        Me.grpObjetos.Text = "Colunas:"
        '
        'btnParaBaixo
        '
        Me.btnParaBaixo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParaBaixo.Image = CType(resources.GetObject("btnParaBaixo.Image"), System.Drawing.Image)
        Me.btnParaBaixo.Location = New System.Drawing.Point(158, 50)
        Me.btnParaBaixo.Name = "btnParaBaixo"
        Me.btnParaBaixo.Size = New System.Drawing.Size(24, 24)
        Me.btnParaBaixo.TabIndex = 9
        Me.btnParaBaixo.UseVisualStyleBackColor = True
        '
        'btnParaCima
        '
        Me.btnParaCima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParaCima.Image = CType(resources.GetObject("btnParaCima.Image"), System.Drawing.Image)
        Me.btnParaCima.Location = New System.Drawing.Point(158, 20)
        Me.btnParaCima.Name = "btnParaCima"
        Me.btnParaCima.Size = New System.Drawing.Size(24, 24)
        Me.btnParaCima.TabIndex = 8
        Me.btnParaCima.UseVisualStyleBackColor = True
        '
        'lstObjetos
        '
        Me.lstObjetos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstObjetos.FormattingEnabled = True
        Me.lstObjetos.Location = New System.Drawing.Point(6, 19)
        Me.lstObjetos.Name = "lstObjetos"
        Me.lstObjetos.Size = New System.Drawing.Size(146, 290)
        Me.lstObjetos.TabIndex = 3
        '
        'grpPropriedades
        '
        Me.grpPropriedades.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpPropriedades.Controls.Add(Me.pgrObjeto)
        Me.grpPropriedades.Location = New System.Drawing.Point(206, 12)
        Me.grpPropriedades.Name = "grpPropriedades"
        Me.grpPropriedades.Size = New System.Drawing.Size(407, 318)
        Me.grpPropriedades.TabIndex = 3
        Me.grpPropriedades.TabStop = False
        Me.grpPropriedades.Text = "Propriedades da Coluna:"
        '
        'pgrObjeto
        '
        Me.pgrObjeto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgrObjeto.HelpVisible = False
        Me.pgrObjeto.Location = New System.Drawing.Point(6, 19)
        Me.pgrObjeto.Name = "pgrObjeto"
        Me.pgrObjeto.Size = New System.Drawing.Size(393, 293)
        Me.pgrObjeto.TabIndex = 1
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(531, 334)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(82, 26)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(441, 334)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 334)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(84, 26)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Adicionar"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnRemover
        '
        Me.btnRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemover.Location = New System.Drawing.Point(102, 334)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(84, 26)
        Me.btnRemover.TabIndex = 7
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'frmEdita_prList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 365)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.grpPropriedades)
        Me.Controls.Add(Me.grpObjetos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(482, 319)
        Me.Name = "frmEdita_prList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar prList"
        Me.grpObjetos.ResumeLayout(False)
        Me.grpPropriedades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpObjetos As System.Windows.Forms.GroupBox
    Friend WithEvents grpPropriedades As System.Windows.Forms.GroupBox
    Friend WithEvents lstObjetos As System.Windows.Forms.ListBox
    Friend WithEvents pgrObjeto As System.Windows.Forms.PropertyGrid
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemover As System.Windows.Forms.Button
    Friend WithEvents btnParaCima As System.Windows.Forms.Button
    Friend WithEvents btnParaBaixo As System.Windows.Forms.Button

End Class
