<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPesquisarIndividuoInfoPessoais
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
        Me.prNomeCondutor = New JalsaRia.prCombo
        Me.prNomePai = New JalsaRia.prTextBox
        Me.prNomeMae = New JalsaRia.prTextBox
        Me.prDthNascimento = New JalsaRia.prTextBox
        Me.prSexo = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'prNomeCondutor
        '
        Me.prNomeCondutor.AceitaAcentos = True
        Me.prNomeCondutor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prNomeCondutor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prNomeCondutor.ChaveHistorico = "PesqNomeCondutor"
        Me.prNomeCondutor.ColDelim = "|"
        Me.prNomeCondutor.DisplayMember = ""
        Me.prNomeCondutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prNomeCondutor.LabelText = "Nome:"
        Me.prNomeCondutor.LeftControl = 50
        Me.prNomeCondutor.ListIndex = -1
        Me.prNomeCondutor.Location = New System.Drawing.Point(3, 3)
        Me.prNomeCondutor.MaxLength = 0
        Me.prNomeCondutor.Name = "prNomeCondutor"
        Me.prNomeCondutor.ReadOnly = False
        Me.prNomeCondutor.ReadOnly_ = False
        Me.prNomeCondutor.SelectedIndex = -1
        Me.prNomeCondutor.SelectedItem = Nothing
        Me.prNomeCondutor.SelectionLength = -1
        Me.prNomeCondutor.SelectionStart = -1
        Me.prNomeCondutor.Size = New System.Drawing.Size(375, 21)
        Me.prNomeCondutor.SomenteMaiusculas = False
        Me.prNomeCondutor.Sorted = False
        Me.prNomeCondutor.TabIndex = 24
        Me.prNomeCondutor.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prNomeCondutor.UsarHistorico = True
        Me.prNomeCondutor.Value = Nothing
        Me.prNomeCondutor.ValueCol = 0
        Me.prNomeCondutor.ValueMember = ""
        '
        'prNomePai
        '
        Me.prNomePai.AccessibleRole = Nothing
        Me.prNomePai.AceitaAcentos = False
        Me.prNomePai.AutoCompleteMask = False
        Me.prNomePai.AutoScrollMargin = Nothing
        Me.prNomePai.AutoScrollMinSize = Nothing
        Me.prNomePai.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomePai.BackColor = System.Drawing.Color.Transparent
        Me.prNomePai.BackgroundImage = Nothing
        Me.prNomePai.BackgroundImageLayout = Nothing
        Me.prNomePai.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomePai.BorderStyle = Nothing
        Me.prNomePai.CausesValidation = Nothing
        Me.prNomePai.ComMascara = False
        Me.prNomePai.LabelText = "Pai: "
        Me.prNomePai.LeftControl = 50
        Me.prNomePai.LimpaQuandoZero = True
        Me.prNomePai.Location = New System.Drawing.Point(3, 56)
        Me.prNomePai.Mask = ""
        Me.prNomePai.MaxLenght = 0
        Me.prNomePai.MaxLength = 0
        Me.prNomePai.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prNomePai.Multiline = False
        Me.prNomePai.Name = "prNomePai"
        Me.prNomePai.NoBorderReadOnly = False
        Me.prNomePai.ReadOnly = False
        Me.prNomePai.ReadOnly_ = False
        Me.prNomePai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomePai.SelectedText = ""
        Me.prNomePai.SelectionLength = 0
        Me.prNomePai.SelectionStart = 0
        Me.prNomePai.Size = New System.Drawing.Size(375, 20)
        Me.prNomePai.SomenteMaiusculas = False
        Me.prNomePai.TabelaAceitos = ""
        Me.prNomePai.TabelaNaoAceitos = ""
        Me.prNomePai.TabIndex = 23
        Me.prNomePai.TextValor = 0
        Me.prNomePai.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomePai.UsarAceitosNaoAceitos = False
        Me.prNomePai.UseWaitCursor = Nothing
        Me.prNomePai.VlrMaxDecimais = CType(0, Short)
        Me.prNomePai.VlrMaxTamanho = CType(0, Short)
        '
        'prNomeMae
        '
        Me.prNomeMae.AccessibleRole = Nothing
        Me.prNomeMae.AceitaAcentos = False
        Me.prNomeMae.AutoCompleteMask = False
        Me.prNomeMae.AutoScrollMargin = Nothing
        Me.prNomeMae.AutoScrollMinSize = Nothing
        Me.prNomeMae.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomeMae.BackColor = System.Drawing.Color.Transparent
        Me.prNomeMae.BackgroundImage = Nothing
        Me.prNomeMae.BackgroundImageLayout = Nothing
        Me.prNomeMae.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeMae.BorderStyle = Nothing
        Me.prNomeMae.CausesValidation = Nothing
        Me.prNomeMae.ComMascara = False
        Me.prNomeMae.LabelText = "Mãe: "
        Me.prNomeMae.LeftControl = 50
        Me.prNomeMae.LimpaQuandoZero = True
        Me.prNomeMae.Location = New System.Drawing.Point(3, 30)
        Me.prNomeMae.Mask = ""
        Me.prNomeMae.MaxLenght = 0
        Me.prNomeMae.MaxLength = 0
        Me.prNomeMae.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prNomeMae.Multiline = False
        Me.prNomeMae.Name = "prNomeMae"
        Me.prNomeMae.NoBorderReadOnly = False
        Me.prNomeMae.ReadOnly = False
        Me.prNomeMae.ReadOnly_ = False
        Me.prNomeMae.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeMae.SelectedText = ""
        Me.prNomeMae.SelectionLength = 0
        Me.prNomeMae.SelectionStart = 0
        Me.prNomeMae.Size = New System.Drawing.Size(375, 20)
        Me.prNomeMae.SomenteMaiusculas = False
        Me.prNomeMae.TabelaAceitos = ""
        Me.prNomeMae.TabelaNaoAceitos = ""
        Me.prNomeMae.TabIndex = 21
        Me.prNomeMae.TextValor = 0
        Me.prNomeMae.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeMae.UsarAceitosNaoAceitos = False
        Me.prNomeMae.UseWaitCursor = Nothing
        Me.prNomeMae.VlrMaxDecimais = CType(0, Short)
        Me.prNomeMae.VlrMaxTamanho = CType(0, Short)
        '
        'prDthNascimento
        '
        Me.prDthNascimento.AccessibleRole = Nothing
        Me.prDthNascimento.AceitaAcentos = False
        Me.prDthNascimento.AutoCompleteMask = False
        Me.prDthNascimento.AutoScrollMargin = Nothing
        Me.prDthNascimento.AutoScrollMinSize = Nothing
        Me.prDthNascimento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthNascimento.BackColor = System.Drawing.Color.Transparent
        Me.prDthNascimento.BackgroundImage = Nothing
        Me.prDthNascimento.BackgroundImageLayout = Nothing
        Me.prDthNascimento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthNascimento.BorderStyle = Nothing
        Me.prDthNascimento.CausesValidation = Nothing
        Me.prDthNascimento.ComMascara = True
        Me.prDthNascimento.LabelText = "Data Nascimento: "
        Me.prDthNascimento.LeftControl = 100
        Me.prDthNascimento.LimpaQuandoZero = True
        Me.prDthNascimento.Location = New System.Drawing.Point(384, 3)
        Me.prDthNascimento.Mask = "##/##/####"
        Me.prDthNascimento.MaxLenght = 0
        Me.prDthNascimento.MaxLength = 0
        Me.prDthNascimento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prDthNascimento.Multiline = False
        Me.prDthNascimento.Name = "prDthNascimento"
        Me.prDthNascimento.NoBorderReadOnly = False
        Me.prDthNascimento.ReadOnly = False
        Me.prDthNascimento.ReadOnly_ = False
        Me.prDthNascimento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthNascimento.SelectedText = ""
        Me.prDthNascimento.SelectionLength = 0
        Me.prDthNascimento.SelectionStart = 0
        Me.prDthNascimento.Size = New System.Drawing.Size(166, 20)
        Me.prDthNascimento.SomenteMaiusculas = False
        Me.prDthNascimento.TabelaAceitos = ""
        Me.prDthNascimento.TabelaNaoAceitos = ""
        Me.prDthNascimento.TabIndex = 20
        Me.prDthNascimento.TextValor = 0
        Me.prDthNascimento.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prDthNascimento.UsarAceitosNaoAceitos = False
        Me.prDthNascimento.UseWaitCursor = Nothing
        Me.prDthNascimento.VlrMaxDecimais = CType(0, Short)
        Me.prDthNascimento.VlrMaxTamanho = CType(0, Short)
        '
        'prSexo
        '
        Me.prSexo.AceitaAcentos = True
        Me.prSexo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prSexo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prSexo.ChaveHistorico = ""
        Me.prSexo.ColDelim = "|"
        Me.prSexo.DisplayMember = ""
        Me.prSexo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prSexo.LabelText = "Sexo: "
        Me.prSexo.LeftControl = 80
        Me.prSexo.ListIndex = -1
        Me.prSexo.Location = New System.Drawing.Point(384, 30)
        Me.prSexo.MaxLength = 0
        Me.prSexo.Name = "prSexo"
        Me.prSexo.ReadOnly = False
        Me.prSexo.ReadOnly_ = False
        Me.prSexo.SelectedIndex = -1
        Me.prSexo.SelectedItem = Nothing
        Me.prSexo.SelectionLength = -1
        Me.prSexo.SelectionStart = -1
        Me.prSexo.Size = New System.Drawing.Size(166, 21)
        Me.prSexo.SomenteMaiusculas = False
        Me.prSexo.Sorted = False
        Me.prSexo.TabIndex = 22
        Me.prSexo.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.prSexo.UsarHistorico = False
        Me.prSexo.Value = Nothing
        Me.prSexo.ValueCol = 1
        Me.prSexo.ValueMember = ""
        '
        'ucPesquisarIndividuoInfoPessoais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prNomeCondutor)
        Me.Controls.Add(Me.prNomePai)
        Me.Controls.Add(Me.prNomeMae)
        Me.Controls.Add(Me.prDthNascimento)
        Me.Controls.Add(Me.prSexo)
        Me.Name = "ucPesquisarIndividuoInfoPessoais"
        Me.Size = New System.Drawing.Size(553, 79)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prNomeCondutor As JalsaRia.prCombo
    Friend WithEvents prNomePai As JalsaRia.prTextBox
    Friend WithEvents prNomeMae As JalsaRia.prTextBox
    Friend WithEvents prDthNascimento As JalsaRia.prTextBox
    Friend WithEvents prSexo As JalsaRia.prCombo

End Class
