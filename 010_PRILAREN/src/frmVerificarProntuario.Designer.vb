Imports JalsaRia

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerificarProntuario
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
        Dim DataEnvio As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Destino As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Assunto As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Operador As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVerificarProntuario))
        Me.btnAjuda = New JalsaRia.prButton
        Me.btnFechar = New JalsaRia.prButton
        Me.tabDados = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtLocalExame = New JalsaRia.prTextBox
        Me.txtResultado = New JalsaRia.prTextBox
        Me.txtDataRealizacao = New JalsaRia.prTextBox
        Me.txtExame = New JalsaRia.prTextBox
        Me.txtUFRG = New JalsaRia.prTextBox
        Me.txtRG = New JalsaRia.prTextBox
        Me.txtCNH = New JalsaRia.prTextBox
        Me.txtNomeCondutor = New JalsaRia.prTextBox
        Me.btnEnviarEmail = New JalsaRia.prButton
        Me.btnInstaurarMedida = New JalsaRia.prButton
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PrLista = New JalsaRia.prLista
        Me.btnCancelarMedida = New JalsaRia.prButton
        Me.pnlInfMedica = New System.Windows.Forms.Panel
        Me.prDthInfMed = New JalsaRia.prTextBox
        Me.tabDados.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlInfMedica.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.Location = New System.Drawing.Point(677, 79)
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 18
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(677, 49)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 17
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'tabDados
        '
        Me.tabDados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabDados.Controls.Add(Me.TabPage1)
        Me.tabDados.Location = New System.Drawing.Point(26, 26)
        Me.tabDados.Name = "tabDados"
        Me.tabDados.SelectedIndex = 0
        Me.tabDados.Size = New System.Drawing.Size(616, 208)
        Me.tabDados.TabIndex = 55
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtLocalExame)
        Me.TabPage1.Controls.Add(Me.txtResultado)
        Me.TabPage1.Controls.Add(Me.txtDataRealizacao)
        Me.TabPage1.Controls.Add(Me.txtExame)
        Me.TabPage1.Controls.Add(Me.txtUFRG)
        Me.TabPage1.Controls.Add(Me.txtRG)
        Me.TabPage1.Controls.Add(Me.txtCNH)
        Me.TabPage1.Controls.Add(Me.txtNomeCondutor)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(608, 182)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dados Último Exame:"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtLocalExame
        '
        Me.txtLocalExame.AccessibleRole = Nothing
        Me.txtLocalExame.AceitaAcentos = True
        Me.txtLocalExame.AutoCompleteMask = False
        Me.txtLocalExame.AutoScrollMargin = Nothing
        Me.txtLocalExame.AutoScrollMinSize = Nothing
        Me.txtLocalExame.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLocalExame.BackColor = System.Drawing.Color.Transparent
        Me.txtLocalExame.BackgroundImage = Nothing
        Me.txtLocalExame.BackgroundImageLayout = Nothing
        Me.txtLocalExame.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLocalExame.BorderStyle = Nothing
        Me.txtLocalExame.CausesValidation = Nothing
        Me.txtLocalExame.ComMascara = False
        Me.txtLocalExame.LabelText = "Local Execução do Exame:"
        Me.txtLocalExame.LeftControl = 142
        Me.txtLocalExame.LimpaQuandoZero = True
        Me.txtLocalExame.Location = New System.Drawing.Point(9, 144)
        Me.txtLocalExame.Mask = ""
        Me.txtLocalExame.MaxLenght = 0
        Me.txtLocalExame.MaxLength = 0
        Me.txtLocalExame.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLocalExame.Multiline = False
        Me.txtLocalExame.Name = "txtLocalExame"
        Me.txtLocalExame.NoBorderReadOnly = False
        Me.txtLocalExame.ReadOnly = False
        Me.txtLocalExame.ReadOnly_ = False
        Me.txtLocalExame.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLocalExame.SelectedText = ""
        Me.txtLocalExame.SelectionLength = 0
        Me.txtLocalExame.SelectionStart = 0
        Me.txtLocalExame.Size = New System.Drawing.Size(566, 20)
        Me.txtLocalExame.SomenteMaiusculas = False
        Me.txtLocalExame.TabelaAceitos = ""
        Me.txtLocalExame.TabelaNaoAceitos = ""
        Me.txtLocalExame.TabIndex = 135
        Me.txtLocalExame.TextValor = CType(0, Double)
        Me.txtLocalExame.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtLocalExame.UsarAceitosNaoAceitos = False
        Me.txtLocalExame.UseWaitCursor = Nothing
        Me.txtLocalExame.VlrMaxDecimais = CType(0, Short)
        Me.txtLocalExame.VlrMaxTamanho = CType(0, Short)
        '
        'txtResultado
        '
        Me.txtResultado.AccessibleRole = Nothing
        Me.txtResultado.AceitaAcentos = True
        Me.txtResultado.AutoCompleteMask = False
        Me.txtResultado.AutoScrollMargin = Nothing
        Me.txtResultado.AutoScrollMinSize = Nothing
        Me.txtResultado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtResultado.BackColor = System.Drawing.Color.Transparent
        Me.txtResultado.BackgroundImage = Nothing
        Me.txtResultado.BackgroundImageLayout = Nothing
        Me.txtResultado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtResultado.BorderStyle = Nothing
        Me.txtResultado.CausesValidation = Nothing
        Me.txtResultado.ComMascara = False
        Me.txtResultado.LabelText = "Resultado:"
        Me.txtResultado.LeftControl = 65
        Me.txtResultado.LimpaQuandoZero = True
        Me.txtResultado.Location = New System.Drawing.Point(362, 101)
        Me.txtResultado.Mask = ""
        Me.txtResultado.MaxLenght = 0
        Me.txtResultado.MaxLength = 0
        Me.txtResultado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtResultado.Multiline = False
        Me.txtResultado.Name = "txtResultado"
        Me.txtResultado.NoBorderReadOnly = False
        Me.txtResultado.ReadOnly = False
        Me.txtResultado.ReadOnly_ = False
        Me.txtResultado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtResultado.SelectedText = ""
        Me.txtResultado.SelectionLength = 0
        Me.txtResultado.SelectionStart = 0
        Me.txtResultado.Size = New System.Drawing.Size(213, 20)
        Me.txtResultado.SomenteMaiusculas = False
        Me.txtResultado.TabelaAceitos = ""
        Me.txtResultado.TabelaNaoAceitos = ""
        Me.txtResultado.TabIndex = 134
        Me.txtResultado.TextValor = CType(0, Double)
        Me.txtResultado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtResultado.UsarAceitosNaoAceitos = False
        Me.txtResultado.UseWaitCursor = Nothing
        Me.txtResultado.VlrMaxDecimais = CType(0, Short)
        Me.txtResultado.VlrMaxTamanho = CType(0, Short)
        '
        'txtDataRealizacao
        '
        Me.txtDataRealizacao.AccessibleRole = Nothing
        Me.txtDataRealizacao.AceitaAcentos = True
        Me.txtDataRealizacao.AutoCompleteMask = False
        Me.txtDataRealizacao.AutoScrollMargin = Nothing
        Me.txtDataRealizacao.AutoScrollMinSize = Nothing
        Me.txtDataRealizacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDataRealizacao.BackColor = System.Drawing.Color.Transparent
        Me.txtDataRealizacao.BackgroundImage = Nothing
        Me.txtDataRealizacao.BackgroundImageLayout = Nothing
        Me.txtDataRealizacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataRealizacao.BorderStyle = Nothing
        Me.txtDataRealizacao.CausesValidation = Nothing
        Me.txtDataRealizacao.ComMascara = False
        Me.txtDataRealizacao.LabelText = "Data Realização:"
        Me.txtDataRealizacao.LeftControl = 94
        Me.txtDataRealizacao.LimpaQuandoZero = True
        Me.txtDataRealizacao.Location = New System.Drawing.Point(156, 101)
        Me.txtDataRealizacao.Mask = ""
        Me.txtDataRealizacao.MaxLenght = 0
        Me.txtDataRealizacao.MaxLength = 0
        Me.txtDataRealizacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataRealizacao.Multiline = False
        Me.txtDataRealizacao.Name = "txtDataRealizacao"
        Me.txtDataRealizacao.NoBorderReadOnly = False
        Me.txtDataRealizacao.ReadOnly = False
        Me.txtDataRealizacao.ReadOnly_ = False
        Me.txtDataRealizacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataRealizacao.SelectedText = ""
        Me.txtDataRealizacao.SelectionLength = 0
        Me.txtDataRealizacao.SelectionStart = 0
        Me.txtDataRealizacao.Size = New System.Drawing.Size(200, 20)
        Me.txtDataRealizacao.SomenteMaiusculas = False
        Me.txtDataRealizacao.TabelaAceitos = ""
        Me.txtDataRealizacao.TabelaNaoAceitos = ""
        Me.txtDataRealizacao.TabIndex = 133
        Me.txtDataRealizacao.TextValor = CType(0, Double)
        Me.txtDataRealizacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtDataRealizacao.UsarAceitosNaoAceitos = False
        Me.txtDataRealizacao.UseWaitCursor = Nothing
        Me.txtDataRealizacao.VlrMaxDecimais = CType(0, Short)
        Me.txtDataRealizacao.VlrMaxTamanho = CType(0, Short)
        '
        'txtExame
        '
        Me.txtExame.AccessibleRole = Nothing
        Me.txtExame.AceitaAcentos = True
        Me.txtExame.AutoCompleteMask = False
        Me.txtExame.AutoScrollMargin = Nothing
        Me.txtExame.AutoScrollMinSize = Nothing
        Me.txtExame.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExame.BackColor = System.Drawing.Color.Transparent
        Me.txtExame.BackgroundImage = Nothing
        Me.txtExame.BackgroundImageLayout = Nothing
        Me.txtExame.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtExame.BorderStyle = Nothing
        Me.txtExame.CausesValidation = Nothing
        Me.txtExame.ComMascara = False
        Me.txtExame.LabelText = "Exame:"
        Me.txtExame.LeftControl = 45
        Me.txtExame.LimpaQuandoZero = True
        Me.txtExame.Location = New System.Drawing.Point(9, 101)
        Me.txtExame.Mask = ""
        Me.txtExame.MaxLenght = 0
        Me.txtExame.MaxLength = 0
        Me.txtExame.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtExame.Multiline = False
        Me.txtExame.Name = "txtExame"
        Me.txtExame.NoBorderReadOnly = False
        Me.txtExame.ReadOnly = False
        Me.txtExame.ReadOnly_ = False
        Me.txtExame.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtExame.SelectedText = ""
        Me.txtExame.SelectionLength = 0
        Me.txtExame.SelectionStart = 0
        Me.txtExame.Size = New System.Drawing.Size(133, 20)
        Me.txtExame.SomenteMaiusculas = False
        Me.txtExame.TabelaAceitos = ""
        Me.txtExame.TabelaNaoAceitos = ""
        Me.txtExame.TabIndex = 132
        Me.txtExame.TextValor = CType(0, Double)
        Me.txtExame.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtExame.UsarAceitosNaoAceitos = False
        Me.txtExame.UseWaitCursor = Nothing
        Me.txtExame.VlrMaxDecimais = CType(0, Short)
        Me.txtExame.VlrMaxTamanho = CType(0, Short)
        '
        'txtUFRG
        '
        Me.txtUFRG.AccessibleRole = Nothing
        Me.txtUFRG.AceitaAcentos = True
        Me.txtUFRG.AutoCompleteMask = False
        Me.txtUFRG.AutoScrollMargin = Nothing
        Me.txtUFRG.AutoScrollMinSize = Nothing
        Me.txtUFRG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtUFRG.BackColor = System.Drawing.Color.Transparent
        Me.txtUFRG.BackgroundImage = Nothing
        Me.txtUFRG.BackgroundImageLayout = Nothing
        Me.txtUFRG.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUFRG.BorderStyle = Nothing
        Me.txtUFRG.CausesValidation = Nothing
        Me.txtUFRG.ComMascara = False
        Me.txtUFRG.LabelText = "UF-RG:"
        Me.txtUFRG.LeftControl = 48
        Me.txtUFRG.LimpaQuandoZero = True
        Me.txtUFRG.Location = New System.Drawing.Point(459, 60)
        Me.txtUFRG.Mask = ""
        Me.txtUFRG.MaxLenght = 0
        Me.txtUFRG.MaxLength = 0
        Me.txtUFRG.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUFRG.Multiline = False
        Me.txtUFRG.Name = "txtUFRG"
        Me.txtUFRG.NoBorderReadOnly = False
        Me.txtUFRG.ReadOnly = False
        Me.txtUFRG.ReadOnly_ = False
        Me.txtUFRG.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUFRG.SelectedText = ""
        Me.txtUFRG.SelectionLength = 0
        Me.txtUFRG.SelectionStart = 0
        Me.txtUFRG.Size = New System.Drawing.Size(116, 20)
        Me.txtUFRG.SomenteMaiusculas = False
        Me.txtUFRG.TabelaAceitos = ""
        Me.txtUFRG.TabelaNaoAceitos = ""
        Me.txtUFRG.TabIndex = 131
        Me.txtUFRG.TextValor = CType(0, Double)
        Me.txtUFRG.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtUFRG.UsarAceitosNaoAceitos = False
        Me.txtUFRG.UseWaitCursor = Nothing
        Me.txtUFRG.VlrMaxDecimais = CType(0, Short)
        Me.txtUFRG.VlrMaxTamanho = CType(0, Short)
        '
        'txtRG
        '
        Me.txtRG.AccessibleRole = Nothing
        Me.txtRG.AceitaAcentos = True
        Me.txtRG.AutoCompleteMask = False
        Me.txtRG.AutoScrollMargin = Nothing
        Me.txtRG.AutoScrollMinSize = Nothing
        Me.txtRG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRG.BackColor = System.Drawing.Color.Transparent
        Me.txtRG.BackgroundImage = Nothing
        Me.txtRG.BackgroundImageLayout = Nothing
        Me.txtRG.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRG.BorderStyle = Nothing
        Me.txtRG.CausesValidation = Nothing
        Me.txtRG.ComMascara = False
        Me.txtRG.LabelText = "RG:"
        Me.txtRG.LeftControl = 30
        Me.txtRG.LimpaQuandoZero = True
        Me.txtRG.Location = New System.Drawing.Point(213, 60)
        Me.txtRG.Mask = ""
        Me.txtRG.MaxLenght = 0
        Me.txtRG.MaxLength = 0
        Me.txtRG.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRG.Multiline = False
        Me.txtRG.Name = "txtRG"
        Me.txtRG.NoBorderReadOnly = False
        Me.txtRG.ReadOnly = False
        Me.txtRG.ReadOnly_ = False
        Me.txtRG.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRG.SelectedText = ""
        Me.txtRG.SelectionLength = 0
        Me.txtRG.SelectionStart = 0
        Me.txtRG.Size = New System.Drawing.Size(143, 20)
        Me.txtRG.SomenteMaiusculas = False
        Me.txtRG.TabelaAceitos = ""
        Me.txtRG.TabelaNaoAceitos = ""
        Me.txtRG.TabIndex = 130
        Me.txtRG.TextValor = CType(0, Double)
        Me.txtRG.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtRG.UsarAceitosNaoAceitos = False
        Me.txtRG.UseWaitCursor = Nothing
        Me.txtRG.VlrMaxDecimais = CType(0, Short)
        Me.txtRG.VlrMaxTamanho = CType(0, Short)
        '
        'txtCNH
        '
        Me.txtCNH.AccessibleRole = Nothing
        Me.txtCNH.AceitaAcentos = True
        Me.txtCNH.AutoCompleteMask = False
        Me.txtCNH.AutoScrollMargin = Nothing
        Me.txtCNH.AutoScrollMinSize = Nothing
        Me.txtCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCNH.BackColor = System.Drawing.Color.Transparent
        Me.txtCNH.BackgroundImage = Nothing
        Me.txtCNH.BackgroundImageLayout = Nothing
        Me.txtCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCNH.BorderStyle = Nothing
        Me.txtCNH.CausesValidation = Nothing
        Me.txtCNH.ComMascara = False
        Me.txtCNH.LabelText = "CNH:"
        Me.txtCNH.LeftControl = 38
        Me.txtCNH.LimpaQuandoZero = True
        Me.txtCNH.Location = New System.Drawing.Point(9, 60)
        Me.txtCNH.Mask = ""
        Me.txtCNH.MaxLenght = 0
        Me.txtCNH.MaxLength = 0
        Me.txtCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCNH.Multiline = False
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.NoBorderReadOnly = False
        Me.txtCNH.ReadOnly = False
        Me.txtCNH.ReadOnly_ = False
        Me.txtCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCNH.SelectedText = ""
        Me.txtCNH.SelectionLength = 0
        Me.txtCNH.SelectionStart = 0
        Me.txtCNH.Size = New System.Drawing.Size(138, 20)
        Me.txtCNH.SomenteMaiusculas = False
        Me.txtCNH.TabelaAceitos = ""
        Me.txtCNH.TabelaNaoAceitos = ""
        Me.txtCNH.TabIndex = 129
        Me.txtCNH.TextValor = CType(0, Double)
        Me.txtCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCNH.UsarAceitosNaoAceitos = False
        Me.txtCNH.UseWaitCursor = Nothing
        Me.txtCNH.VlrMaxDecimais = CType(0, Short)
        Me.txtCNH.VlrMaxTamanho = CType(0, Short)
        '
        'txtNomeCondutor
        '
        Me.txtNomeCondutor.AccessibleRole = Nothing
        Me.txtNomeCondutor.AceitaAcentos = True
        Me.txtNomeCondutor.AutoCompleteMask = False
        Me.txtNomeCondutor.AutoScrollMargin = Nothing
        Me.txtNomeCondutor.AutoScrollMinSize = Nothing
        Me.txtNomeCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtNomeCondutor.BackgroundImage = Nothing
        Me.txtNomeCondutor.BackgroundImageLayout = Nothing
        Me.txtNomeCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCondutor.BorderStyle = Nothing
        Me.txtNomeCondutor.CausesValidation = Nothing
        Me.txtNomeCondutor.ComMascara = False
        Me.txtNomeCondutor.LabelText = "Nome Condutor:"
        Me.txtNomeCondutor.LeftControl = 89
        Me.txtNomeCondutor.LimpaQuandoZero = True
        Me.txtNomeCondutor.Location = New System.Drawing.Point(9, 18)
        Me.txtNomeCondutor.Mask = ""
        Me.txtNomeCondutor.MaxLenght = 0
        Me.txtNomeCondutor.MaxLength = 0
        Me.txtNomeCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCondutor.Multiline = False
        Me.txtNomeCondutor.Name = "txtNomeCondutor"
        Me.txtNomeCondutor.NoBorderReadOnly = False
        Me.txtNomeCondutor.ReadOnly = False
        Me.txtNomeCondutor.ReadOnly_ = False
        Me.txtNomeCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCondutor.SelectedText = ""
        Me.txtNomeCondutor.SelectionLength = 0
        Me.txtNomeCondutor.SelectionStart = 0
        Me.txtNomeCondutor.Size = New System.Drawing.Size(566, 20)
        Me.txtNomeCondutor.SomenteMaiusculas = False
        Me.txtNomeCondutor.TabelaAceitos = ""
        Me.txtNomeCondutor.TabelaNaoAceitos = ""
        Me.txtNomeCondutor.TabIndex = 128
        Me.txtNomeCondutor.TextValor = CType(0, Double)
        Me.txtNomeCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNomeCondutor.UsarAceitosNaoAceitos = False
        Me.txtNomeCondutor.UseWaitCursor = Nothing
        Me.txtNomeCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtNomeCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'btnEnviarEmail
        '
        Me.btnEnviarEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviarEmail.Location = New System.Drawing.Point(678, 204)
        Me.btnEnviarEmail.Name = "btnEnviarEmail"
        Me.btnEnviarEmail.Size = New System.Drawing.Size(75, 38)
        Me.btnEnviarEmail.TabIndex = 56
        Me.btnEnviarEmail.Text = "Enviar E-Mail"
        Me.btnEnviarEmail.UseVisualStyleBackColor = True
        '
        'btnInstaurarMedida
        '
        Me.btnInstaurarMedida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInstaurarMedida.Location = New System.Drawing.Point(677, 108)
        Me.btnInstaurarMedida.Name = "btnInstaurarMedida"
        Me.btnInstaurarMedida.Size = New System.Drawing.Size(75, 35)
        Me.btnInstaurarMedida.TabIndex = 57
        Me.btnInstaurarMedida.Text = "Instaurar Medida"
        Me.btnInstaurarMedida.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Location = New System.Drawing.Point(30, 289)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(612, 231)
        Me.TabControl2.TabIndex = 59
        Me.TabControl2.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PrLista)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(604, 205)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "E-mails Enviados :"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PrLista
        '
        Me.PrLista.AccessibleRole = Nothing
        Me.PrLista.AlturaCriterio = 88
        Me.PrLista.AutoScrollMargin = Nothing
        Me.PrLista.AutoScrollMinSize = Nothing
        Me.PrLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista.BackgroundImage = Nothing
        Me.PrLista.BackgroundImageLayout = Nothing
        Me.PrLista.BarraCriteriosInfoMsg = Nothing
        Me.PrLista.BarraCriteriosSSTab = Nothing
        Me.PrLista.BarraStatus = True
        Me.PrLista.BorderStyle = Nothing
        Me.PrLista.BotaoDetalhesAlturaBotao = 23
        Me.PrLista.BotaoDetalhesGerarBotao = True
        Me.PrLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista.BotaoDetalhesVisible = False
        Me.PrLista.BotaoEditarAlturaBotao = 23
        Me.PrLista.BotaoEditarGerarBotao = True
        Me.PrLista.BotaoEditarTitulo = "Editar..."
        Me.PrLista.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista.BotaoEditarToolTip = "Editar"
        Me.PrLista.BotaoEditarVisible = True
        Me.PrLista.BotaoExcluirAlturaBotao = 23
        Me.PrLista.BotaoExcluirGerarBotao = True
        Me.PrLista.BotaoExcluirTitulo = "Excluir"
        Me.PrLista.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista.BotaoExcluirToolTip = "Excluir"
        Me.PrLista.BotaoExcluirVisible = True
        Me.PrLista.BotaoImprimirEnable = False
        Me.PrLista.BotaoImprimirText = "Imprimir"
        Me.PrLista.BotaoImprimirVisible = True
        Me.PrLista.BotaoLimparVisible = False
        Me.PrLista.BotaoLocalizarDefault = False
        Me.PrLista.BotaoLocalizarEnable = False
        Me.PrLista.BotaoLocalizarText = "Localizar"
        Me.PrLista.BotaoLocalizarVisible = False
        Me.PrLista.BotaoMovBaixo = True
        Me.PrLista.BotaoMovCima = True
        Me.PrLista.BotaoNovoAlturaBotao = 23
        Me.PrLista.BotaoNovoGerarBotao = True
        Me.PrLista.BotaoNovoTitulo = "Novo..."
        Me.PrLista.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista.BotaoNovoToolTip = "Novo"
        Me.PrLista.BotaoNovoVisible = True
        Me.PrLista.BotaoOkEnabled = False
        Me.PrLista.BotaoOkTitulo = "OK"
        Me.PrLista.BotaoRodapeEnable = False
        Me.PrLista.BotaoRodapeText = "Mais"
        Me.PrLista.BotaoRodapeVisible = False
        Me.PrLista.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista.BotoesFecharAjuda = False
        Me.PrLista.BotoesLaterais = False
        Me.PrLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista.CabecalhoColunasVisivel = False
        Me.PrLista.CabecalhoMultiLinha = False
        Me.PrLista.CabecalhoTituloImpressao = Nothing
        Me.PrLista.CausesValidation = Nothing
        Me.PrLista.CheckBoxes = False
        DataEnvio.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataEnvio.ColunaFinal = -1
        DataEnvio.ColunaInicial = -1
        DataEnvio.ColunaPai = ""
        DataEnvio.DataPropertyName = ""
        DataEnvio.HeaderText = "Data Envio"
        DataEnvio.Historico_PRCombos = ""
        DataEnvio.Mascara = ""
        DataEnvio.Mostrar_Codigo_Dominio = False
        DataEnvio.Name = "DataEnvio"
        DataEnvio.Nivel = 0
        DataEnvio.Ordenavel = True
        DataEnvio.ReadOnly = True
        DataEnvio.ReadOnly_ = True
        DataEnvio.Somatorio = False
        DataEnvio.Tabela_Dominio = ""
        DataEnvio.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataEnvio.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataEnvio.Visible = True
        DataEnvio.Width = 5
        Destino.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Destino.ColunaFinal = -1
        Destino.ColunaInicial = -1
        Destino.ColunaPai = ""
        Destino.DataPropertyName = ""
        Destino.HeaderText = "Destino"
        Destino.Historico_PRCombos = ""
        Destino.Mascara = ""
        Destino.Mostrar_Codigo_Dominio = False
        Destino.Name = "Destino"
        Destino.Nivel = 0
        Destino.Ordenavel = True
        Destino.ReadOnly = True
        Destino.ReadOnly_ = True
        Destino.Somatorio = False
        Destino.Tabela_Dominio = ""
        Destino.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Destino.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Destino.Visible = True
        Destino.Width = 5
        Assunto.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Assunto.ColunaFinal = -1
        Assunto.ColunaInicial = -1
        Assunto.ColunaPai = ""
        Assunto.DataPropertyName = ""
        Assunto.HeaderText = "Assunto"
        Assunto.Historico_PRCombos = ""
        Assunto.Mascara = ""
        Assunto.Mostrar_Codigo_Dominio = False
        Assunto.Name = "Assunto"
        Assunto.Nivel = 0
        Assunto.Ordenavel = True
        Assunto.ReadOnly = True
        Assunto.ReadOnly_ = True
        Assunto.Somatorio = False
        Assunto.Tabela_Dominio = ""
        Assunto.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Assunto.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Assunto.Visible = True
        Assunto.Width = 5
        Operador.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Operador.ColunaFinal = -1
        Operador.ColunaInicial = -1
        Operador.ColunaPai = ""
        Operador.DataPropertyName = ""
        Operador.HeaderText = "Operador"
        Operador.Historico_PRCombos = ""
        Operador.Mascara = ""
        Operador.Mostrar_Codigo_Dominio = False
        Operador.Name = "Operador"
        Operador.Nivel = 0
        Operador.Ordenavel = True
        Operador.ReadOnly = True
        Operador.ReadOnly_ = True
        Operador.Somatorio = False
        Operador.Tabela_Dominio = ""
        Operador.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Operador.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Operador.Visible = True
        Operador.Width = 5
        Me.PrLista.Colunas.AddRange(New JalsaRia.ColunaED() {DataEnvio, Destino, Assunto, Operador})
        Me.PrLista.ContadorPlural = "itens listados"
        Me.PrLista.ContadorSingular = "item listado"
        Me.PrLista.Dialogo = False
        Me.PrLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista.ExecutaEventoMenuClick = True
        Me.PrLista.GridLines = False
        Me.PrLista.InfoStatus = ""
        Me.PrLista.ItemEDSelecionado = Nothing
        Me.PrLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista.LinhaColunaBaseZERO = True
        Me.PrLista.ListaDragImage = Nothing
        Me.PrLista.Location = New System.Drawing.Point(3, 3)
        Me.PrLista.MultiSelect = True
        Me.PrLista.Name = "PrLista"
        Me.PrLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.PrLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista.SelecaoDesabilitada = False
        Me.PrLista.Size = New System.Drawing.Size(598, 199)
        Me.PrLista.TabIndex = 62
        Me.PrLista.TemCriterios = False
        Me.PrLista.TotalizacaoAtiva = False
        Me.PrLista.UseWaitCursor = Nothing
        '
        'btnCancelarMedida
        '
        Me.btnCancelarMedida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelarMedida.Location = New System.Drawing.Point(678, 149)
        Me.btnCancelarMedida.Name = "btnCancelarMedida"
        Me.btnCancelarMedida.Size = New System.Drawing.Size(75, 40)
        Me.btnCancelarMedida.TabIndex = 60
        Me.btnCancelarMedida.Text = "Não Instaurar"
        Me.btnCancelarMedida.UseVisualStyleBackColor = True
        '
        'pnlInfMedica
        '
        Me.pnlInfMedica.BackColor = System.Drawing.SystemColors.Window
        Me.pnlInfMedica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInfMedica.Controls.Add(Me.prDthInfMed)
        Me.pnlInfMedica.Location = New System.Drawing.Point(26, 240)
        Me.pnlInfMedica.Name = "pnlInfMedica"
        Me.pnlInfMedica.Size = New System.Drawing.Size(614, 43)
        Me.pnlInfMedica.TabIndex = 61
        '
        'prDthInfMed
        '
        Me.prDthInfMed.AccessibleRole = Nothing
        Me.prDthInfMed.AceitaAcentos = True
        Me.prDthInfMed.AutoCompleteMask = False
        Me.prDthInfMed.AutoScrollMargin = Nothing
        Me.prDthInfMed.AutoScrollMinSize = Nothing
        Me.prDthInfMed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDthInfMed.BackColor = System.Drawing.Color.Transparent
        Me.prDthInfMed.BackgroundImage = Nothing
        Me.prDthInfMed.BackgroundImageLayout = Nothing
        Me.prDthInfMed.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthInfMed.BorderStyle = Nothing
        Me.prDthInfMed.CausesValidation = Nothing
        Me.prDthInfMed.ComMascara = False
        Me.prDthInfMed.LabelText = "Data da Informação Médica:"
        Me.prDthInfMed.LeftControl = 150
        Me.prDthInfMed.LimpaQuandoZero = True
        Me.prDthInfMed.Location = New System.Drawing.Point(13, 10)
        Me.prDthInfMed.Mask = ""
        Me.prDthInfMed.MaxLenght = 0
        Me.prDthInfMed.MaxLength = 0
        Me.prDthInfMed.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthInfMed.Multiline = False
        Me.prDthInfMed.Name = "prDthInfMed"
        Me.prDthInfMed.NoBorderReadOnly = False
        Me.prDthInfMed.ReadOnly = False
        Me.prDthInfMed.ReadOnly_ = False
        Me.prDthInfMed.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDthInfMed.SelectedText = ""
        Me.prDthInfMed.SelectionLength = 0
        Me.prDthInfMed.SelectionStart = 0
        Me.prDthInfMed.Size = New System.Drawing.Size(242, 20)
        Me.prDthInfMed.SomenteMaiusculas = False
        Me.prDthInfMed.TabelaAceitos = ""
        Me.prDthInfMed.TabelaNaoAceitos = ""
        Me.prDthInfMed.TabIndex = 136
        Me.prDthInfMed.TextValor = CType(0, Double)
        Me.prDthInfMed.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDthInfMed.UsarAceitosNaoAceitos = False
        Me.prDthInfMed.UseWaitCursor = Nothing
        Me.prDthInfMed.VlrMaxDecimais = CType(0, Short)
        Me.prDthInfMed.VlrMaxTamanho = CType(0, Short)
        '
        'frmVerificarProntuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 287)
        Me.Controls.Add(Me.pnlInfMedica)
        Me.Controls.Add(Me.btnCancelarMedida)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.btnInstaurarMedida)
        Me.Controls.Add(Me.btnEnviarEmail)
        Me.Controls.Add(Me.tabDados)
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.btnFechar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(814, 290)
        Me.Name = "frmVerificarProntuario"
        Me.Text = "Verificar Prontuário"
        Me.tabDados.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pnlInfMedica.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAjuda As JalsaRia.prButton
    Friend WithEvents btnFechar As JalsaRia.prButton
    Friend WithEvents tabDados As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnEnviarEmail As JalsaRia.prButton
    Friend WithEvents btnInstaurarMedida As JalsaRia.prButton
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnCancelarMedida As JalsaRia.prButton
    Friend WithEvents txtNomeCondutor As JalsaRia.prTextBox
    Friend WithEvents txtDataRealizacao As JalsaRia.prTextBox
    Friend WithEvents txtExame As JalsaRia.prTextBox
    Friend WithEvents txtUFRG As JalsaRia.prTextBox
    Friend WithEvents txtRG As JalsaRia.prTextBox
    Friend WithEvents txtCNH As JalsaRia.prTextBox
    Friend WithEvents txtLocalExame As JalsaRia.prTextBox
    Friend WithEvents txtResultado As JalsaRia.prTextBox
    Friend WithEvents PrLista As JalsaRia.prLista
    Friend WithEvents pnlInfMedica As System.Windows.Forms.Panel
    Friend WithEvents prDthInfMed As JalsaRia.prTextBox
End Class
