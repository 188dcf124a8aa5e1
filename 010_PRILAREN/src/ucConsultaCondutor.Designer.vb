<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucConsultaCondutor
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
      Me.btnHistorico = New System.Windows.Forms.Button
      Me.btnRecolhimentoCNH = New System.Windows.Forms.Button
      Me.btnSituacao = New System.Windows.Forms.Button
      Me.btnPendencia = New System.Windows.Forms.Button
      Me.btnImpedimento = New System.Windows.Forms.Button
      Me.btnAjuda = New System.Windows.Forms.Button
      Me.btnInfracao = New System.Windows.Forms.Button
      Me.btnBloqueio = New System.Windows.Forms.Button
      Me.PrFrame1 = New JalsaRia.prFrame
      Me.prDocumento = New JalsaRia.prTextBox
      Me.prNome = New JalsaRia.prTextBox
      Me.prCPF = New JalsaRia.prCPFCNPJ
      Me.txtDataEmissao = New JalsaRia.prTextBox
      Me.prUf = New JalsaRia.prTextBox
      Me.prSituacao = New JalsaRia.prTextBox
      Me.prPermissionario = New JalsaRia.prTextBox
      Me.prValidade = New JalsaRia.prTextBox
      Me.prFormCNH = New JalsaRia.prTextBox
      Me.prDataNascimento = New JalsaRia.prTextBox
      Me.prEndPostal = New JalsaRia.prTextBox
      Me.prMae = New JalsaRia.prTextBox
      Me.prCNH = New JalsaRia.prTextBox
      Me.prSexo = New JalsaRia.prTextBox
      Me.prPai = New JalsaRia.prTextBox
      Me.prCategoria = New JalsaRia.prTextBox
      Me.prEndereco = New JalsaRia.prTextBox
      Me.btnImprimir = New JalsaRia.prButton
      Me.btnOficio = New JalsaRia.prButton
      Me.btnRelacaoCumprimento = New JalsaRia.prButton
      Me.btnRelacaoProcessos = New JalsaRia.prButton
      Me.btnFechar = New JalsaRia.prButton
      Me.btnObservacao = New System.Windows.Forms.Button
      Me.btnExtrato = New System.Windows.Forms.Button
      Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
      Me.btnExtratoIndiv = New System.Windows.Forms.ToolStripMenuItem
      Me.btnExtratoTodos = New System.Windows.Forms.ToolStripMenuItem
      Me.prCodIndiv = New JalsaRia.prTextBox
      Me.PrFrame1.SuspendLayout()
      Me.ContextMenuStrip1.SuspendLayout()
      Me.SuspendLayout()
      '
      'btnHistorico
      '
      Me.btnHistorico.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnHistorico.Location = New System.Drawing.Point(592, 371)
      Me.btnHistorico.Name = "btnHistorico"
      Me.btnHistorico.Size = New System.Drawing.Size(83, 23)
      Me.btnHistorico.TabIndex = 11
      Me.btnHistorico.Text = "Histórico"
      Me.btnHistorico.UseVisualStyleBackColor = True
      '
      'btnRecolhimentoCNH
      '
      Me.btnRecolhimentoCNH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnRecolhimentoCNH.Location = New System.Drawing.Point(592, 329)
      Me.btnRecolhimentoCNH.Name = "btnRecolhimentoCNH"
      Me.btnRecolhimentoCNH.Size = New System.Drawing.Size(83, 36)
      Me.btnRecolhimentoCNH.TabIndex = 10
      Me.btnRecolhimentoCNH.Text = "Recolhimento CNH"
      Me.btnRecolhimentoCNH.UseVisualStyleBackColor = True
      '
      'btnSituacao
      '
      Me.btnSituacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnSituacao.Location = New System.Drawing.Point(592, 300)
      Me.btnSituacao.Name = "btnSituacao"
      Me.btnSituacao.Size = New System.Drawing.Size(83, 23)
      Me.btnSituacao.TabIndex = 9
      Me.btnSituacao.Text = "Situação"
      Me.btnSituacao.UseVisualStyleBackColor = True
      '
      'btnPendencia
      '
      Me.btnPendencia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnPendencia.Location = New System.Drawing.Point(592, 271)
      Me.btnPendencia.Name = "btnPendencia"
      Me.btnPendencia.Size = New System.Drawing.Size(83, 23)
      Me.btnPendencia.TabIndex = 8
      Me.btnPendencia.Text = "Pendências"
      Me.btnPendencia.UseVisualStyleBackColor = True
      '
      'btnImpedimento
      '
      Me.btnImpedimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnImpedimento.Location = New System.Drawing.Point(592, 101)
      Me.btnImpedimento.Name = "btnImpedimento"
      Me.btnImpedimento.Size = New System.Drawing.Size(83, 23)
      Me.btnImpedimento.TabIndex = 4
      Me.btnImpedimento.Text = "Impedimentos"
      Me.btnImpedimento.UseVisualStyleBackColor = True
      '
      'btnAjuda
      '
      Me.btnAjuda.Location = New System.Drawing.Point(592, 32)
      Me.btnAjuda.Name = "btnAjuda"
      Me.btnAjuda.Size = New System.Drawing.Size(83, 23)
      Me.btnAjuda.TabIndex = 2
      Me.btnAjuda.Text = "Ajuda"
      Me.btnAjuda.UseVisualStyleBackColor = True
      '
      'btnInfracao
      '
      Me.btnInfracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnInfracao.Location = New System.Drawing.Point(592, 213)
      Me.btnInfracao.Name = "btnInfracao"
      Me.btnInfracao.Size = New System.Drawing.Size(83, 23)
      Me.btnInfracao.TabIndex = 7
      Me.btnInfracao.Text = "Infrações"
      Me.btnInfracao.UseVisualStyleBackColor = True
      '
      'btnBloqueio
      '
      Me.btnBloqueio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnBloqueio.Location = New System.Drawing.Point(592, 130)
      Me.btnBloqueio.Name = "btnBloqueio"
      Me.btnBloqueio.Size = New System.Drawing.Size(83, 23)
      Me.btnBloqueio.TabIndex = 5
      Me.btnBloqueio.Text = "Bloqueios"
      Me.btnBloqueio.UseVisualStyleBackColor = True
      '
      'PrFrame1
      '
      Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
      Me.PrFrame1.Controls.Add(Me.prCodIndiv)
      Me.PrFrame1.Controls.Add(Me.prDocumento)
      Me.PrFrame1.Controls.Add(Me.prNome)
      Me.PrFrame1.Controls.Add(Me.prCPF)
      Me.PrFrame1.Controls.Add(Me.txtDataEmissao)
      Me.PrFrame1.Controls.Add(Me.prUf)
      Me.PrFrame1.Controls.Add(Me.prSituacao)
      Me.PrFrame1.Controls.Add(Me.prPermissionario)
      Me.PrFrame1.Controls.Add(Me.prValidade)
      Me.PrFrame1.Controls.Add(Me.prFormCNH)
      Me.PrFrame1.Controls.Add(Me.prDataNascimento)
      Me.PrFrame1.Controls.Add(Me.prEndPostal)
      Me.PrFrame1.Controls.Add(Me.prMae)
      Me.PrFrame1.Controls.Add(Me.prCNH)
      Me.PrFrame1.Controls.Add(Me.prSexo)
      Me.PrFrame1.Controls.Add(Me.prPai)
      Me.PrFrame1.Controls.Add(Me.prCategoria)
      Me.PrFrame1.Controls.Add(Me.prEndereco)
      Me.PrFrame1.Location = New System.Drawing.Point(3, 3)
      Me.PrFrame1.Name = "PrFrame1"
      Me.PrFrame1.Size = New System.Drawing.Size(573, 373)
      Me.PrFrame1.TabIndex = 17
      '
      'prDocumento
      '
      Me.prDocumento.AccessibleRole = Nothing
      Me.prDocumento.AceitaAcentos = False
      Me.prDocumento.AutoCompleteMask = False
      Me.prDocumento.AutoScrollMargin = Nothing
      Me.prDocumento.AutoScrollMinSize = Nothing
      Me.prDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prDocumento.BackColor = System.Drawing.Color.Transparent
      Me.prDocumento.BackgroundImage = Nothing
      Me.prDocumento.BackgroundImageLayout = Nothing
      Me.prDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prDocumento.BorderStyle = Nothing
      Me.prDocumento.CausesValidation = Nothing
      Me.prDocumento.ComMascara = False
      Me.prDocumento.LabelText = "Documento: "
      Me.prDocumento.LeftControl = 100
      Me.prDocumento.LimpaQuandoZero = True
      Me.prDocumento.Location = New System.Drawing.Point(3, 237)
      Me.prDocumento.Mask = ""
      Me.prDocumento.MaxLenght = 0
      Me.prDocumento.MaxLength = 0
      Me.prDocumento.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prDocumento.Multiline = False
      Me.prDocumento.Name = "prDocumento"
      Me.prDocumento.NoBorderReadOnly = False
      Me.prDocumento.ReadOnly = True
      Me.prDocumento.ReadOnly_ = True
      Me.prDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prDocumento.SelectedText = ""
      Me.prDocumento.SelectionLength = 0
      Me.prDocumento.SelectionStart = 0
      Me.prDocumento.Size = New System.Drawing.Size(258, 20)
      Me.prDocumento.SomenteMaiusculas = False
      Me.prDocumento.TabelaAceitos = ""
      Me.prDocumento.TabelaNaoAceitos = ""
      Me.prDocumento.TabIndex = 12
      Me.prDocumento.TextValor = 0
      Me.prDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prDocumento.UsarAceitosNaoAceitos = False
      Me.prDocumento.UseWaitCursor = Nothing
      Me.prDocumento.VlrMaxDecimais = 0
      Me.prDocumento.VlrMaxTamanho = 0
      '
      'prNome
      '
      Me.prNome.AccessibleRole = Nothing
      Me.prNome.AceitaAcentos = False
      Me.prNome.AutoCompleteMask = False
      Me.prNome.AutoScrollMargin = Nothing
      Me.prNome.AutoScrollMinSize = Nothing
      Me.prNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prNome.BackColor = System.Drawing.Color.Transparent
      Me.prNome.BackgroundImage = Nothing
      Me.prNome.BackgroundImageLayout = Nothing
      Me.prNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prNome.BorderStyle = Nothing
      Me.prNome.CausesValidation = Nothing
      Me.prNome.ComMascara = False
      Me.prNome.LabelText = "Nome: "
      Me.prNome.LeftControl = 60
      Me.prNome.LimpaQuandoZero = True
      Me.prNome.Location = New System.Drawing.Point(3, 16)
      Me.prNome.Mask = ""
      Me.prNome.MaxLenght = 0
      Me.prNome.MaxLength = 0
      Me.prNome.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prNome.Multiline = False
      Me.prNome.Name = "prNome"
      Me.prNome.NoBorderReadOnly = False
      Me.prNome.ReadOnly = True
      Me.prNome.ReadOnly_ = True
      Me.prNome.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prNome.SelectedText = ""
      Me.prNome.SelectionLength = 0
      Me.prNome.SelectionStart = 0
      Me.prNome.Size = New System.Drawing.Size(393, 20)
      Me.prNome.SomenteMaiusculas = False
      Me.prNome.TabelaAceitos = ""
      Me.prNome.TabelaNaoAceitos = ""
      Me.prNome.TabIndex = 0
      Me.prNome.TextValor = 0
      Me.prNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prNome.UsarAceitosNaoAceitos = False
      Me.prNome.UseWaitCursor = Nothing
      Me.prNome.VlrMaxDecimais = 0
      Me.prNome.VlrMaxTamanho = 0
      '
      'prCPF
      '
      Me.prCPF.AccessibleRole = Nothing
      Me.prCPF.AceitaAcentos = False
      Me.prCPF.AutoCompleteMask = False
      Me.prCPF.AutoScrollMargin = Nothing
      Me.prCPF.AutoScrollMinSize = Nothing
      Me.prCPF.BackgroundImage = Nothing
      Me.prCPF.BackgroundImageLayout = Nothing
      Me.prCPF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prCPF.BorderStyle = Nothing
      Me.prCPF.CausesValidation = Nothing
      Me.prCPF.ComMascara = True
      Me.prCPF.LabelText = "CPF: "
      Me.prCPF.LeftControl = 50
      Me.prCPF.Location = New System.Drawing.Point(399, 16)
      Me.prCPF.Margin = New System.Windows.Forms.Padding(0)
      Me.prCPF.Mask = "###\.###\.###\-##"
      Me.prCPF.MaxLenght = 0
      Me.prCPF.MaxLength = 0
      Me.prCPF.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prCPF.Multiline = False
      Me.prCPF.Name = "prCPF"
      Me.prCPF.NoBorderReadOnly = False
      Me.prCPF.ReadOnly = True
      Me.prCPF.ReadOnly_ = True
      Me.prCPF.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prCPF.SelectedText = ""
      Me.prCPF.SelectionLength = 0
      Me.prCPF.SelectionStart = 0
      Me.prCPF.Size = New System.Drawing.Size(167, 20)
      Me.prCPF.SomenteMaiusculas = False
      Me.prCPF.TabelaAceitos = ""
      Me.prCPF.TabelaNaoAceitos = ""
      Me.prCPF.TabIndex = 1
      Me.prCPF.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prCPF.TipoDocumento = JalsaRia.enumTipoDocumento.TextCPF
      Me.prCPF.UsarAceitosNaoAceitos = False
      Me.prCPF.UseWaitCursor = Nothing
      '
      'txtDataEmissao
      '
      Me.txtDataEmissao.AccessibleRole = Nothing
      Me.txtDataEmissao.AceitaAcentos = False
      Me.txtDataEmissao.AutoCompleteMask = False
      Me.txtDataEmissao.AutoScrollMargin = Nothing
      Me.txtDataEmissao.AutoScrollMinSize = Nothing
      Me.txtDataEmissao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.txtDataEmissao.BackColor = System.Drawing.Color.Transparent
      Me.txtDataEmissao.BackgroundImage = Nothing
      Me.txtDataEmissao.BackgroundImageLayout = Nothing
      Me.txtDataEmissao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.txtDataEmissao.BorderStyle = Nothing
      Me.txtDataEmissao.CausesValidation = Nothing
      Me.txtDataEmissao.ComMascara = True
      Me.txtDataEmissao.LabelText = "Data Emissão: "
      Me.txtDataEmissao.LeftControl = 90
      Me.txtDataEmissao.LimpaQuandoZero = True
      Me.txtDataEmissao.Location = New System.Drawing.Point(3, 120)
      Me.txtDataEmissao.Mask = "##/##/####"
      Me.txtDataEmissao.MaxLenght = 0
      Me.txtDataEmissao.MaxLength = 0
      Me.txtDataEmissao.MinimumSize = New System.Drawing.Size(100, 20)
      Me.txtDataEmissao.Multiline = False
      Me.txtDataEmissao.Name = "txtDataEmissao"
      Me.txtDataEmissao.NoBorderReadOnly = False
      Me.txtDataEmissao.ReadOnly = True
      Me.txtDataEmissao.ReadOnly_ = True
      Me.txtDataEmissao.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.txtDataEmissao.SelectedText = ""
      Me.txtDataEmissao.SelectionLength = 0
      Me.txtDataEmissao.SelectionStart = 0
      Me.txtDataEmissao.Size = New System.Drawing.Size(190, 20)
      Me.txtDataEmissao.SomenteMaiusculas = False
      Me.txtDataEmissao.TabelaAceitos = ""
      Me.txtDataEmissao.TabelaNaoAceitos = ""
      Me.txtDataEmissao.TabIndex = 8
      Me.txtDataEmissao.TextValor = 0
      Me.txtDataEmissao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.txtDataEmissao.UsarAceitosNaoAceitos = False
      Me.txtDataEmissao.UseWaitCursor = Nothing
      Me.txtDataEmissao.VlrMaxDecimais = 0
      Me.txtDataEmissao.VlrMaxTamanho = 0
      '
      'prUf
      '
      Me.prUf.AccessibleRole = Nothing
      Me.prUf.AceitaAcentos = False
      Me.prUf.AutoCompleteMask = False
      Me.prUf.AutoScrollMargin = Nothing
      Me.prUf.AutoScrollMinSize = Nothing
      Me.prUf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prUf.BackColor = System.Drawing.Color.Transparent
      Me.prUf.BackgroundImage = Nothing
      Me.prUf.BackgroundImageLayout = Nothing
      Me.prUf.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prUf.BorderStyle = Nothing
      Me.prUf.CausesValidation = Nothing
      Me.prUf.ComMascara = False
      Me.prUf.LabelText = "UF: "
      Me.prUf.LeftControl = 50
      Me.prUf.LimpaQuandoZero = True
      Me.prUf.Location = New System.Drawing.Point(296, 237)
      Me.prUf.Mask = ""
      Me.prUf.MaxLenght = 0
      Me.prUf.MaxLength = 0
      Me.prUf.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prUf.Multiline = False
      Me.prUf.Name = "prUf"
      Me.prUf.NoBorderReadOnly = False
      Me.prUf.ReadOnly = True
      Me.prUf.ReadOnly_ = True
      Me.prUf.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prUf.SelectedText = ""
      Me.prUf.SelectionLength = 0
      Me.prUf.SelectionStart = 0
      Me.prUf.Size = New System.Drawing.Size(100, 20)
      Me.prUf.SomenteMaiusculas = False
      Me.prUf.TabelaAceitos = ""
      Me.prUf.TabelaNaoAceitos = ""
      Me.prUf.TabIndex = 13
      Me.prUf.TextValor = 0
      Me.prUf.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prUf.UsarAceitosNaoAceitos = False
      Me.prUf.UseWaitCursor = Nothing
      Me.prUf.VlrMaxDecimais = 0
      Me.prUf.VlrMaxTamanho = 0
      '
      'prSituacao
      '
      Me.prSituacao.AccessibleRole = Nothing
      Me.prSituacao.AceitaAcentos = False
      Me.prSituacao.AutoCompleteMask = False
      Me.prSituacao.AutoScrollMargin = Nothing
      Me.prSituacao.AutoScrollMinSize = Nothing
      Me.prSituacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prSituacao.BackColor = System.Drawing.Color.Transparent
      Me.prSituacao.BackgroundImage = Nothing
      Me.prSituacao.BackgroundImageLayout = Nothing
      Me.prSituacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prSituacao.BorderStyle = Nothing
      Me.prSituacao.CausesValidation = Nothing
      Me.prSituacao.ComMascara = False
      Me.prSituacao.LabelText = "Situação: "
      Me.prSituacao.LeftControl = 60
      Me.prSituacao.LimpaQuandoZero = True
      Me.prSituacao.Location = New System.Drawing.Point(3, 42)
      Me.prSituacao.Mask = ""
      Me.prSituacao.MaxLenght = 0
      Me.prSituacao.MaxLength = 0
      Me.prSituacao.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prSituacao.Multiline = False
      Me.prSituacao.Name = "prSituacao"
      Me.prSituacao.NoBorderReadOnly = False
      Me.prSituacao.ReadOnly = True
      Me.prSituacao.ReadOnly_ = True
      Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prSituacao.SelectedText = ""
      Me.prSituacao.SelectionLength = 0
      Me.prSituacao.SelectionStart = 0
      Me.prSituacao.Size = New System.Drawing.Size(563, 20)
      Me.prSituacao.SomenteMaiusculas = False
      Me.prSituacao.TabelaAceitos = ""
      Me.prSituacao.TabelaNaoAceitos = ""
      Me.prSituacao.TabIndex = 3
      Me.prSituacao.TextValor = 0
      Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prSituacao.UsarAceitosNaoAceitos = False
      Me.prSituacao.UseWaitCursor = Nothing
      Me.prSituacao.VlrMaxDecimais = 0
      Me.prSituacao.VlrMaxTamanho = 0
      '
      'prPermissionario
      '
      Me.prPermissionario.AccessibleRole = Nothing
      Me.prPermissionario.AceitaAcentos = True
      Me.prPermissionario.AutoCompleteMask = False
      Me.prPermissionario.AutoScrollMargin = Nothing
      Me.prPermissionario.AutoScrollMinSize = Nothing
      Me.prPermissionario.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prPermissionario.BackColor = System.Drawing.Color.Transparent
      Me.prPermissionario.BackgroundImage = Nothing
      Me.prPermissionario.BackgroundImageLayout = Nothing
      Me.prPermissionario.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prPermissionario.BorderStyle = Nothing
      Me.prPermissionario.CausesValidation = Nothing
      Me.prPermissionario.ComMascara = False
      Me.prPermissionario.LabelText = "Permissionário: "
      Me.prPermissionario.LeftControl = 85
      Me.prPermissionario.LimpaQuandoZero = True
      Me.prPermissionario.Location = New System.Drawing.Point(199, 147)
      Me.prPermissionario.Mask = ""
      Me.prPermissionario.MaxLenght = 0
      Me.prPermissionario.MaxLength = 0
      Me.prPermissionario.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prPermissionario.Multiline = False
      Me.prPermissionario.Name = "prPermissionario"
      Me.prPermissionario.NoBorderReadOnly = False
      Me.prPermissionario.ReadOnly = True
      Me.prPermissionario.ReadOnly_ = True
      Me.prPermissionario.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prPermissionario.SelectedText = ""
      Me.prPermissionario.SelectionLength = 0
      Me.prPermissionario.SelectionStart = 0
      Me.prPermissionario.Size = New System.Drawing.Size(165, 20)
      Me.prPermissionario.SomenteMaiusculas = False
      Me.prPermissionario.TabelaAceitos = ""
      Me.prPermissionario.TabelaNaoAceitos = ""
      Me.prPermissionario.TabIndex = 10
      Me.prPermissionario.TextValor = 0
      Me.prPermissionario.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prPermissionario.UsarAceitosNaoAceitos = False
      Me.prPermissionario.UseWaitCursor = Nothing
      Me.prPermissionario.VlrMaxDecimais = 0
      Me.prPermissionario.VlrMaxTamanho = 0
      '
      'prValidade
      '
      Me.prValidade.AccessibleRole = Nothing
      Me.prValidade.AceitaAcentos = False
      Me.prValidade.AutoCompleteMask = False
      Me.prValidade.AutoScrollMargin = Nothing
      Me.prValidade.AutoScrollMinSize = Nothing
      Me.prValidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prValidade.BackColor = System.Drawing.Color.Transparent
      Me.prValidade.BackgroundImage = Nothing
      Me.prValidade.BackgroundImageLayout = Nothing
      Me.prValidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prValidade.BorderStyle = Nothing
      Me.prValidade.CausesValidation = Nothing
      Me.prValidade.ComMascara = True
      Me.prValidade.LabelText = "Validade: "
      Me.prValidade.LeftControl = 60
      Me.prValidade.LimpaQuandoZero = True
      Me.prValidade.Location = New System.Drawing.Point(199, 94)
      Me.prValidade.Mask = "##/##/####"
      Me.prValidade.MaxLenght = 0
      Me.prValidade.MaxLength = 0
      Me.prValidade.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prValidade.Multiline = False
      Me.prValidade.Name = "prValidade"
      Me.prValidade.NoBorderReadOnly = False
      Me.prValidade.ReadOnly = True
      Me.prValidade.ReadOnly_ = True
      Me.prValidade.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prValidade.SelectedText = ""
      Me.prValidade.SelectionLength = 0
      Me.prValidade.SelectionStart = 0
      Me.prValidade.Size = New System.Drawing.Size(165, 20)
      Me.prValidade.SomenteMaiusculas = False
      Me.prValidade.TabelaAceitos = ""
      Me.prValidade.TabelaNaoAceitos = ""
      Me.prValidade.TabIndex = 6
      Me.prValidade.TextValor = 0
      Me.prValidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prValidade.UsarAceitosNaoAceitos = False
      Me.prValidade.UseWaitCursor = Nothing
      Me.prValidade.VlrMaxDecimais = 0
      Me.prValidade.VlrMaxTamanho = 0
      '
      'prFormCNH
      '
      Me.prFormCNH.AccessibleRole = Nothing
      Me.prFormCNH.AceitaAcentos = False
      Me.prFormCNH.AutoCompleteMask = False
      Me.prFormCNH.AutoScrollMargin = Nothing
      Me.prFormCNH.AutoScrollMinSize = Nothing
      Me.prFormCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prFormCNH.BackColor = System.Drawing.Color.Transparent
      Me.prFormCNH.BackgroundImage = Nothing
      Me.prFormCNH.BackgroundImageLayout = Nothing
      Me.prFormCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prFormCNH.BorderStyle = Nothing
      Me.prFormCNH.CausesValidation = Nothing
      Me.prFormCNH.ComMascara = False
      Me.prFormCNH.LabelText = "Formulário CNH: "
      Me.prFormCNH.LeftControl = 90
      Me.prFormCNH.LimpaQuandoZero = True
      Me.prFormCNH.Location = New System.Drawing.Point(3, 94)
      Me.prFormCNH.Mask = ""
      Me.prFormCNH.MaxLenght = 0
      Me.prFormCNH.MaxLength = 0
      Me.prFormCNH.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prFormCNH.Multiline = False
      Me.prFormCNH.Name = "prFormCNH"
      Me.prFormCNH.NoBorderReadOnly = False
      Me.prFormCNH.ReadOnly = True
      Me.prFormCNH.ReadOnly_ = True
      Me.prFormCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prFormCNH.SelectedText = ""
      Me.prFormCNH.SelectionLength = 0
      Me.prFormCNH.SelectionStart = 0
      Me.prFormCNH.Size = New System.Drawing.Size(190, 20)
      Me.prFormCNH.SomenteMaiusculas = False
      Me.prFormCNH.TabelaAceitos = ""
      Me.prFormCNH.TabelaNaoAceitos = ""
      Me.prFormCNH.TabIndex = 5
      Me.prFormCNH.TextValor = 0
      Me.prFormCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prFormCNH.UsarAceitosNaoAceitos = False
      Me.prFormCNH.UseWaitCursor = Nothing
      Me.prFormCNH.VlrMaxDecimais = 0
      Me.prFormCNH.VlrMaxTamanho = 0
      '
      'prDataNascimento
      '
      Me.prDataNascimento.AccessibleRole = Nothing
      Me.prDataNascimento.AceitaAcentos = False
      Me.prDataNascimento.AutoCompleteMask = False
      Me.prDataNascimento.AutoScrollMargin = Nothing
      Me.prDataNascimento.AutoScrollMinSize = Nothing
      Me.prDataNascimento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prDataNascimento.BackColor = System.Drawing.Color.Transparent
      Me.prDataNascimento.BackgroundImage = Nothing
      Me.prDataNascimento.BackgroundImageLayout = Nothing
      Me.prDataNascimento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prDataNascimento.BorderStyle = Nothing
      Me.prDataNascimento.CausesValidation = Nothing
      Me.prDataNascimento.ComMascara = True
      Me.prDataNascimento.LabelText = "Data Nascimento: "
      Me.prDataNascimento.LeftControl = 100
      Me.prDataNascimento.LimpaQuandoZero = True
      Me.prDataNascimento.Location = New System.Drawing.Point(399, 68)
      Me.prDataNascimento.Mask = "##/##/####"
      Me.prDataNascimento.MaxLenght = 0
      Me.prDataNascimento.MaxLength = 0
      Me.prDataNascimento.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prDataNascimento.Multiline = False
      Me.prDataNascimento.Name = "prDataNascimento"
      Me.prDataNascimento.NoBorderReadOnly = False
      Me.prDataNascimento.ReadOnly = True
      Me.prDataNascimento.ReadOnly_ = True
      Me.prDataNascimento.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prDataNascimento.SelectedText = ""
      Me.prDataNascimento.SelectionLength = 0
      Me.prDataNascimento.SelectionStart = 0
      Me.prDataNascimento.Size = New System.Drawing.Size(167, 20)
      Me.prDataNascimento.SomenteMaiusculas = False
      Me.prDataNascimento.TabelaAceitos = ""
      Me.prDataNascimento.TabelaNaoAceitos = ""
      Me.prDataNascimento.TabIndex = 7
      Me.prDataNascimento.TextValor = 0
      Me.prDataNascimento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prDataNascimento.UsarAceitosNaoAceitos = False
      Me.prDataNascimento.UseWaitCursor = Nothing
      Me.prDataNascimento.VlrMaxDecimais = 0
      Me.prDataNascimento.VlrMaxTamanho = 0
      '
      'prEndPostal
      '
      Me.prEndPostal.AccessibleRole = Nothing
      Me.prEndPostal.AceitaAcentos = False
      Me.prEndPostal.AutoCompleteMask = False
      Me.prEndPostal.AutoScrollMargin = Nothing
      Me.prEndPostal.AutoScrollMinSize = Nothing
      Me.prEndPostal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prEndPostal.BackColor = System.Drawing.Color.Transparent
      Me.prEndPostal.BackgroundImage = Nothing
      Me.prEndPostal.BackgroundImageLayout = Nothing
      Me.prEndPostal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prEndPostal.BorderStyle = Nothing
      Me.prEndPostal.CausesValidation = Nothing
      Me.prEndPostal.ComMascara = False
      Me.prEndPostal.LabelText = "Endereço Postal: "
      Me.prEndPostal.LeftControl = 100
      Me.prEndPostal.LimpaQuandoZero = True
      Me.prEndPostal.Location = New System.Drawing.Point(3, 314)
      Me.prEndPostal.Mask = ""
      Me.prEndPostal.MaxLenght = 0
      Me.prEndPostal.MaxLength = 0
      Me.prEndPostal.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prEndPostal.Multiline = True
      Me.prEndPostal.Name = "prEndPostal"
      Me.prEndPostal.NoBorderReadOnly = False
      Me.prEndPostal.ReadOnly = True
      Me.prEndPostal.ReadOnly_ = True
      Me.prEndPostal.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prEndPostal.SelectedText = ""
      Me.prEndPostal.SelectionLength = 0
      Me.prEndPostal.SelectionStart = 0
      Me.prEndPostal.Size = New System.Drawing.Size(393, 48)
      Me.prEndPostal.SomenteMaiusculas = False
      Me.prEndPostal.TabelaAceitos = ""
      Me.prEndPostal.TabelaNaoAceitos = ""
      Me.prEndPostal.TabIndex = 16
      Me.prEndPostal.TextValor = 0
      Me.prEndPostal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prEndPostal.UsarAceitosNaoAceitos = False
      Me.prEndPostal.UseWaitCursor = Nothing
      Me.prEndPostal.VlrMaxDecimais = 0
      Me.prEndPostal.VlrMaxTamanho = 0
      '
      'prMae
      '
      Me.prMae.AccessibleRole = Nothing
      Me.prMae.AceitaAcentos = False
      Me.prMae.AutoCompleteMask = False
      Me.prMae.AutoScrollMargin = Nothing
      Me.prMae.AutoScrollMinSize = Nothing
      Me.prMae.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prMae.BackColor = System.Drawing.Color.Transparent
      Me.prMae.BackgroundImage = Nothing
      Me.prMae.BackgroundImageLayout = Nothing
      Me.prMae.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prMae.BorderStyle = Nothing
      Me.prMae.CausesValidation = Nothing
      Me.prMae.ComMascara = False
      Me.prMae.LabelText = "Mãe: "
      Me.prMae.LeftControl = 100
      Me.prMae.LimpaQuandoZero = True
      Me.prMae.Location = New System.Drawing.Point(3, 263)
      Me.prMae.Mask = ""
      Me.prMae.MaxLenght = 0
      Me.prMae.MaxLength = 0
      Me.prMae.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prMae.Multiline = False
      Me.prMae.Name = "prMae"
      Me.prMae.NoBorderReadOnly = False
      Me.prMae.ReadOnly = True
      Me.prMae.ReadOnly_ = True
      Me.prMae.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prMae.SelectedText = ""
      Me.prMae.SelectionLength = 0
      Me.prMae.SelectionStart = 0
      Me.prMae.Size = New System.Drawing.Size(393, 20)
      Me.prMae.SomenteMaiusculas = False
      Me.prMae.TabelaAceitos = ""
      Me.prMae.TabelaNaoAceitos = ""
      Me.prMae.TabIndex = 14
      Me.prMae.TextValor = 0
      Me.prMae.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prMae.UsarAceitosNaoAceitos = False
      Me.prMae.UseWaitCursor = Nothing
      Me.prMae.VlrMaxDecimais = 0
      Me.prMae.VlrMaxTamanho = 0
      '
      'prCNH
      '
      Me.prCNH.AccessibleRole = Nothing
      Me.prCNH.AceitaAcentos = False
      Me.prCNH.AutoCompleteMask = False
      Me.prCNH.AutoScrollMargin = Nothing
      Me.prCNH.AutoScrollMinSize = Nothing
      Me.prCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prCNH.BackColor = System.Drawing.Color.Transparent
      Me.prCNH.BackgroundImage = Nothing
      Me.prCNH.BackgroundImageLayout = Nothing
      Me.prCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prCNH.BorderStyle = Nothing
      Me.prCNH.CausesValidation = Nothing
      Me.prCNH.ComMascara = False
      Me.prCNH.LabelText = "CNH: "
      Me.prCNH.LeftControl = 60
      Me.prCNH.LimpaQuandoZero = True
      Me.prCNH.Location = New System.Drawing.Point(3, 68)
      Me.prCNH.Mask = ""
      Me.prCNH.MaxLenght = 0
      Me.prCNH.MaxLength = 0
      Me.prCNH.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prCNH.Multiline = False
      Me.prCNH.Name = "prCNH"
      Me.prCNH.NoBorderReadOnly = False
      Me.prCNH.ReadOnly = True
      Me.prCNH.ReadOnly_ = True
      Me.prCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prCNH.SelectedText = ""
      Me.prCNH.SelectionLength = 0
      Me.prCNH.SelectionStart = 0
      Me.prCNH.Size = New System.Drawing.Size(190, 20)
      Me.prCNH.SomenteMaiusculas = False
      Me.prCNH.TabelaAceitos = ""
      Me.prCNH.TabelaNaoAceitos = ""
      Me.prCNH.TabIndex = 2
      Me.prCNH.TextValor = 0
      Me.prCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prCNH.UsarAceitosNaoAceitos = False
      Me.prCNH.UseWaitCursor = Nothing
      Me.prCNH.VlrMaxDecimais = 0
      Me.prCNH.VlrMaxTamanho = 0
      '
      'prSexo
      '
      Me.prSexo.AccessibleRole = Nothing
      Me.prSexo.AceitaAcentos = False
      Me.prSexo.AutoCompleteMask = False
      Me.prSexo.AutoScrollMargin = Nothing
      Me.prSexo.AutoScrollMinSize = Nothing
      Me.prSexo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prSexo.BackColor = System.Drawing.Color.Transparent
      Me.prSexo.BackgroundImage = Nothing
      Me.prSexo.BackgroundImageLayout = Nothing
      Me.prSexo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prSexo.BorderStyle = Nothing
      Me.prSexo.CausesValidation = Nothing
      Me.prSexo.ComMascara = False
      Me.prSexo.LabelText = "Sexo: "
      Me.prSexo.LeftControl = 60
      Me.prSexo.LimpaQuandoZero = True
      Me.prSexo.Location = New System.Drawing.Point(199, 68)
      Me.prSexo.Mask = ""
      Me.prSexo.MaxLenght = 0
      Me.prSexo.MaxLength = 0
      Me.prSexo.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prSexo.Multiline = False
      Me.prSexo.Name = "prSexo"
      Me.prSexo.NoBorderReadOnly = False
      Me.prSexo.ReadOnly = True
      Me.prSexo.ReadOnly_ = True
      Me.prSexo.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prSexo.SelectedText = ""
      Me.prSexo.SelectionLength = 0
      Me.prSexo.SelectionStart = 0
      Me.prSexo.Size = New System.Drawing.Size(110, 20)
      Me.prSexo.SomenteMaiusculas = False
      Me.prSexo.TabelaAceitos = ""
      Me.prSexo.TabelaNaoAceitos = ""
      Me.prSexo.TabIndex = 4
      Me.prSexo.TextValor = 0
      Me.prSexo.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prSexo.UsarAceitosNaoAceitos = False
      Me.prSexo.UseWaitCursor = Nothing
      Me.prSexo.VlrMaxDecimais = 0
      Me.prSexo.VlrMaxTamanho = 0
      '
      'prPai
      '
      Me.prPai.AccessibleRole = Nothing
      Me.prPai.AceitaAcentos = False
      Me.prPai.AutoCompleteMask = False
      Me.prPai.AutoScrollMargin = Nothing
      Me.prPai.AutoScrollMinSize = Nothing
      Me.prPai.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prPai.BackColor = System.Drawing.Color.Transparent
      Me.prPai.BackgroundImage = Nothing
      Me.prPai.BackgroundImageLayout = Nothing
      Me.prPai.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prPai.BorderStyle = Nothing
      Me.prPai.CausesValidation = Nothing
      Me.prPai.ComMascara = False
      Me.prPai.LabelText = "Pai: "
      Me.prPai.LeftControl = 100
      Me.prPai.LimpaQuandoZero = True
      Me.prPai.Location = New System.Drawing.Point(3, 289)
      Me.prPai.Mask = ""
      Me.prPai.MaxLenght = 0
      Me.prPai.MaxLength = 0
      Me.prPai.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prPai.Multiline = False
      Me.prPai.Name = "prPai"
      Me.prPai.NoBorderReadOnly = False
      Me.prPai.ReadOnly = True
      Me.prPai.ReadOnly_ = True
      Me.prPai.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prPai.SelectedText = ""
      Me.prPai.SelectionLength = 0
      Me.prPai.SelectionStart = 0
      Me.prPai.Size = New System.Drawing.Size(393, 20)
      Me.prPai.SomenteMaiusculas = False
      Me.prPai.TabelaAceitos = ""
      Me.prPai.TabelaNaoAceitos = ""
      Me.prPai.TabIndex = 15
      Me.prPai.TextValor = 0
      Me.prPai.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prPai.UsarAceitosNaoAceitos = False
      Me.prPai.UseWaitCursor = Nothing
      Me.prPai.VlrMaxDecimais = 0
      Me.prPai.VlrMaxTamanho = 0
      '
      'prCategoria
      '
      Me.prCategoria.AccessibleRole = Nothing
      Me.prCategoria.AceitaAcentos = False
      Me.prCategoria.AutoCompleteMask = False
      Me.prCategoria.AutoScrollMargin = Nothing
      Me.prCategoria.AutoScrollMinSize = Nothing
      Me.prCategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prCategoria.BackColor = System.Drawing.Color.Transparent
      Me.prCategoria.BackgroundImage = Nothing
      Me.prCategoria.BackgroundImageLayout = Nothing
      Me.prCategoria.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prCategoria.BorderStyle = Nothing
      Me.prCategoria.CausesValidation = Nothing
      Me.prCategoria.ComMascara = False
      Me.prCategoria.LabelText = "Categoria: "
      Me.prCategoria.LeftControl = 90
      Me.prCategoria.LimpaQuandoZero = True
      Me.prCategoria.Location = New System.Drawing.Point(3, 147)
      Me.prCategoria.Mask = ""
      Me.prCategoria.MaxLenght = 0
      Me.prCategoria.MaxLength = 0
      Me.prCategoria.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prCategoria.Multiline = False
      Me.prCategoria.Name = "prCategoria"
      Me.prCategoria.NoBorderReadOnly = False
      Me.prCategoria.ReadOnly = True
      Me.prCategoria.ReadOnly_ = True
      Me.prCategoria.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prCategoria.SelectedText = ""
      Me.prCategoria.SelectionLength = 0
      Me.prCategoria.SelectionStart = 0
      Me.prCategoria.Size = New System.Drawing.Size(190, 20)
      Me.prCategoria.SomenteMaiusculas = False
      Me.prCategoria.TabelaAceitos = ""
      Me.prCategoria.TabelaNaoAceitos = ""
      Me.prCategoria.TabIndex = 9
      Me.prCategoria.TextValor = 0
      Me.prCategoria.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prCategoria.UsarAceitosNaoAceitos = False
      Me.prCategoria.UseWaitCursor = Nothing
      Me.prCategoria.VlrMaxDecimais = 0
      Me.prCategoria.VlrMaxTamanho = 0
      '
      'prEndereco
      '
      Me.prEndereco.AccessibleRole = Nothing
      Me.prEndereco.AceitaAcentos = False
      Me.prEndereco.AutoCompleteMask = False
      Me.prEndereco.AutoScrollMargin = Nothing
      Me.prEndereco.AutoScrollMinSize = Nothing
      Me.prEndereco.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prEndereco.BackColor = System.Drawing.Color.Transparent
      Me.prEndereco.BackgroundImage = Nothing
      Me.prEndereco.BackgroundImageLayout = Nothing
      Me.prEndereco.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prEndereco.BorderStyle = Nothing
      Me.prEndereco.CausesValidation = Nothing
      Me.prEndereco.ComMascara = False
      Me.prEndereco.LabelText = "Endereço: "
      Me.prEndereco.LeftControl = 60
      Me.prEndereco.LimpaQuandoZero = True
      Me.prEndereco.Location = New System.Drawing.Point(3, 173)
      Me.prEndereco.Mask = ""
      Me.prEndereco.MaxLenght = 0
      Me.prEndereco.MaxLength = 0
      Me.prEndereco.MinimumSize = New System.Drawing.Size(100, 20)
      Me.prEndereco.Multiline = True
      Me.prEndereco.Name = "prEndereco"
      Me.prEndereco.NoBorderReadOnly = False
      Me.prEndereco.ReadOnly = True
      Me.prEndereco.ReadOnly_ = True
      Me.prEndereco.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prEndereco.SelectedText = ""
      Me.prEndereco.SelectionLength = 0
      Me.prEndereco.SelectionStart = 0
      Me.prEndereco.Size = New System.Drawing.Size(393, 58)
      Me.prEndereco.SomenteMaiusculas = False
      Me.prEndereco.TabelaAceitos = ""
      Me.prEndereco.TabelaNaoAceitos = ""
      Me.prEndereco.TabIndex = 11
      Me.prEndereco.TextValor = 0
      Me.prEndereco.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prEndereco.UsarAceitosNaoAceitos = False
      Me.prEndereco.UseWaitCursor = Nothing
      Me.prEndereco.VlrMaxDecimais = 0
      Me.prEndereco.VlrMaxTamanho = 0
      '
      'btnImprimir
      '
      Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnImprimir.Location = New System.Drawing.Point(592, 458)
      Me.btnImprimir.Name = "btnImprimir"
      Me.btnImprimir.Size = New System.Drawing.Size(83, 23)
      Me.btnImprimir.TabIndex = 13
      Me.btnImprimir.Text = "Imprimir"
      Me.btnImprimir.UseVisualStyleBackColor = True
      '
      'btnOficio
      '
      Me.btnOficio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOficio.Location = New System.Drawing.Point(592, 400)
      Me.btnOficio.Name = "btnOficio"
      Me.btnOficio.Size = New System.Drawing.Size(83, 23)
      Me.btnOficio.TabIndex = 12
      Me.btnOficio.Text = "Novo Ofício"
      Me.btnOficio.UseVisualStyleBackColor = True
      '
      'btnRelacaoCumprimento
      '
      Me.btnRelacaoCumprimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnRelacaoCumprimento.Location = New System.Drawing.Point(592, 159)
      Me.btnRelacaoCumprimento.Name = "btnRelacaoCumprimento"
      Me.btnRelacaoCumprimento.Size = New System.Drawing.Size(83, 48)
      Me.btnRelacaoCumprimento.TabIndex = 6
      Me.btnRelacaoCumprimento.Text = "Relação Cumprimento Pena"
      Me.btnRelacaoCumprimento.UseVisualStyleBackColor = True
      '
      'btnRelacaoProcessos
      '
      Me.btnRelacaoProcessos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnRelacaoProcessos.Location = New System.Drawing.Point(592, 61)
      Me.btnRelacaoProcessos.Name = "btnRelacaoProcessos"
      Me.btnRelacaoProcessos.Size = New System.Drawing.Size(83, 34)
      Me.btnRelacaoProcessos.TabIndex = 3
      Me.btnRelacaoProcessos.Text = "Relação Processos"
      Me.btnRelacaoProcessos.UseVisualStyleBackColor = True
      '
      'btnFechar
      '
      Me.btnFechar.Location = New System.Drawing.Point(592, 3)
      Me.btnFechar.Name = "btnFechar"
      Me.btnFechar.Size = New System.Drawing.Size(83, 23)
      Me.btnFechar.TabIndex = 1
      Me.btnFechar.Text = "Fechar"
      Me.btnFechar.UseVisualStyleBackColor = True
      '
      'btnObservacao
      '
      Me.btnObservacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.btnObservacao.Location = New System.Drawing.Point(592, 429)
      Me.btnObservacao.Name = "btnObservacao"
      Me.btnObservacao.Size = New System.Drawing.Size(83, 23)
      Me.btnObservacao.TabIndex = 18
      Me.btnObservacao.Text = "Observação"
      Me.btnObservacao.UseVisualStyleBackColor = True
      '
      'btnExtrato
      '
      Me.btnExtrato.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnExtrato.Location = New System.Drawing.Point(592, 242)
      Me.btnExtrato.Name = "btnExtrato"
      Me.btnExtrato.Size = New System.Drawing.Size(83, 23)
      Me.btnExtrato.TabIndex = 19
      Me.btnExtrato.Text = "Extrato >>"
      Me.btnExtrato.UseVisualStyleBackColor = True
      '
      'ContextMenuStrip1
      '
      Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExtratoIndiv, Me.btnExtratoTodos})
      Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
      Me.ContextMenuStrip1.Size = New System.Drawing.Size(127, 48)
      '
      'btnExtratoIndiv
      '
      Me.btnExtratoIndiv.Name = "btnExtratoIndiv"
      Me.btnExtratoIndiv.Size = New System.Drawing.Size(126, 22)
      Me.btnExtratoIndiv.Text = "Individual"
      '
      'btnExtratoTodos
      '
      Me.btnExtratoTodos.Name = "btnExtratoTodos"
      Me.btnExtratoTodos.Size = New System.Drawing.Size(126, 22)
      Me.btnExtratoTodos.Text = "Todos"
      '
      'prCodIndiv
      '
      Me.prCodIndiv.AccessibleRole = Nothing
      Me.prCodIndiv.AceitaAcentos = True
      Me.prCodIndiv.AutoCompleteMask = False
      Me.prCodIndiv.AutoScrollMargin = Nothing
      Me.prCodIndiv.AutoScrollMinSize = Nothing
      Me.prCodIndiv.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.prCodIndiv.BackColor = System.Drawing.Color.Transparent
      Me.prCodIndiv.BackgroundImage = Nothing
      Me.prCodIndiv.BackgroundImageLayout = Nothing
      Me.prCodIndiv.Borda = System.Windows.Forms.BorderStyle.Fixed3D
      Me.prCodIndiv.BorderStyle = Nothing
      Me.prCodIndiv.CausesValidation = Nothing
      Me.prCodIndiv.ComMascara = False
      Me.prCodIndiv.LabelText = "CodIndiv:"
      Me.prCodIndiv.LeftControl = 57
      Me.prCodIndiv.LimpaQuandoZero = True
      Me.prCodIndiv.Location = New System.Drawing.Point(399, 94)
      Me.prCodIndiv.Mask = Nothing
      Me.prCodIndiv.MaxLenght = 0
      Me.prCodIndiv.MaxLength = 0
      Me.prCodIndiv.MinimumSize = New System.Drawing.Size(5, 20)
      Me.prCodIndiv.Multiline = False
      Me.prCodIndiv.Name = "prCodIndiv"
      Me.prCodIndiv.NoBorderReadOnly = False
      Me.prCodIndiv.ReadOnly = True
      Me.prCodIndiv.ReadOnly_ = True
      Me.prCodIndiv.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.prCodIndiv.SelectedText = ""
      Me.prCodIndiv.SelectionLength = 0
      Me.prCodIndiv.SelectionStart = 0
      Me.prCodIndiv.Size = New System.Drawing.Size(167, 20)
      Me.prCodIndiv.SomenteMaiusculas = False
      Me.prCodIndiv.TabelaAceitos = ""
      Me.prCodIndiv.TabelaNaoAceitos = ""
      Me.prCodIndiv.TabIndex = 17
      Me.prCodIndiv.Text = "CodIndiv:"
      Me.prCodIndiv.TextValor = 0
      Me.prCodIndiv.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
      Me.prCodIndiv.UsarAceitosNaoAceitos = False
      Me.prCodIndiv.UseWaitCursor = Nothing
      Me.prCodIndiv.VlrMaxDecimais = 0
      Me.prCodIndiv.VlrMaxTamanho = 0
      '
      'ucConsultaCondutor
      '
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
      Me.AutoSize = True
      Me.Controls.Add(Me.btnExtrato)
      Me.Controls.Add(Me.btnObservacao)
      Me.Controls.Add(Me.PrFrame1)
      Me.Controls.Add(Me.btnImprimir)
      Me.Controls.Add(Me.btnOficio)
      Me.Controls.Add(Me.btnRelacaoCumprimento)
      Me.Controls.Add(Me.btnHistorico)
      Me.Controls.Add(Me.btnRecolhimentoCNH)
      Me.Controls.Add(Me.btnSituacao)
      Me.Controls.Add(Me.btnPendencia)
      Me.Controls.Add(Me.btnImpedimento)
      Me.Controls.Add(Me.btnRelacaoProcessos)
      Me.Controls.Add(Me.btnFechar)
      Me.Controls.Add(Me.btnAjuda)
      Me.Controls.Add(Me.btnInfracao)
      Me.Controls.Add(Me.btnBloqueio)
      Me.MinimumSize = New System.Drawing.Size(687, 400)
      Me.Name = "ucConsultaCondutor"
      Me.Size = New System.Drawing.Size(687, 492)
      Me.PrFrame1.ResumeLayout(False)
      Me.ContextMenuStrip1.ResumeLayout(False)
      Me.ResumeLayout(False)

  End Sub
   Friend WithEvents btnHistorico As System.Windows.Forms.Button
   Friend WithEvents btnRecolhimentoCNH As System.Windows.Forms.Button
   Friend WithEvents btnSituacao As System.Windows.Forms.Button
   Friend WithEvents btnPendencia As System.Windows.Forms.Button
   Friend WithEvents btnImpedimento As System.Windows.Forms.Button
   Friend WithEvents btnRelacaoProcessos As JalsaRia.prButton
   Friend WithEvents btnFechar As JalsaRia.prButton
   Friend WithEvents btnAjuda As System.Windows.Forms.Button
   Friend WithEvents btnInfracao As System.Windows.Forms.Button
   Friend WithEvents btnBloqueio As System.Windows.Forms.Button
   Friend WithEvents prEndPostal As JalsaRia.prTextBox
   Friend WithEvents prPai As JalsaRia.prTextBox
   Friend WithEvents prMae As JalsaRia.prTextBox
   Friend WithEvents prCPF As JalsaRia.prCPFCNPJ
   Friend WithEvents prSexo As JalsaRia.prTextBox
   Friend WithEvents prUf As JalsaRia.prTextBox
   Friend WithEvents prDataNascimento As JalsaRia.prTextBox
   Friend WithEvents prDocumento As JalsaRia.prTextBox
   Friend WithEvents prEndereco As JalsaRia.prTextBox
   Friend WithEvents prSituacao As JalsaRia.prTextBox
   Friend WithEvents prCNH As JalsaRia.prTextBox
   Friend WithEvents prNome As JalsaRia.prTextBox
   Friend WithEvents prPermissionario As JalsaRia.prTextBox
   Friend WithEvents prCategoria As JalsaRia.prTextBox
   Friend WithEvents prValidade As JalsaRia.prTextBox
   Friend WithEvents prFormCNH As JalsaRia.prTextBox
   Friend WithEvents btnRelacaoCumprimento As JalsaRia.prButton
   Friend WithEvents txtDataEmissao As JalsaRia.prTextBox
   Friend WithEvents btnOficio As JalsaRia.prButton
   Friend WithEvents PrFrame1 As JalsaRia.prFrame
   Friend WithEvents btnImprimir As JalsaRia.prButton
   Friend WithEvents btnObservacao As System.Windows.Forms.Button
   Friend WithEvents btnExtrato As System.Windows.Forms.Button
   Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
   Friend WithEvents btnExtratoIndiv As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents btnExtratoTodos As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents prCodIndiv As JalsaRia.prTextBox
End Class
