<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisarPRLista
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisarPRLista))
        Me.txtTexto = New JalsaRia.prTextBox
        Me.cboColunas = New JalsaRia.prCombo
        Me.btnLocalizar = New JalsaRia.prButton
        Me.btnCancelar = New JalsaRia.prButton
        Me.chkPalavraInteira = New System.Windows.Forms.CheckBox
        Me.chkDifMaiusMinus = New System.Windows.Forms.CheckBox
        Me.chkAgrupar = New System.Windows.Forms.CheckBox
        Me.chkConsiderarAcentuacao = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'txtTexto
        '
        Me.txtTexto.AccessibleRole = Nothing
        Me.txtTexto.AceitaAcentos = True
        Me.txtTexto.AutoScrollMargin = Nothing
        Me.txtTexto.AutoScrollMinSize = Nothing
        Me.txtTexto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTexto.BackColor = System.Drawing.Color.Transparent
        Me.txtTexto.BackgroundImage = Nothing
        Me.txtTexto.BackgroundImageLayout = Nothing
        Me.txtTexto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTexto.BorderStyle = Nothing
        Me.txtTexto.CausesValidation = Nothing
        Me.txtTexto.ComMascara = False
        Me.txtTexto.LabelText = "Localizar:"
        Me.txtTexto.LeftControl = 70
        Me.txtTexto.Location = New System.Drawing.Point(12, 12)
        Me.txtTexto.Mask = ""
        Me.txtTexto.MaxLenght = 0
        Me.txtTexto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTexto.Multiline = False
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.NoBorderReadOnly = False
        Me.txtTexto.ReadOnly = False
        Me.txtTexto.ReadOnly_ = False
        Me.txtTexto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTexto.SelectedText = ""
        Me.txtTexto.SelectionLength = 0
        Me.txtTexto.SelectionStart = 0
        Me.txtTexto.Size = New System.Drawing.Size(277, 20)
        Me.txtTexto.SomenteMaiusculas = False
        Me.txtTexto.TabelaAceitos = ""
        Me.txtTexto.TabelaNaoAceitos = ""
        Me.txtTexto.TabIndex = 0
        Me.txtTexto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTexto.UsarAceitosNaoAceitos = False
        Me.txtTexto.UseWaitCursor = Nothing
        '
        'cboColunas
        '
        Me.cboColunas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboColunas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboColunas.ChaveHistorico = ""
        Me.cboColunas.ColDelim = "|"
        Me.cboColunas.DisplayMember = ""
        Me.cboColunas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColunas.LabelText = "Procurar em:"
        Me.cboColunas.LeftControl = 70
        Me.cboColunas.Location = New System.Drawing.Point(12, 45)
        Me.cboColunas.MaxLength = 0
        Me.cboColunas.Name = "cboColunas"
        Me.cboColunas.ReadOnly = False
        Me.cboColunas.ReadOnly_ = False
        Me.cboColunas.SelectedIndex = -1
        Me.cboColunas.SelectedItem = Nothing
        Me.cboColunas.SelectionLength = 0
        Me.cboColunas.SelectionStart = 0
        Me.cboColunas.Size = New System.Drawing.Size(277, 21)
        Me.cboColunas.Sorted = False
        Me.cboColunas.TabIndex = 1
        Me.cboColunas.Tipo = CFunGen.enTipo.Alfanumerico
        Me.cboColunas.UsarHistorico = False
        Me.cboColunas.Value = Nothing
        Me.cboColunas.ValueCol = 0
        Me.cboColunas.ValueMember = ""
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Location = New System.Drawing.Point(295, 12)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(114, 27)
        Me.btnLocalizar.TabIndex = 2
        Me.btnLocalizar.Text = "Localizar Próxima"
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(295, 45)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(114, 27)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'chkPalavraInteira
        '
        Me.chkPalavraInteira.AutoSize = True
        Me.chkPalavraInteira.Location = New System.Drawing.Point(82, 82)
        Me.chkPalavraInteira.Name = "chkPalavraInteira"
        Me.chkPalavraInteira.Size = New System.Drawing.Size(94, 17)
        Me.chkPalavraInteira.TabIndex = 4
        Me.chkPalavraInteira.Text = "Palavra Inteira"
        Me.chkPalavraInteira.UseVisualStyleBackColor = True
        '
        'chkDifMaiusMinus
        '
        Me.chkDifMaiusMinus.AutoSize = True
        Me.chkDifMaiusMinus.Location = New System.Drawing.Point(82, 105)
        Me.chkDifMaiusMinus.Name = "chkDifMaiusMinus"
        Me.chkDifMaiusMinus.Size = New System.Drawing.Size(191, 17)
        Me.chkDifMaiusMinus.TabIndex = 5
        Me.chkDifMaiusMinus.Text = "Diferenciar Maiúsculas/Minúsculas"
        Me.chkDifMaiusMinus.UseVisualStyleBackColor = True
        '
        'chkAgrupar
        '
        Me.chkAgrupar.AutoSize = True
        Me.chkAgrupar.Location = New System.Drawing.Point(82, 128)
        Me.chkAgrupar.Name = "chkAgrupar"
        Me.chkAgrupar.Size = New System.Drawing.Size(135, 17)
        Me.chkAgrupar.TabIndex = 6
        Me.chkAgrupar.Text = "Agrupar as ocorrências"
        Me.chkAgrupar.UseVisualStyleBackColor = True
        '
        'chkConsiderarAcentuacao
        '
        Me.chkConsiderarAcentuacao.AutoSize = True
        Me.chkConsiderarAcentuacao.Location = New System.Drawing.Point(82, 151)
        Me.chkConsiderarAcentuacao.Name = "chkConsiderarAcentuacao"
        Me.chkConsiderarAcentuacao.Size = New System.Drawing.Size(137, 17)
        Me.chkConsiderarAcentuacao.TabIndex = 7
        Me.chkConsiderarAcentuacao.Text = "Considerar Acentuação"
        Me.chkConsiderarAcentuacao.UseVisualStyleBackColor = True
        '
        'frmPesquisarPRLista
        '
        Me.AcceptButton = Me.btnLocalizar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(415, 178)
        Me.Controls.Add(Me.chkConsiderarAcentuacao)
        Me.Controls.Add(Me.chkAgrupar)
        Me.Controls.Add(Me.chkDifMaiusMinus)
        Me.Controls.Add(Me.chkPalavraInteira)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.cboColunas)
        Me.Controls.Add(Me.txtTexto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPesquisarPRLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisar na Lista"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTexto As JalsaRia.prTextBox
    Friend WithEvents cboColunas As JalsaRia.prCombo
    Friend WithEvents btnLocalizar As JalsaRia.prButton
    Friend WithEvents btnCancelar As JalsaRia.prButton
    Friend WithEvents chkPalavraInteira As System.Windows.Forms.CheckBox
    Friend WithEvents chkDifMaiusMinus As System.Windows.Forms.CheckBox
    Friend WithEvents chkAgrupar As System.Windows.Forms.CheckBox
    Friend WithEvents chkConsiderarAcentuacao As System.Windows.Forms.CheckBox
End Class
