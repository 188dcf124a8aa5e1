<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroTexto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroTexto))
        Me.ddlTipoTexto = New JalsaRia.prCombo
        Me.txtDescricao = New JalsaRia.prTextBox
        Me.PrOkCancelarAjuda = New JalsaRia.prOkCancelarAjuda
        Me.prTexto = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'ddlTipoTexto
        '
        Me.ddlTipoTexto.AceitaAcentos = True
        Me.ddlTipoTexto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddlTipoTexto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ddlTipoTexto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ddlTipoTexto.ChaveHistorico = ""
        Me.ddlTipoTexto.ColDelim = "|"
        Me.ddlTipoTexto.DisplayMember = ""
        Me.ddlTipoTexto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTipoTexto.LabelText = "Tipo Texto:"
        Me.ddlTipoTexto.LeftControl = 65
        Me.ddlTipoTexto.ListIndex = -1
        Me.ddlTipoTexto.Location = New System.Drawing.Point(12, 12)
        Me.ddlTipoTexto.MaxLength = 0
        Me.ddlTipoTexto.Name = "ddlTipoTexto"
        Me.ddlTipoTexto.ReadOnly = False
        Me.ddlTipoTexto.ReadOnly_ = False
        Me.ddlTipoTexto.SelectedIndex = -1
        Me.ddlTipoTexto.SelectedItem = Nothing
        Me.ddlTipoTexto.SelectionLength = -1
        Me.ddlTipoTexto.SelectionStart = -1
        Me.ddlTipoTexto.Size = New System.Drawing.Size(340, 21)
        Me.ddlTipoTexto.SomenteMaiusculas = False
        Me.ddlTipoTexto.Sorted = True
        Me.ddlTipoTexto.TabIndex = 0
        Me.ddlTipoTexto.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.ddlTipoTexto.UsarHistorico = False
        Me.ddlTipoTexto.Value = Nothing
        Me.ddlTipoTexto.ValueCol = 0
        Me.ddlTipoTexto.ValueMember = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AccessibleRole = Nothing
        Me.txtDescricao.AceitaAcentos = True
        Me.txtDescricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescricao.AutoCompleteMask = False
        Me.txtDescricao.AutoScrollMargin = Nothing
        Me.txtDescricao.AutoScrollMinSize = Nothing
        Me.txtDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescricao.BackColor = System.Drawing.Color.Transparent
        Me.txtDescricao.BackgroundImage = Nothing
        Me.txtDescricao.BackgroundImageLayout = Nothing
        Me.txtDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.BorderStyle = Nothing
        Me.txtDescricao.CausesValidation = Nothing
        Me.txtDescricao.ComMascara = False
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 65
        Me.txtDescricao.LimpaQuandoZero = True
        Me.txtDescricao.Location = New System.Drawing.Point(12, 39)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLenght = 50
        Me.txtDescricao.MaxLength = 50
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = True
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ReadOnly_ = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelectedText = ""
        Me.txtDescricao.SelectionLength = 0
        Me.txtDescricao.SelectionStart = 0
        Me.txtDescricao.Size = New System.Drawing.Size(722, 20)
        Me.txtDescricao.SomenteMaiusculas = False
        Me.txtDescricao.TabelaAceitos = ""
        Me.txtDescricao.TabelaNaoAceitos = ""
        Me.txtDescricao.TabIndex = 1
        Me.txtDescricao.TextValor = 0
        Me.txtDescricao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDescricao.UsarAceitosNaoAceitos = True
        Me.txtDescricao.UseWaitCursor = Nothing
        Me.txtDescricao.VlrMaxDecimais = CType(0, Short)
        Me.txtDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(744, 12)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 3
        '
        'prTexto
        '
        Me.prTexto.AccessibleRole = Nothing
        Me.prTexto.AceitaAcentos = True
        Me.prTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTexto.AutoCompleteMask = False
        Me.prTexto.AutoScrollMargin = Nothing
        Me.prTexto.AutoScrollMinSize = Nothing
        Me.prTexto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTexto.BackColor = System.Drawing.Color.Transparent
        Me.prTexto.BackgroundImage = Nothing
        Me.prTexto.BackgroundImageLayout = Nothing
        Me.prTexto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTexto.BorderStyle = Nothing
        Me.prTexto.CausesValidation = Nothing
        Me.prTexto.ComMascara = False
        Me.prTexto.LabelText = "Texto:"
        Me.prTexto.LeftControl = 65
        Me.prTexto.LimpaQuandoZero = True
        Me.prTexto.Location = New System.Drawing.Point(12, 65)
        Me.prTexto.Mask = ""
        Me.prTexto.MaxLenght = 4000
        Me.prTexto.MaxLength = 4000
        Me.prTexto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTexto.Multiline = True
        Me.prTexto.Name = "prTexto"
        Me.prTexto.NoBorderReadOnly = False
        Me.prTexto.ReadOnly = False
        Me.prTexto.ReadOnly_ = False
        Me.prTexto.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.prTexto.SelectedText = ""
        Me.prTexto.SelectionLength = 0
        Me.prTexto.SelectionStart = 0
        Me.prTexto.Size = New System.Drawing.Size(722, 318)
        Me.prTexto.SomenteMaiusculas = False
        Me.prTexto.TabelaAceitos = ""
        Me.prTexto.TabelaNaoAceitos = ""
        Me.prTexto.TabIndex = 2
        Me.prTexto.TextValor = 0
        Me.prTexto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTexto.UsarAceitosNaoAceitos = False
        Me.prTexto.UseWaitCursor = Nothing
        Me.prTexto.VlrMaxDecimais = CType(0, Short)
        Me.prTexto.VlrMaxTamanho = CType(0, Short)
        '
        'frmCadastroTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 395)
        Me.Controls.Add(Me.prTexto)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.ddlTipoTexto)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroTexto"
        Me.Text = "Cadastro de Texto"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddlTipoTexto As JalsaRia.prCombo
    Friend WithEvents txtDescricao As JalsaRia.prTextBox
    Friend WithEvents PrOkCancelarAjuda As JalsaRia.prOkCancelarAjuda
    Friend WithEvents prTexto As JalsaRia.prTextBox
End Class
