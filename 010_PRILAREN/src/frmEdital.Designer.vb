<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdital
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdital))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabEdital = New System.Windows.Forms.TabPage
        Me.prDtEnvio = New JalsaRia.prTextBox
        Me.prLocalPublicacao = New JalsaRia.prTextBox
        Me.prQtdProcNotif = New JalsaRia.prTextBox
        Me.prDtCancelamento = New JalsaRia.prTextBox
        Me.prDtPublicacao = New JalsaRia.prTextBox
        Me.prDtConfirmacao = New JalsaRia.prTextBox
        Me.prDtGeracao = New JalsaRia.prTextBox
        Me.tabNotificacoes = New System.Windows.Forms.TabPage
        Me.PrLista1 = New JalsaRia.prLista
        Me.PrFrame1 = New JalsaRia.prFrame
        Me.prTipoDocumento = New JalsaRia.prTextBox
        Me.prSituacao = New JalsaRia.prTextBox
        Me.prTxtObservacao = New JalsaRia.prTextBox
        Me.TabControl1.SuspendLayout()
        Me.tabEdital.SuspendLayout()
        Me.tabNotificacoes.SuspendLayout()
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabEdital)
        Me.TabControl1.Controls.Add(Me.tabNotificacoes)
        Me.TabControl1.Location = New System.Drawing.Point(12, 90)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(497, 299)
        Me.TabControl1.TabIndex = 1
        '
        'tabEdital
        '
        Me.tabEdital.Controls.Add(Me.prTxtObservacao)
        Me.tabEdital.Controls.Add(Me.prDtEnvio)
        Me.tabEdital.Controls.Add(Me.prLocalPublicacao)
        Me.tabEdital.Controls.Add(Me.prQtdProcNotif)
        Me.tabEdital.Controls.Add(Me.prDtCancelamento)
        Me.tabEdital.Controls.Add(Me.prDtPublicacao)
        Me.tabEdital.Controls.Add(Me.prDtConfirmacao)
        Me.tabEdital.Controls.Add(Me.prDtGeracao)
        Me.tabEdital.Location = New System.Drawing.Point(4, 22)
        Me.tabEdital.Name = "tabEdital"
        Me.tabEdital.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEdital.Size = New System.Drawing.Size(489, 273)
        Me.tabEdital.TabIndex = 0
        Me.tabEdital.Text = "Edital"
        Me.tabEdital.UseVisualStyleBackColor = True
        '
        'prDtEnvio
        '
        Me.prDtEnvio.AccessibleRole = Nothing
        Me.prDtEnvio.AceitaAcentos = False
        Me.prDtEnvio.AutoCompleteMask = False
        Me.prDtEnvio.AutoScrollMargin = Nothing
        Me.prDtEnvio.AutoScrollMinSize = Nothing
        Me.prDtEnvio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtEnvio.BackColor = System.Drawing.Color.Transparent
        Me.prDtEnvio.BackgroundImage = Nothing
        Me.prDtEnvio.BackgroundImageLayout = Nothing
        Me.prDtEnvio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtEnvio.BorderStyle = Nothing
        Me.prDtEnvio.CausesValidation = Nothing
        Me.prDtEnvio.ComMascara = True
        Me.prDtEnvio.LabelText = "Data Envio:"
        Me.prDtEnvio.LeftControl = 110
        Me.prDtEnvio.LimpaQuandoZero = True
        Me.prDtEnvio.Location = New System.Drawing.Point(6, 58)
        Me.prDtEnvio.Mask = "##/##/#### ##:##:##"
        Me.prDtEnvio.MaxLenght = 0
        Me.prDtEnvio.MaxLength = 0
        Me.prDtEnvio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtEnvio.Multiline = False
        Me.prDtEnvio.Name = "prDtEnvio"
        Me.prDtEnvio.NoBorderReadOnly = True
        Me.prDtEnvio.ReadOnly = True
        Me.prDtEnvio.ReadOnly_ = True
        Me.prDtEnvio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtEnvio.SelectedText = ""
        Me.prDtEnvio.SelectionLength = 0
        Me.prDtEnvio.SelectionStart = 0
        Me.prDtEnvio.Size = New System.Drawing.Size(233, 20)
        Me.prDtEnvio.SomenteMaiusculas = False
        Me.prDtEnvio.TabelaAceitos = ""
        Me.prDtEnvio.TabelaNaoAceitos = ""
        Me.prDtEnvio.TabIndex = 6
        Me.prDtEnvio.TextValor = 0
        Me.prDtEnvio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtEnvio.UsarAceitosNaoAceitos = False
        Me.prDtEnvio.UseWaitCursor = Nothing
        Me.prDtEnvio.VlrMaxDecimais = CType(0, Short)
        Me.prDtEnvio.VlrMaxTamanho = CType(0, Short)
        '
        'prLocalPublicacao
        '
        Me.prLocalPublicacao.AccessibleRole = Nothing
        Me.prLocalPublicacao.AceitaAcentos = False
        Me.prLocalPublicacao.AutoCompleteMask = False
        Me.prLocalPublicacao.AutoScrollMargin = Nothing
        Me.prLocalPublicacao.AutoScrollMinSize = Nothing
        Me.prLocalPublicacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLocalPublicacao.BackColor = System.Drawing.Color.Transparent
        Me.prLocalPublicacao.BackgroundImage = Nothing
        Me.prLocalPublicacao.BackgroundImageLayout = Nothing
        Me.prLocalPublicacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocalPublicacao.BorderStyle = Nothing
        Me.prLocalPublicacao.CausesValidation = Nothing
        Me.prLocalPublicacao.ComMascara = False
        Me.prLocalPublicacao.LabelText = "Local da Publicação: "
        Me.prLocalPublicacao.LeftControl = 115
        Me.prLocalPublicacao.LimpaQuandoZero = True
        Me.prLocalPublicacao.Location = New System.Drawing.Point(6, 163)
        Me.prLocalPublicacao.Mask = ""
        Me.prLocalPublicacao.MaxLenght = 0
        Me.prLocalPublicacao.MaxLength = 0
        Me.prLocalPublicacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocalPublicacao.Multiline = False
        Me.prLocalPublicacao.Name = "prLocalPublicacao"
        Me.prLocalPublicacao.NoBorderReadOnly = True
        Me.prLocalPublicacao.ReadOnly = True
        Me.prLocalPublicacao.ReadOnly_ = True
        Me.prLocalPublicacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocalPublicacao.SelectedText = ""
        Me.prLocalPublicacao.SelectionLength = 0
        Me.prLocalPublicacao.SelectionStart = 0
        Me.prLocalPublicacao.Size = New System.Drawing.Size(477, 20)
        Me.prLocalPublicacao.SomenteMaiusculas = False
        Me.prLocalPublicacao.TabelaAceitos = ""
        Me.prLocalPublicacao.TabelaNaoAceitos = ""
        Me.prLocalPublicacao.TabIndex = 5
        Me.prLocalPublicacao.TextValor = 0
        Me.prLocalPublicacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prLocalPublicacao.UsarAceitosNaoAceitos = False
        Me.prLocalPublicacao.UseWaitCursor = Nothing
        Me.prLocalPublicacao.VlrMaxDecimais = CType(0, Short)
        Me.prLocalPublicacao.VlrMaxTamanho = CType(0, Short)
        '
        'prQtdProcNotif
        '
        Me.prQtdProcNotif.AccessibleRole = Nothing
        Me.prQtdProcNotif.AceitaAcentos = False
        Me.prQtdProcNotif.AutoCompleteMask = False
        Me.prQtdProcNotif.AutoScrollMargin = Nothing
        Me.prQtdProcNotif.AutoScrollMinSize = Nothing
        Me.prQtdProcNotif.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prQtdProcNotif.BackColor = System.Drawing.Color.Transparent
        Me.prQtdProcNotif.BackgroundImage = Nothing
        Me.prQtdProcNotif.BackgroundImageLayout = Nothing
        Me.prQtdProcNotif.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdProcNotif.BorderStyle = Nothing
        Me.prQtdProcNotif.CausesValidation = Nothing
        Me.prQtdProcNotif.ComMascara = False
        Me.prQtdProcNotif.LabelText = "Quantidade Processos Notificados: "
        Me.prQtdProcNotif.LeftControl = 180
        Me.prQtdProcNotif.LimpaQuandoZero = True
        Me.prQtdProcNotif.Location = New System.Drawing.Point(6, 137)
        Me.prQtdProcNotif.Mask = ""
        Me.prQtdProcNotif.MaxLenght = 0
        Me.prQtdProcNotif.MaxLength = 0
        Me.prQtdProcNotif.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prQtdProcNotif.Multiline = False
        Me.prQtdProcNotif.Name = "prQtdProcNotif"
        Me.prQtdProcNotif.NoBorderReadOnly = True
        Me.prQtdProcNotif.ReadOnly = True
        Me.prQtdProcNotif.ReadOnly_ = True
        Me.prQtdProcNotif.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdProcNotif.SelectedText = ""
        Me.prQtdProcNotif.SelectionLength = 0
        Me.prQtdProcNotif.SelectionStart = 0
        Me.prQtdProcNotif.Size = New System.Drawing.Size(233, 20)
        Me.prQtdProcNotif.SomenteMaiusculas = False
        Me.prQtdProcNotif.TabelaAceitos = ""
        Me.prQtdProcNotif.TabelaNaoAceitos = ""
        Me.prQtdProcNotif.TabIndex = 4
        Me.prQtdProcNotif.TextValor = 0
        Me.prQtdProcNotif.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prQtdProcNotif.UsarAceitosNaoAceitos = False
        Me.prQtdProcNotif.UseWaitCursor = Nothing
        Me.prQtdProcNotif.VlrMaxDecimais = CType(0, Short)
        Me.prQtdProcNotif.VlrMaxTamanho = CType(0, Short)
        '
        'prDtCancelamento
        '
        Me.prDtCancelamento.AccessibleRole = Nothing
        Me.prDtCancelamento.AceitaAcentos = False
        Me.prDtCancelamento.AutoCompleteMask = False
        Me.prDtCancelamento.AutoScrollMargin = Nothing
        Me.prDtCancelamento.AutoScrollMinSize = Nothing
        Me.prDtCancelamento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtCancelamento.BackColor = System.Drawing.Color.Transparent
        Me.prDtCancelamento.BackgroundImage = Nothing
        Me.prDtCancelamento.BackgroundImageLayout = Nothing
        Me.prDtCancelamento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtCancelamento.BorderStyle = Nothing
        Me.prDtCancelamento.CausesValidation = Nothing
        Me.prDtCancelamento.ComMascara = True
        Me.prDtCancelamento.LabelText = "Data Cancelamento: "
        Me.prDtCancelamento.LeftControl = 110
        Me.prDtCancelamento.LimpaQuandoZero = True
        Me.prDtCancelamento.Location = New System.Drawing.Point(6, 111)
        Me.prDtCancelamento.Mask = "##/##/#### ##:##:##"
        Me.prDtCancelamento.MaxLenght = 0
        Me.prDtCancelamento.MaxLength = 0
        Me.prDtCancelamento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtCancelamento.Multiline = False
        Me.prDtCancelamento.Name = "prDtCancelamento"
        Me.prDtCancelamento.NoBorderReadOnly = True
        Me.prDtCancelamento.ReadOnly = True
        Me.prDtCancelamento.ReadOnly_ = True
        Me.prDtCancelamento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtCancelamento.SelectedText = ""
        Me.prDtCancelamento.SelectionLength = 0
        Me.prDtCancelamento.SelectionStart = 0
        Me.prDtCancelamento.Size = New System.Drawing.Size(233, 20)
        Me.prDtCancelamento.SomenteMaiusculas = False
        Me.prDtCancelamento.TabelaAceitos = ""
        Me.prDtCancelamento.TabelaNaoAceitos = ""
        Me.prDtCancelamento.TabIndex = 3
        Me.prDtCancelamento.TextValor = 0
        Me.prDtCancelamento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtCancelamento.UsarAceitosNaoAceitos = False
        Me.prDtCancelamento.UseWaitCursor = Nothing
        Me.prDtCancelamento.VlrMaxDecimais = CType(0, Short)
        Me.prDtCancelamento.VlrMaxTamanho = CType(0, Short)
        '
        'prDtPublicacao
        '
        Me.prDtPublicacao.AccessibleRole = Nothing
        Me.prDtPublicacao.AceitaAcentos = False
        Me.prDtPublicacao.AutoCompleteMask = False
        Me.prDtPublicacao.AutoScrollMargin = Nothing
        Me.prDtPublicacao.AutoScrollMinSize = Nothing
        Me.prDtPublicacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtPublicacao.BackColor = System.Drawing.Color.Transparent
        Me.prDtPublicacao.BackgroundImage = Nothing
        Me.prDtPublicacao.BackgroundImageLayout = Nothing
        Me.prDtPublicacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtPublicacao.BorderStyle = Nothing
        Me.prDtPublicacao.CausesValidation = Nothing
        Me.prDtPublicacao.ComMascara = True
        Me.prDtPublicacao.LabelText = "Data Publicação: "
        Me.prDtPublicacao.LeftControl = 110
        Me.prDtPublicacao.LimpaQuandoZero = True
        Me.prDtPublicacao.Location = New System.Drawing.Point(6, 85)
        Me.prDtPublicacao.Mask = "##/##/#### ##:##:##"
        Me.prDtPublicacao.MaxLenght = 0
        Me.prDtPublicacao.MaxLength = 0
        Me.prDtPublicacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtPublicacao.Multiline = False
        Me.prDtPublicacao.Name = "prDtPublicacao"
        Me.prDtPublicacao.NoBorderReadOnly = True
        Me.prDtPublicacao.ReadOnly = True
        Me.prDtPublicacao.ReadOnly_ = True
        Me.prDtPublicacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtPublicacao.SelectedText = ""
        Me.prDtPublicacao.SelectionLength = 0
        Me.prDtPublicacao.SelectionStart = 0
        Me.prDtPublicacao.Size = New System.Drawing.Size(233, 20)
        Me.prDtPublicacao.SomenteMaiusculas = False
        Me.prDtPublicacao.TabelaAceitos = ""
        Me.prDtPublicacao.TabelaNaoAceitos = ""
        Me.prDtPublicacao.TabIndex = 2
        Me.prDtPublicacao.TextValor = 0
        Me.prDtPublicacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtPublicacao.UsarAceitosNaoAceitos = False
        Me.prDtPublicacao.UseWaitCursor = Nothing
        Me.prDtPublicacao.VlrMaxDecimais = CType(0, Short)
        Me.prDtPublicacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDtConfirmacao
        '
        Me.prDtConfirmacao.AccessibleRole = Nothing
        Me.prDtConfirmacao.AceitaAcentos = False
        Me.prDtConfirmacao.AutoCompleteMask = False
        Me.prDtConfirmacao.AutoScrollMargin = Nothing
        Me.prDtConfirmacao.AutoScrollMinSize = Nothing
        Me.prDtConfirmacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtConfirmacao.BackColor = System.Drawing.Color.Transparent
        Me.prDtConfirmacao.BackgroundImage = Nothing
        Me.prDtConfirmacao.BackgroundImageLayout = Nothing
        Me.prDtConfirmacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtConfirmacao.BorderStyle = Nothing
        Me.prDtConfirmacao.CausesValidation = Nothing
        Me.prDtConfirmacao.ComMascara = True
        Me.prDtConfirmacao.LabelText = "Data Confirmação: "
        Me.prDtConfirmacao.LeftControl = 110
        Me.prDtConfirmacao.LimpaQuandoZero = True
        Me.prDtConfirmacao.Location = New System.Drawing.Point(6, 32)
        Me.prDtConfirmacao.Mask = "##/##/#### ##:##:##"
        Me.prDtConfirmacao.MaxLenght = 0
        Me.prDtConfirmacao.MaxLength = 0
        Me.prDtConfirmacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtConfirmacao.Multiline = False
        Me.prDtConfirmacao.Name = "prDtConfirmacao"
        Me.prDtConfirmacao.NoBorderReadOnly = True
        Me.prDtConfirmacao.ReadOnly = True
        Me.prDtConfirmacao.ReadOnly_ = True
        Me.prDtConfirmacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtConfirmacao.SelectedText = ""
        Me.prDtConfirmacao.SelectionLength = 0
        Me.prDtConfirmacao.SelectionStart = 0
        Me.prDtConfirmacao.Size = New System.Drawing.Size(233, 20)
        Me.prDtConfirmacao.SomenteMaiusculas = False
        Me.prDtConfirmacao.TabelaAceitos = ""
        Me.prDtConfirmacao.TabelaNaoAceitos = ""
        Me.prDtConfirmacao.TabIndex = 1
        Me.prDtConfirmacao.TextValor = 0
        Me.prDtConfirmacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtConfirmacao.UsarAceitosNaoAceitos = False
        Me.prDtConfirmacao.UseWaitCursor = Nothing
        Me.prDtConfirmacao.VlrMaxDecimais = CType(0, Short)
        Me.prDtConfirmacao.VlrMaxTamanho = CType(0, Short)
        '
        'prDtGeracao
        '
        Me.prDtGeracao.AccessibleRole = Nothing
        Me.prDtGeracao.AceitaAcentos = False
        Me.prDtGeracao.AutoCompleteMask = False
        Me.prDtGeracao.AutoScrollMargin = Nothing
        Me.prDtGeracao.AutoScrollMinSize = Nothing
        Me.prDtGeracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDtGeracao.BackColor = System.Drawing.Color.Transparent
        Me.prDtGeracao.BackgroundImage = Nothing
        Me.prDtGeracao.BackgroundImageLayout = Nothing
        Me.prDtGeracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtGeracao.BorderStyle = Nothing
        Me.prDtGeracao.CausesValidation = Nothing
        Me.prDtGeracao.ComMascara = True
        Me.prDtGeracao.LabelText = "Data Geração: "
        Me.prDtGeracao.LeftControl = 110
        Me.prDtGeracao.LimpaQuandoZero = True
        Me.prDtGeracao.Location = New System.Drawing.Point(6, 6)
        Me.prDtGeracao.Mask = "##/##/#### ##:##:##"
        Me.prDtGeracao.MaxLenght = 0
        Me.prDtGeracao.MaxLength = 0
        Me.prDtGeracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtGeracao.Multiline = False
        Me.prDtGeracao.Name = "prDtGeracao"
        Me.prDtGeracao.NoBorderReadOnly = True
        Me.prDtGeracao.ReadOnly = True
        Me.prDtGeracao.ReadOnly_ = True
        Me.prDtGeracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDtGeracao.SelectedText = ""
        Me.prDtGeracao.SelectionLength = 0
        Me.prDtGeracao.SelectionStart = 0
        Me.prDtGeracao.Size = New System.Drawing.Size(233, 20)
        Me.prDtGeracao.SomenteMaiusculas = False
        Me.prDtGeracao.TabelaAceitos = ""
        Me.prDtGeracao.TabelaNaoAceitos = ""
        Me.prDtGeracao.TabIndex = 0
        Me.prDtGeracao.TextValor = 0
        Me.prDtGeracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDtGeracao.UsarAceitosNaoAceitos = False
        Me.prDtGeracao.UseWaitCursor = Nothing
        Me.prDtGeracao.VlrMaxDecimais = CType(0, Short)
        Me.prDtGeracao.VlrMaxTamanho = CType(0, Short)
        '
        'tabNotificacoes
        '
        Me.tabNotificacoes.Controls.Add(Me.PrLista1)
        Me.tabNotificacoes.Location = New System.Drawing.Point(4, 22)
        Me.tabNotificacoes.Name = "tabNotificacoes"
        Me.tabNotificacoes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabNotificacoes.Size = New System.Drawing.Size(489, 336)
        Me.tabNotificacoes.TabIndex = 1
        Me.tabNotificacoes.Text = "Notificações"
        Me.tabNotificacoes.UseVisualStyleBackColor = True
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 88
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
        Me.PrLista1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista1.BackgroundImage = Nothing
        Me.PrLista1.BackgroundImageLayout = Nothing
        Me.PrLista1.BarraCriteriosInfoMsg = Nothing
        Me.PrLista1.BarraCriteriosSSTab = Nothing
        Me.PrLista1.BarraStatus = True
        Me.PrLista1.BorderStyle = Nothing
        Me.PrLista1.BotaoDetalhesAlturaBotao = 23
        Me.PrLista1.BotaoDetalhesGerarBotao = True
        Me.PrLista1.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista1.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = False
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = True
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = True
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = True
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
        Me.PrLista1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista1.BotaoExcluirToolTip = "Excluir"
        Me.PrLista1.BotaoExcluirVisible = True
        Me.PrLista1.BotaoImprimirEnable = False
        Me.PrLista1.BotaoImprimirText = "Imprimir"
        Me.PrLista1.BotaoImprimirVisible = False
        Me.PrLista1.BotaoLimparVisible = True
        Me.PrLista1.BotaoLocalizarDefault = False
        Me.PrLista1.BotaoLocalizarEnable = True
        Me.PrLista1.BotaoLocalizarText = "Localizar"
        Me.PrLista1.BotaoLocalizarVisible = True
        Me.PrLista1.BotaoMovBaixo = True
        Me.PrLista1.BotaoMovCima = True
        Me.PrLista1.BotaoNovoAlturaBotao = 23
        Me.PrLista1.BotaoNovoGerarBotao = True
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = True
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = True
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = False
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = False
        Me.PrLista1.BotoesLaterais = False
        Me.PrLista1.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista1.CabecalhoColunasVisivel = True
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        Me.PrLista1.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nomeCondutor"
        ColunaED1.HeaderText = "Nome Condutor"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nomeCondutor"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 97
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "cnhRegistroKgid251"
        ColunaED2.HeaderText = "Nº CNH"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nroCnh"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 65
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "codigoProcessoFormatado"
        ColunaED3.HeaderText = "Nº Processo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "nroProcesso"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 84
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "nroProtocoloGpdFormatado"
        ColunaED4.HeaderText = "Nº Recurso"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nroRecurso"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 80
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = False
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.ListaDragImage = Nothing
        Me.PrLista1.Location = New System.Drawing.Point(3, 3)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = False
        Me.PrLista1.Size = New System.Drawing.Size(483, 330)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = False
        Me.PrLista1.TotalizacaoAtiva = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PrFrame1.Controls.Add(Me.prTipoDocumento)
        Me.PrFrame1.Controls.Add(Me.prSituacao)
        Me.PrFrame1.Location = New System.Drawing.Point(12, 12)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(497, 156)
        Me.PrFrame1.TabIndex = 0
        '
        'prTipoDocumento
        '
        Me.prTipoDocumento.AccessibleRole = Nothing
        Me.prTipoDocumento.AceitaAcentos = False
        Me.prTipoDocumento.AutoCompleteMask = False
        Me.prTipoDocumento.AutoScrollMargin = Nothing
        Me.prTipoDocumento.AutoScrollMinSize = Nothing
        Me.prTipoDocumento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoDocumento.BackColor = System.Drawing.Color.Transparent
        Me.prTipoDocumento.BackgroundImage = Nothing
        Me.prTipoDocumento.BackgroundImageLayout = Nothing
        Me.prTipoDocumento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoDocumento.BorderStyle = Nothing
        Me.prTipoDocumento.CausesValidation = Nothing
        Me.prTipoDocumento.ComMascara = False
        Me.prTipoDocumento.LabelText = "Tipo Documento:"
        Me.prTipoDocumento.LeftControl = 95
        Me.prTipoDocumento.LimpaQuandoZero = True
        Me.prTipoDocumento.Location = New System.Drawing.Point(3, 29)
        Me.prTipoDocumento.Mask = ""
        Me.prTipoDocumento.MaxLenght = 0
        Me.prTipoDocumento.MaxLength = 0
        Me.prTipoDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoDocumento.Multiline = False
        Me.prTipoDocumento.Name = "prTipoDocumento"
        Me.prTipoDocumento.NoBorderReadOnly = True
        Me.prTipoDocumento.ReadOnly = True
        Me.prTipoDocumento.ReadOnly_ = True
        Me.prTipoDocumento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoDocumento.SelectedText = ""
        Me.prTipoDocumento.SelectionLength = 0
        Me.prTipoDocumento.SelectionStart = 0
        Me.prTipoDocumento.Size = New System.Drawing.Size(487, 20)
        Me.prTipoDocumento.SomenteMaiusculas = False
        Me.prTipoDocumento.TabelaAceitos = ""
        Me.prTipoDocumento.TabelaNaoAceitos = ""
        Me.prTipoDocumento.TabIndex = 1
        Me.prTipoDocumento.TextValor = 0
        Me.prTipoDocumento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoDocumento.UsarAceitosNaoAceitos = False
        Me.prTipoDocumento.UseWaitCursor = Nothing
        Me.prTipoDocumento.VlrMaxDecimais = CType(0, Short)
        Me.prTipoDocumento.VlrMaxTamanho = CType(0, Short)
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
        Me.prSituacao.LeftControl = 95
        Me.prSituacao.LimpaQuandoZero = True
        Me.prSituacao.Location = New System.Drawing.Point(3, 3)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLenght = 0
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSituacao.Multiline = False
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = True
        Me.prSituacao.ReadOnly = True
        Me.prSituacao.ReadOnly_ = True
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.SelectedText = ""
        Me.prSituacao.SelectionLength = 0
        Me.prSituacao.SelectionStart = 0
        Me.prSituacao.Size = New System.Drawing.Size(487, 20)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.TabelaAceitos = ""
        Me.prSituacao.TabelaNaoAceitos = ""
        Me.prSituacao.TabIndex = 0
        Me.prSituacao.TextValor = 0
        Me.prSituacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prSituacao.UsarAceitosNaoAceitos = False
        Me.prSituacao.UseWaitCursor = Nothing
        Me.prSituacao.VlrMaxDecimais = CType(0, Short)
        Me.prSituacao.VlrMaxTamanho = CType(0, Short)
        '
        'prTxtObservacao
        '
        Me.prTxtObservacao.AccessibleRole = Nothing
        Me.prTxtObservacao.AceitaAcentos = True
        Me.prTxtObservacao.AutoCompleteMask = False
        Me.prTxtObservacao.AutoScrollMargin = Nothing
        Me.prTxtObservacao.AutoScrollMinSize = Nothing
        Me.prTxtObservacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtObservacao.BackColor = System.Drawing.Color.Transparent
        Me.prTxtObservacao.BackgroundImage = Nothing
        Me.prTxtObservacao.BackgroundImageLayout = Nothing
        Me.prTxtObservacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtObservacao.BorderStyle = Nothing
        Me.prTxtObservacao.CausesValidation = Nothing
        Me.prTxtObservacao.ComMascara = False
        Me.prTxtObservacao.LabelText = "Motivo Cancelamento:"
        Me.prTxtObservacao.LeftControl = 118
        Me.prTxtObservacao.LimpaQuandoZero = True
        Me.prTxtObservacao.Location = New System.Drawing.Point(6, 189)
        Me.prTxtObservacao.Mask = Nothing
        Me.prTxtObservacao.MaxLenght = 500
        Me.prTxtObservacao.MaxLength = 500
        Me.prTxtObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtObservacao.Multiline = True
        Me.prTxtObservacao.Name = "prTxtObservacao"
        Me.prTxtObservacao.NoBorderReadOnly = True
        Me.prTxtObservacao.ReadOnly = True
        Me.prTxtObservacao.ReadOnly_ = True
        Me.prTxtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtObservacao.SelectedText = ""
        Me.prTxtObservacao.SelectionLength = 0
        Me.prTxtObservacao.SelectionStart = 0
        Me.prTxtObservacao.Size = New System.Drawing.Size(477, 78)
        Me.prTxtObservacao.SomenteMaiusculas = False
        Me.prTxtObservacao.TabelaAceitos = ""
        Me.prTxtObservacao.TabelaNaoAceitos = ""
        Me.prTxtObservacao.TabIndex = 7
        Me.prTxtObservacao.TextValor = 0
        Me.prTxtObservacao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtObservacao.UsarAceitosNaoAceitos = False
        Me.prTxtObservacao.UseWaitCursor = Nothing
        Me.prTxtObservacao.VlrMaxDecimais = CType(0, Short)
        Me.prTxtObservacao.VlrMaxTamanho = CType(0, Short)
        '
        'frmEdital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 401)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PrFrame1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(537, 437)
        Me.MinimumSize = New System.Drawing.Size(537, 437)
        Me.Name = "frmEdital"
        Me.Text = "Detalhes Edital Nº "
        Me.TabControl1.ResumeLayout(False)
        Me.tabEdital.ResumeLayout(False)
        Me.tabNotificacoes.ResumeLayout(False)
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As JalsaRia.prFrame
    Friend WithEvents prTipoDocumento As JalsaRia.prTextBox
    Friend WithEvents prSituacao As JalsaRia.prTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabEdital As System.Windows.Forms.TabPage
    Friend WithEvents prQtdProcNotif As JalsaRia.prTextBox
    Friend WithEvents prDtCancelamento As JalsaRia.prTextBox
    Friend WithEvents prDtPublicacao As JalsaRia.prTextBox
    Friend WithEvents prDtConfirmacao As JalsaRia.prTextBox
    Friend WithEvents prDtGeracao As JalsaRia.prTextBox
    Friend WithEvents tabNotificacoes As System.Windows.Forms.TabPage
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents prLocalPublicacao As JalsaRia.prTextBox
    Friend WithEvents prDtEnvio As JalsaRia.prTextBox
    Friend WithEvents prTxtObservacao As JalsaRia.prTextBox
End Class
