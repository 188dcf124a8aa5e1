<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAutoDetalhes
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
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoDetalhes))
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda
        Me.tbcAuto = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.txtCompl = New PRInfraStr.Controls.Gerais.prTextObs
        Me.txtObs = New PRInfraStr.Controls.Gerais.prTextObs
        Me.txtAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.prOTR = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtNsuAinfr = New PRInfraStr.Controls.Gerais.prMask
        Me.prOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.tabVeiculo = New System.Windows.Forms.TabPage
        Me.txtOrigemVeic = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPaisVeic = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEspecie = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMarca = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPlaca = New PRInfraStr.Controls.Gerais.prMask
        Me.tabInfracao = New System.Windows.Forms.TabPage
        Me.pnlEmbarcador = New System.Windows.Forms.GroupBox
        Me.txtNroDocEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDocEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlTransportador = New System.Windows.Forms.GroupBox
        Me.txtNroDocTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDocTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlInmetro = New System.Windows.Forms.GroupBox
        Me.txtInmetroDataVerif = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInmetroCertificado = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInmetroNumero = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlMedicao = New System.Windows.Forms.GroupBox
        Me.txtTipoMedicao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMedConsiderada = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEquipto = New PRInfraStr.Controls.Gerais.prMask
        Me.txtLimite = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMedicao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMunicipio = New PRInfraStr.Controls.Gerais.prMask
        Me.prLocal = New PRInfraStr.Controls.Gerais.prMask
        Me.prData = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInfracao = New PRInfraStr.Controls.Gerais.prMask
        Me.tabCondutor = New System.Windows.Forms.TabPage
        Me.txtOrigemCond = New PRInfraStr.Controls.Gerais.prMask
        Me.txtUF = New PRInfraStr.Controls.Gerais.prMask
        Me.txtAssinouAit = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNumeroDoc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDoc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNome = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPaisCond = New PRInfraStr.Controls.Gerais.prMask
        Me.tabMedidasAdm = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstMedidas = New System.Windows.Forms.ListBox
        Me.txtObsMedAdm = New PRInfraStr.Controls.Gerais.prTextObs
        Me.tabImagem = New System.Windows.Forms.TabPage
        Me.tabHistorico = New System.Windows.Forms.TabPage
        Me.prHistorico = New PRInfraStr.Controls.Listas.prDataGrid
        Me.prFotoAuto = New PrImagem
        Me.pnlBotoes.SuspendLayout()
        Me.tbcAuto.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.tabVeiculo.SuspendLayout()
        Me.tabInfracao.SuspendLayout()
        Me.pnlEmbarcador.SuspendLayout()
        Me.pnlTransportador.SuspendLayout()
        Me.pnlInmetro.SuspendLayout()
        Me.pnlMedicao.SuspendLayout()
        Me.tabCondutor.SuspendLayout()
        Me.tabMedidasAdm.SuspendLayout()
        Me.tabImagem.SuspendLayout()
        Me.tabHistorico.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.prOk)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBotoes.Location = New System.Drawing.Point(0, 438)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(603, 29)
        Me.pnlBotoes.TabIndex = 2
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = PRInfraStr.Util.Enumeradores.LarguraBotoes.Padrao
        Me.prOk.Location = New System.Drawing.Point(361, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'tbcAuto
        '
        Me.tbcAuto.Controls.Add(Me.tabGeral)
        Me.tbcAuto.Controls.Add(Me.tabVeiculo)
        Me.tbcAuto.Controls.Add(Me.tabInfracao)
        Me.tbcAuto.Controls.Add(Me.tabCondutor)
        Me.tbcAuto.Controls.Add(Me.tabMedidasAdm)
        Me.tbcAuto.Controls.Add(Me.tabImagem)
        Me.tbcAuto.Controls.Add(Me.tabHistorico)
        Me.tbcAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcAuto.Location = New System.Drawing.Point(0, 0)
        Me.tbcAuto.Name = "tbcAuto"
        Me.tbcAuto.SelectedIndex = 0
        Me.tbcAuto.Size = New System.Drawing.Size(603, 438)
        Me.tbcAuto.TabIndex = 0
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.txtCompl)
        Me.tabGeral.Controls.Add(Me.txtObs)
        Me.tabGeral.Controls.Add(Me.txtAgente)
        Me.tabGeral.Controls.Add(Me.prOTR)
        Me.tabGeral.Controls.Add(Me.txtNsuAinfr)
        Me.tabGeral.Controls.Add(Me.prOAT)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(595, 412)
        Me.tabGeral.TabIndex = 0
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'txtCompl
        '
        Me.txtCompl.AcceptsReturn = False
        Me.txtCompl.ContadorVisivel = False
        Me.txtCompl.Insert = False
        Me.txtCompl.LabelText = "Info Complementar:"
        Me.txtCompl.LeftControl = 110
        Me.txtCompl.Location = New System.Drawing.Point(9, 198)
        Me.txtCompl.MaxLength = 10000
        Me.txtCompl.Name = "txtCompl"
        Me.txtCompl.ReadOnly = True
        Me.txtCompl.SemLabel = False
        Me.txtCompl.Size = New System.Drawing.Size(523, 100)
        Me.txtCompl.TabIndex = 6
        Me.txtCompl.ToolTipText = ""
        '
        'txtObs
        '
        Me.txtObs.AcceptsReturn = False
        Me.txtObs.ContadorVisivel = False
        Me.txtObs.Insert = False
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 110
        Me.txtObs.Location = New System.Drawing.Point(9, 116)
        Me.txtObs.MaxLength = 100
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ReadOnly = True
        Me.txtObs.SemLabel = False
        Me.txtObs.Size = New System.Drawing.Size(523, 64)
        Me.txtObs.TabIndex = 4
        Me.txtObs.ToolTipText = ""
        '
        'txtAgente
        '
        Me.txtAgente.AcceptsReturn = False
        Me.txtAgente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAgente.CaracteresAceitos = ""
        Me.txtAgente.CaracteresNaoAceitos = ""
        Me.txtAgente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAgente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAgente.LabelText = "Agente:"
        Me.txtAgente.LeftControl = 110
        Me.txtAgente.Location = New System.Drawing.Point(8, 89)
        Me.txtAgente.Mask = ""
        Me.txtAgente.MaxLength = 0
        Me.txtAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAgente.Multiline = False
        Me.txtAgente.Name = "txtAgente"
        Me.txtAgente.NoBorderReadOnly = False
        Me.txtAgente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAgente.ReadOnly = True
        Me.txtAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAgente.SelTextNoFoco = False
        Me.txtAgente.Size = New System.Drawing.Size(251, 20)
        Me.txtAgente.SomenteMaiusculas = True
        Me.txtAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtAgente.TabIndex = 3
        Me.txtAgente.TabStop = False
        Me.txtAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAgente.TextMask = ""
        Me.txtAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtAgente.ToolTipText = ""
        '
        'prOTR
        '
        Me.prOTR.CodOrgao = 0
        Me.prOTR.LabelText = "Órgão de Trânsito:"
        Me.prOTR.LeftControl = 110
        Me.prOTR.Location = New System.Drawing.Point(8, 60)
        Me.prOTR.Name = "prOTR"
        Me.prOTR.ReadOnly = True
        Me.prOTR.Size = New System.Drawing.Size(524, 23)
        Me.prOTR.TabIndex = 2
        Me.prOTR.TabStopBotao = True
        Me.prOTR.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoTransito
        Me.prOTR.ToolTipText = ""
        '
        'txtNsuAinfr
        '
        Me.txtNsuAinfr.AcceptsReturn = False
        Me.txtNsuAinfr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNsuAinfr.CaracteresAceitos = ""
        Me.txtNsuAinfr.CaracteresNaoAceitos = ""
        Me.txtNsuAinfr.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNsuAinfr.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNsuAinfr.LabelText = "Número de Série:"
        Me.txtNsuAinfr.LeftControl = 110
        Me.txtNsuAinfr.Location = New System.Drawing.Point(8, 34)
        Me.txtNsuAinfr.Mask = ""
        Me.txtNsuAinfr.MaxLength = 0
        Me.txtNsuAinfr.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNsuAinfr.Multiline = False
        Me.txtNsuAinfr.Name = "txtNsuAinfr"
        Me.txtNsuAinfr.NoBorderReadOnly = False
        Me.txtNsuAinfr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNsuAinfr.ReadOnly = True
        Me.txtNsuAinfr.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNsuAinfr.SelTextNoFoco = False
        Me.txtNsuAinfr.Size = New System.Drawing.Size(251, 20)
        Me.txtNsuAinfr.SomenteMaiusculas = True
        Me.txtNsuAinfr.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNsuAinfr.TabIndex = 1
        Me.txtNsuAinfr.TabStop = False
        Me.txtNsuAinfr.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNsuAinfr.TextMask = ""
        Me.txtNsuAinfr.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNsuAinfr.ToolTipText = ""
        '
        'prOAT
        '
        Me.prOAT.CodOrgao = 0
        Me.prOAT.LabelText = "Órgão Fiscalizador:"
        Me.prOAT.LeftControl = 110
        Me.prOAT.Location = New System.Drawing.Point(8, 7)
        Me.prOAT.Name = "prOAT"
        Me.prOAT.ReadOnly = True
        Me.prOAT.Size = New System.Drawing.Size(519, 21)
        Me.prOAT.TabIndex = 0
        Me.prOAT.TabStopBotao = True
        Me.prOAT.TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoAutuador
        Me.prOAT.ToolTipText = ""
        '
        'tabVeiculo
        '
        Me.tabVeiculo.Controls.Add(Me.txtOrigemVeic)
        Me.tabVeiculo.Controls.Add(Me.txtPaisVeic)
        Me.tabVeiculo.Controls.Add(Me.txtEspecie)
        Me.tabVeiculo.Controls.Add(Me.txtMarca)
        Me.tabVeiculo.Controls.Add(Me.txtPlaca)
        Me.tabVeiculo.Location = New System.Drawing.Point(4, 22)
        Me.tabVeiculo.Name = "tabVeiculo"
        Me.tabVeiculo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVeiculo.Size = New System.Drawing.Size(595, 412)
        Me.tabVeiculo.TabIndex = 1
        Me.tabVeiculo.Text = "Veículo"
        Me.tabVeiculo.UseVisualStyleBackColor = True
        '
        'txtOrigemVeic
        '
        Me.txtOrigemVeic.AcceptsReturn = False
        Me.txtOrigemVeic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemVeic.CaracteresAceitos = ""
        Me.txtOrigemVeic.CaracteresNaoAceitos = ""
        Me.txtOrigemVeic.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtOrigemVeic.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemVeic.LabelText = "Origem:"
        Me.txtOrigemVeic.LeftControl = 110
        Me.txtOrigemVeic.Location = New System.Drawing.Point(9, 7)
        Me.txtOrigemVeic.Mask = ""
        Me.txtOrigemVeic.MaxLength = 0
        Me.txtOrigemVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemVeic.Multiline = False
        Me.txtOrigemVeic.Name = "txtOrigemVeic"
        Me.txtOrigemVeic.NoBorderReadOnly = False
        Me.txtOrigemVeic.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOrigemVeic.ReadOnly = True
        Me.txtOrigemVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemVeic.SelTextNoFoco = False
        Me.txtOrigemVeic.Size = New System.Drawing.Size(250, 20)
        Me.txtOrigemVeic.SomenteMaiusculas = True
        Me.txtOrigemVeic.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtOrigemVeic.TabIndex = 4
        Me.txtOrigemVeic.TabStop = False
        Me.txtOrigemVeic.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemVeic.TextMask = ""
        Me.txtOrigemVeic.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtOrigemVeic.ToolTipText = ""
        '
        'txtPaisVeic
        '
        Me.txtPaisVeic.AcceptsReturn = False
        Me.txtPaisVeic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisVeic.CaracteresAceitos = ""
        Me.txtPaisVeic.CaracteresNaoAceitos = ""
        Me.txtPaisVeic.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPaisVeic.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisVeic.LabelText = "País:"
        Me.txtPaisVeic.LeftControl = 110
        Me.txtPaisVeic.Location = New System.Drawing.Point(9, 32)
        Me.txtPaisVeic.Mask = ""
        Me.txtPaisVeic.MaxLength = 0
        Me.txtPaisVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisVeic.Multiline = False
        Me.txtPaisVeic.Name = "txtPaisVeic"
        Me.txtPaisVeic.NoBorderReadOnly = False
        Me.txtPaisVeic.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPaisVeic.ReadOnly = True
        Me.txtPaisVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisVeic.SelTextNoFoco = False
        Me.txtPaisVeic.Size = New System.Drawing.Size(250, 20)
        Me.txtPaisVeic.SomenteMaiusculas = True
        Me.txtPaisVeic.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtPaisVeic.TabIndex = 3
        Me.txtPaisVeic.TabStop = False
        Me.txtPaisVeic.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisVeic.TextMask = ""
        Me.txtPaisVeic.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtPaisVeic.ToolTipText = ""
        '
        'txtEspecie
        '
        Me.txtEspecie.AcceptsReturn = False
        Me.txtEspecie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecie.CaracteresAceitos = ""
        Me.txtEspecie.CaracteresNaoAceitos = ""
        Me.txtEspecie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEspecie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie.LabelText = "Espécie:"
        Me.txtEspecie.LeftControl = 110
        Me.txtEspecie.Location = New System.Drawing.Point(9, 110)
        Me.txtEspecie.Mask = ""
        Me.txtEspecie.MaxLength = 0
        Me.txtEspecie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecie.Multiline = False
        Me.txtEspecie.Name = "txtEspecie"
        Me.txtEspecie.NoBorderReadOnly = False
        Me.txtEspecie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEspecie.ReadOnly = True
        Me.txtEspecie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecie.SelTextNoFoco = False
        Me.txtEspecie.Size = New System.Drawing.Size(251, 20)
        Me.txtEspecie.SomenteMaiusculas = True
        Me.txtEspecie.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtEspecie.TabIndex = 2
        Me.txtEspecie.TabStop = False
        Me.txtEspecie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie.TextMask = ""
        Me.txtEspecie.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtEspecie.ToolTipText = ""
        '
        'txtMarca
        '
        Me.txtMarca.AcceptsReturn = False
        Me.txtMarca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarca.CaracteresAceitos = ""
        Me.txtMarca.CaracteresNaoAceitos = ""
        Me.txtMarca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 110
        Me.txtMarca.Location = New System.Drawing.Point(9, 84)
        Me.txtMarca.Mask = ""
        Me.txtMarca.MaxLength = 0
        Me.txtMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarca.Multiline = False
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NoBorderReadOnly = False
        Me.txtMarca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarca.ReadOnly = True
        Me.txtMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarca.SelTextNoFoco = False
        Me.txtMarca.Size = New System.Drawing.Size(364, 20)
        Me.txtMarca.SomenteMaiusculas = True
        Me.txtMarca.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtMarca.TabIndex = 1
        Me.txtMarca.TabStop = False
        Me.txtMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.TextMask = ""
        Me.txtMarca.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtMarca.ToolTipText = ""
        '
        'txtPlaca
        '
        Me.txtPlaca.AcceptsReturn = False
        Me.txtPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca.CaracteresAceitos = ""
        Me.txtPlaca.CaracteresNaoAceitos = ""
        Me.txtPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = 110
        Me.txtPlaca.Location = New System.Drawing.Point(9, 58)
        Me.txtPlaca.Mask = ""
        Me.txtPlaca.MaxLength = 0
        Me.txtPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca.Multiline = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.NoBorderReadOnly = False
        Me.txtPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca.SelTextNoFoco = False
        Me.txtPlaca.Size = New System.Drawing.Size(251, 20)
        Me.txtPlaca.SomenteMaiusculas = True
        Me.txtPlaca.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtPlaca.TabIndex = 0
        Me.txtPlaca.TabStop = False
        Me.txtPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.TextMask = ""
        Me.txtPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtPlaca.ToolTipText = ""
        '
        'tabInfracao
        '
        Me.tabInfracao.Controls.Add(Me.pnlEmbarcador)
        Me.tabInfracao.Controls.Add(Me.pnlTransportador)
        Me.tabInfracao.Controls.Add(Me.pnlInmetro)
        Me.tabInfracao.Controls.Add(Me.pnlMedicao)
        Me.tabInfracao.Controls.Add(Me.txtMunicipio)
        Me.tabInfracao.Controls.Add(Me.prLocal)
        Me.tabInfracao.Controls.Add(Me.prData)
        Me.tabInfracao.Controls.Add(Me.txtInfracao)
        Me.tabInfracao.Location = New System.Drawing.Point(4, 22)
        Me.tabInfracao.Name = "tabInfracao"
        Me.tabInfracao.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInfracao.Size = New System.Drawing.Size(595, 412)
        Me.tabInfracao.TabIndex = 2
        Me.tabInfracao.Text = "Infração"
        Me.tabInfracao.UseVisualStyleBackColor = True
        '
        'pnlEmbarcador
        '
        Me.pnlEmbarcador.Controls.Add(Me.txtNroDocEmbarc)
        Me.pnlEmbarcador.Controls.Add(Me.txtTipoDocEmbarc)
        Me.pnlEmbarcador.Controls.Add(Me.txtNomeEmbarc)
        Me.pnlEmbarcador.Location = New System.Drawing.Point(6, 339)
        Me.pnlEmbarcador.Name = "pnlEmbarcador"
        Me.pnlEmbarcador.Size = New System.Drawing.Size(580, 69)
        Me.pnlEmbarcador.TabIndex = 7
        Me.pnlEmbarcador.TabStop = False
        Me.pnlEmbarcador.Text = "Embarcador"
        Me.pnlEmbarcador.Visible = False
        '
        'txtNroDocEmbarc
        '
        Me.txtNroDocEmbarc.AcceptsReturn = False
        Me.txtNroDocEmbarc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDocEmbarc.CaracteresAceitos = ""
        Me.txtNroDocEmbarc.CaracteresNaoAceitos = ""
        Me.txtNroDocEmbarc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroDocEmbarc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocEmbarc.LabelText = "Nro. Docto.:"
        Me.txtNroDocEmbarc.LeftControl = 80
        Me.txtNroDocEmbarc.Location = New System.Drawing.Point(318, 41)
        Me.txtNroDocEmbarc.Mask = ""
        Me.txtNroDocEmbarc.MaxLength = 0
        Me.txtNroDocEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDocEmbarc.Multiline = False
        Me.txtNroDocEmbarc.Name = "txtNroDocEmbarc"
        Me.txtNroDocEmbarc.NoBorderReadOnly = False
        Me.txtNroDocEmbarc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroDocEmbarc.ReadOnly = True
        Me.txtNroDocEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDocEmbarc.SelTextNoFoco = False
        Me.txtNroDocEmbarc.Size = New System.Drawing.Size(256, 20)
        Me.txtNroDocEmbarc.SomenteMaiusculas = True
        Me.txtNroDocEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNroDocEmbarc.TabIndex = 2
        Me.txtNroDocEmbarc.TabStop = False
        Me.txtNroDocEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocEmbarc.TextMask = ""
        Me.txtNroDocEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNroDocEmbarc.ToolTipText = ""
        '
        'txtTipoDocEmbarc
        '
        Me.txtTipoDocEmbarc.AcceptsReturn = False
        Me.txtTipoDocEmbarc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocEmbarc.CaracteresAceitos = ""
        Me.txtTipoDocEmbarc.CaracteresNaoAceitos = ""
        Me.txtTipoDocEmbarc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoDocEmbarc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocEmbarc.LabelText = "Tipo Docto.:"
        Me.txtTipoDocEmbarc.LeftControl = 110
        Me.txtTipoDocEmbarc.Location = New System.Drawing.Point(6, 41)
        Me.txtTipoDocEmbarc.Mask = ""
        Me.txtTipoDocEmbarc.MaxLength = 0
        Me.txtTipoDocEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocEmbarc.Multiline = False
        Me.txtTipoDocEmbarc.Name = "txtTipoDocEmbarc"
        Me.txtTipoDocEmbarc.NoBorderReadOnly = False
        Me.txtTipoDocEmbarc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoDocEmbarc.ReadOnly = True
        Me.txtTipoDocEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocEmbarc.SelTextNoFoco = False
        Me.txtTipoDocEmbarc.Size = New System.Drawing.Size(223, 20)
        Me.txtTipoDocEmbarc.SomenteMaiusculas = True
        Me.txtTipoDocEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtTipoDocEmbarc.TabIndex = 1
        Me.txtTipoDocEmbarc.TabStop = False
        Me.txtTipoDocEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocEmbarc.TextMask = ""
        Me.txtTipoDocEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtTipoDocEmbarc.ToolTipText = ""
        '
        'txtNomeEmbarc
        '
        Me.txtNomeEmbarc.AcceptsReturn = False
        Me.txtNomeEmbarc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeEmbarc.CaracteresAceitos = ""
        Me.txtNomeEmbarc.CaracteresNaoAceitos = ""
        Me.txtNomeEmbarc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeEmbarc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeEmbarc.LabelText = "Nome:"
        Me.txtNomeEmbarc.LeftControl = 110
        Me.txtNomeEmbarc.Location = New System.Drawing.Point(6, 15)
        Me.txtNomeEmbarc.Mask = ""
        Me.txtNomeEmbarc.MaxLength = 0
        Me.txtNomeEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeEmbarc.Multiline = False
        Me.txtNomeEmbarc.Name = "txtNomeEmbarc"
        Me.txtNomeEmbarc.NoBorderReadOnly = False
        Me.txtNomeEmbarc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeEmbarc.ReadOnly = True
        Me.txtNomeEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeEmbarc.SelTextNoFoco = False
        Me.txtNomeEmbarc.Size = New System.Drawing.Size(568, 20)
        Me.txtNomeEmbarc.SomenteMaiusculas = True
        Me.txtNomeEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNomeEmbarc.TabIndex = 0
        Me.txtNomeEmbarc.TabStop = False
        Me.txtNomeEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeEmbarc.TextMask = ""
        Me.txtNomeEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNomeEmbarc.ToolTipText = ""
        '
        'pnlTransportador
        '
        Me.pnlTransportador.Controls.Add(Me.txtNroDocTransp)
        Me.pnlTransportador.Controls.Add(Me.txtTipoDocTransp)
        Me.pnlTransportador.Controls.Add(Me.txtNomeTransp)
        Me.pnlTransportador.Location = New System.Drawing.Point(6, 267)
        Me.pnlTransportador.Name = "pnlTransportador"
        Me.pnlTransportador.Size = New System.Drawing.Size(580, 69)
        Me.pnlTransportador.TabIndex = 6
        Me.pnlTransportador.TabStop = False
        Me.pnlTransportador.Text = "Transportador"
        Me.pnlTransportador.Visible = False
        '
        'txtNroDocTransp
        '
        Me.txtNroDocTransp.AcceptsReturn = False
        Me.txtNroDocTransp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDocTransp.CaracteresAceitos = ""
        Me.txtNroDocTransp.CaracteresNaoAceitos = ""
        Me.txtNroDocTransp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroDocTransp.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocTransp.LabelText = "Nro. Docto.:"
        Me.txtNroDocTransp.LeftControl = 80
        Me.txtNroDocTransp.Location = New System.Drawing.Point(318, 41)
        Me.txtNroDocTransp.Mask = ""
        Me.txtNroDocTransp.MaxLength = 0
        Me.txtNroDocTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDocTransp.Multiline = False
        Me.txtNroDocTransp.Name = "txtNroDocTransp"
        Me.txtNroDocTransp.NoBorderReadOnly = False
        Me.txtNroDocTransp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroDocTransp.ReadOnly = True
        Me.txtNroDocTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDocTransp.SelTextNoFoco = False
        Me.txtNroDocTransp.Size = New System.Drawing.Size(256, 20)
        Me.txtNroDocTransp.SomenteMaiusculas = True
        Me.txtNroDocTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNroDocTransp.TabIndex = 2
        Me.txtNroDocTransp.TabStop = False
        Me.txtNroDocTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocTransp.TextMask = ""
        Me.txtNroDocTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNroDocTransp.ToolTipText = ""
        '
        'txtTipoDocTransp
        '
        Me.txtTipoDocTransp.AcceptsReturn = False
        Me.txtTipoDocTransp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocTransp.CaracteresAceitos = ""
        Me.txtTipoDocTransp.CaracteresNaoAceitos = ""
        Me.txtTipoDocTransp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoDocTransp.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocTransp.LabelText = "Tipo Docto.:"
        Me.txtTipoDocTransp.LeftControl = 110
        Me.txtTipoDocTransp.Location = New System.Drawing.Point(6, 41)
        Me.txtTipoDocTransp.Mask = ""
        Me.txtTipoDocTransp.MaxLength = 0
        Me.txtTipoDocTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocTransp.Multiline = False
        Me.txtTipoDocTransp.Name = "txtTipoDocTransp"
        Me.txtTipoDocTransp.NoBorderReadOnly = False
        Me.txtTipoDocTransp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoDocTransp.ReadOnly = True
        Me.txtTipoDocTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocTransp.SelTextNoFoco = False
        Me.txtTipoDocTransp.Size = New System.Drawing.Size(223, 20)
        Me.txtTipoDocTransp.SomenteMaiusculas = True
        Me.txtTipoDocTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtTipoDocTransp.TabIndex = 1
        Me.txtTipoDocTransp.TabStop = False
        Me.txtTipoDocTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocTransp.TextMask = ""
        Me.txtTipoDocTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtTipoDocTransp.ToolTipText = ""
        '
        'txtNomeTransp
        '
        Me.txtNomeTransp.AcceptsReturn = False
        Me.txtNomeTransp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeTransp.CaracteresAceitos = ""
        Me.txtNomeTransp.CaracteresNaoAceitos = ""
        Me.txtNomeTransp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeTransp.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeTransp.LabelText = "Nome:"
        Me.txtNomeTransp.LeftControl = 110
        Me.txtNomeTransp.Location = New System.Drawing.Point(6, 15)
        Me.txtNomeTransp.Mask = ""
        Me.txtNomeTransp.MaxLength = 0
        Me.txtNomeTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeTransp.Multiline = False
        Me.txtNomeTransp.Name = "txtNomeTransp"
        Me.txtNomeTransp.NoBorderReadOnly = False
        Me.txtNomeTransp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeTransp.ReadOnly = True
        Me.txtNomeTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeTransp.SelTextNoFoco = False
        Me.txtNomeTransp.Size = New System.Drawing.Size(568, 20)
        Me.txtNomeTransp.SomenteMaiusculas = True
        Me.txtNomeTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNomeTransp.TabIndex = 0
        Me.txtNomeTransp.TabStop = False
        Me.txtNomeTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeTransp.TextMask = ""
        Me.txtNomeTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNomeTransp.ToolTipText = ""
        '
        'pnlInmetro
        '
        Me.pnlInmetro.Controls.Add(Me.txtInmetroDataVerif)
        Me.pnlInmetro.Controls.Add(Me.txtInmetroCertificado)
        Me.pnlInmetro.Controls.Add(Me.txtInmetroNumero)
        Me.pnlInmetro.Location = New System.Drawing.Point(6, 215)
        Me.pnlInmetro.Name = "pnlInmetro"
        Me.pnlInmetro.Size = New System.Drawing.Size(580, 46)
        Me.pnlInmetro.TabIndex = 5
        Me.pnlInmetro.TabStop = False
        Me.pnlInmetro.Text = "Dados do INMETRO"
        Me.pnlInmetro.Visible = False
        '
        'txtInmetroDataVerif
        '
        Me.txtInmetroDataVerif.AcceptsReturn = False
        Me.txtInmetroDataVerif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroDataVerif.CaracteresAceitos = ""
        Me.txtInmetroDataVerif.CaracteresNaoAceitos = ""
        Me.txtInmetroDataVerif.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInmetroDataVerif.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroDataVerif.LabelText = "Data de Verif.:"
        Me.txtInmetroDataVerif.LeftControl = 80
        Me.txtInmetroDataVerif.Location = New System.Drawing.Point(406, 20)
        Me.txtInmetroDataVerif.Mask = ""
        Me.txtInmetroDataVerif.MaxLength = 0
        Me.txtInmetroDataVerif.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroDataVerif.Multiline = False
        Me.txtInmetroDataVerif.Name = "txtInmetroDataVerif"
        Me.txtInmetroDataVerif.NoBorderReadOnly = False
        Me.txtInmetroDataVerif.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInmetroDataVerif.ReadOnly = True
        Me.txtInmetroDataVerif.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroDataVerif.SelTextNoFoco = False
        Me.txtInmetroDataVerif.Size = New System.Drawing.Size(168, 20)
        Me.txtInmetroDataVerif.SomenteMaiusculas = True
        Me.txtInmetroDataVerif.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtInmetroDataVerif.TabIndex = 2
        Me.txtInmetroDataVerif.TabStop = False
        Me.txtInmetroDataVerif.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroDataVerif.TextMask = ""
        Me.txtInmetroDataVerif.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtInmetroDataVerif.ToolTipText = ""
        '
        'txtInmetroCertificado
        '
        Me.txtInmetroCertificado.AcceptsReturn = False
        Me.txtInmetroCertificado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroCertificado.CaracteresAceitos = ""
        Me.txtInmetroCertificado.CaracteresNaoAceitos = ""
        Me.txtInmetroCertificado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInmetroCertificado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroCertificado.LabelText = "Certificado:"
        Me.txtInmetroCertificado.LeftControl = 70
        Me.txtInmetroCertificado.Location = New System.Drawing.Point(235, 19)
        Me.txtInmetroCertificado.Mask = ""
        Me.txtInmetroCertificado.MaxLength = 0
        Me.txtInmetroCertificado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroCertificado.Multiline = False
        Me.txtInmetroCertificado.Name = "txtInmetroCertificado"
        Me.txtInmetroCertificado.NoBorderReadOnly = False
        Me.txtInmetroCertificado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInmetroCertificado.ReadOnly = True
        Me.txtInmetroCertificado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroCertificado.SelTextNoFoco = False
        Me.txtInmetroCertificado.Size = New System.Drawing.Size(165, 20)
        Me.txtInmetroCertificado.SomenteMaiusculas = True
        Me.txtInmetroCertificado.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtInmetroCertificado.TabIndex = 1
        Me.txtInmetroCertificado.TabStop = False
        Me.txtInmetroCertificado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroCertificado.TextMask = ""
        Me.txtInmetroCertificado.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtInmetroCertificado.ToolTipText = ""
        '
        'txtInmetroNumero
        '
        Me.txtInmetroNumero.AcceptsReturn = False
        Me.txtInmetroNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroNumero.CaracteresAceitos = ""
        Me.txtInmetroNumero.CaracteresNaoAceitos = ""
        Me.txtInmetroNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInmetroNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroNumero.LabelText = "Número:"
        Me.txtInmetroNumero.LeftControl = 110
        Me.txtInmetroNumero.Location = New System.Drawing.Point(6, 20)
        Me.txtInmetroNumero.Mask = ""
        Me.txtInmetroNumero.MaxLength = 0
        Me.txtInmetroNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroNumero.Multiline = False
        Me.txtInmetroNumero.Name = "txtInmetroNumero"
        Me.txtInmetroNumero.NoBorderReadOnly = False
        Me.txtInmetroNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInmetroNumero.ReadOnly = True
        Me.txtInmetroNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroNumero.SelTextNoFoco = False
        Me.txtInmetroNumero.Size = New System.Drawing.Size(223, 20)
        Me.txtInmetroNumero.SomenteMaiusculas = True
        Me.txtInmetroNumero.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtInmetroNumero.TabIndex = 0
        Me.txtInmetroNumero.TabStop = False
        Me.txtInmetroNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroNumero.TextMask = ""
        Me.txtInmetroNumero.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtInmetroNumero.ToolTipText = ""
        '
        'pnlMedicao
        '
        Me.pnlMedicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMedicao.Controls.Add(Me.txtTipoMedicao)
        Me.pnlMedicao.Controls.Add(Me.txtMedConsiderada)
        Me.pnlMedicao.Controls.Add(Me.txtEquipto)
        Me.pnlMedicao.Controls.Add(Me.txtLimite)
        Me.pnlMedicao.Controls.Add(Me.txtMedicao)
        Me.pnlMedicao.Location = New System.Drawing.Point(6, 109)
        Me.pnlMedicao.Name = "pnlMedicao"
        Me.pnlMedicao.Size = New System.Drawing.Size(583, 100)
        Me.pnlMedicao.TabIndex = 4
        Me.pnlMedicao.TabStop = False
        Me.pnlMedicao.Text = "Dados da Medição"
        Me.pnlMedicao.Visible = False
        '
        'txtTipoMedicao
        '
        Me.txtTipoMedicao.AcceptsReturn = False
        Me.txtTipoMedicao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoMedicao.CaracteresAceitos = ""
        Me.txtTipoMedicao.CaracteresNaoAceitos = ""
        Me.txtTipoMedicao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoMedicao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoMedicao.LabelText = "Tipo Medição:"
        Me.txtTipoMedicao.LeftControl = 80
        Me.txtTipoMedicao.Location = New System.Drawing.Point(338, 74)
        Me.txtTipoMedicao.Mask = ""
        Me.txtTipoMedicao.MaxLength = 0
        Me.txtTipoMedicao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoMedicao.Multiline = False
        Me.txtTipoMedicao.Name = "txtTipoMedicao"
        Me.txtTipoMedicao.NoBorderReadOnly = False
        Me.txtTipoMedicao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoMedicao.ReadOnly = True
        Me.txtTipoMedicao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoMedicao.SelTextNoFoco = False
        Me.txtTipoMedicao.Size = New System.Drawing.Size(238, 20)
        Me.txtTipoMedicao.SomenteMaiusculas = True
        Me.txtTipoMedicao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtTipoMedicao.TabIndex = 4
        Me.txtTipoMedicao.TabStop = False
        Me.txtTipoMedicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoMedicao.TextMask = ""
        Me.txtTipoMedicao.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtTipoMedicao.ToolTipText = ""
        Me.txtTipoMedicao.Visible = False
        '
        'txtMedConsiderada
        '
        Me.txtMedConsiderada.AcceptsReturn = False
        Me.txtMedConsiderada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMedConsiderada.CaracteresAceitos = ""
        Me.txtMedConsiderada.CaracteresNaoAceitos = ""
        Me.txtMedConsiderada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMedConsiderada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedConsiderada.LabelText = "Med. Considerada:"
        Me.txtMedConsiderada.LeftControl = 110
        Me.txtMedConsiderada.Location = New System.Drawing.Point(3, 72)
        Me.txtMedConsiderada.Mask = ""
        Me.txtMedConsiderada.MaxLength = 0
        Me.txtMedConsiderada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMedConsiderada.Multiline = False
        Me.txtMedConsiderada.Name = "txtMedConsiderada"
        Me.txtMedConsiderada.NoBorderReadOnly = False
        Me.txtMedConsiderada.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMedConsiderada.ReadOnly = True
        Me.txtMedConsiderada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMedConsiderada.SelTextNoFoco = False
        Me.txtMedConsiderada.Size = New System.Drawing.Size(290, 20)
        Me.txtMedConsiderada.SomenteMaiusculas = True
        Me.txtMedConsiderada.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtMedConsiderada.TabIndex = 3
        Me.txtMedConsiderada.TabStop = False
        Me.txtMedConsiderada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedConsiderada.TextMask = ""
        Me.txtMedConsiderada.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtMedConsiderada.ToolTipText = ""
        Me.txtMedConsiderada.Visible = False
        '
        'txtEquipto
        '
        Me.txtEquipto.AcceptsReturn = False
        Me.txtEquipto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEquipto.CaracteresAceitos = ""
        Me.txtEquipto.CaracteresNaoAceitos = ""
        Me.txtEquipto.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEquipto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEquipto.LabelText = "Equip/Exame:"
        Me.txtEquipto.LeftControl = 110
        Me.txtEquipto.Location = New System.Drawing.Point(3, 20)
        Me.txtEquipto.Mask = ""
        Me.txtEquipto.MaxLength = 0
        Me.txtEquipto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEquipto.Multiline = False
        Me.txtEquipto.Name = "txtEquipto"
        Me.txtEquipto.NoBorderReadOnly = False
        Me.txtEquipto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEquipto.ReadOnly = True
        Me.txtEquipto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEquipto.SelTextNoFoco = False
        Me.txtEquipto.Size = New System.Drawing.Size(573, 20)
        Me.txtEquipto.SomenteMaiusculas = True
        Me.txtEquipto.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtEquipto.TabIndex = 0
        Me.txtEquipto.TabStop = False
        Me.txtEquipto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEquipto.TextMask = ""
        Me.txtEquipto.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtEquipto.ToolTipText = ""
        Me.txtEquipto.Visible = False
        '
        'txtLimite
        '
        Me.txtLimite.AcceptsReturn = False
        Me.txtLimite.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLimite.CaracteresAceitos = ""
        Me.txtLimite.CaracteresNaoAceitos = ""
        Me.txtLimite.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtLimite.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLimite.LabelText = "Limite:"
        Me.txtLimite.LeftControl = 80
        Me.txtLimite.Location = New System.Drawing.Point(338, 45)
        Me.txtLimite.Mask = ""
        Me.txtLimite.MaxLength = 0
        Me.txtLimite.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLimite.Multiline = False
        Me.txtLimite.Name = "txtLimite"
        Me.txtLimite.NoBorderReadOnly = False
        Me.txtLimite.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLimite.ReadOnly = True
        Me.txtLimite.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLimite.SelTextNoFoco = False
        Me.txtLimite.Size = New System.Drawing.Size(238, 20)
        Me.txtLimite.SomenteMaiusculas = True
        Me.txtLimite.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtLimite.TabIndex = 2
        Me.txtLimite.TabStop = False
        Me.txtLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLimite.TextMask = ""
        Me.txtLimite.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtLimite.ToolTipText = ""
        Me.txtLimite.Visible = False
        '
        'txtMedicao
        '
        Me.txtMedicao.AcceptsReturn = False
        Me.txtMedicao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMedicao.CaracteresAceitos = ""
        Me.txtMedicao.CaracteresNaoAceitos = ""
        Me.txtMedicao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMedicao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedicao.LabelText = "Medição:"
        Me.txtMedicao.LeftControl = 110
        Me.txtMedicao.Location = New System.Drawing.Point(3, 46)
        Me.txtMedicao.Mask = ""
        Me.txtMedicao.MaxLength = 0
        Me.txtMedicao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMedicao.Multiline = False
        Me.txtMedicao.Name = "txtMedicao"
        Me.txtMedicao.NoBorderReadOnly = False
        Me.txtMedicao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMedicao.ReadOnly = True
        Me.txtMedicao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMedicao.SelTextNoFoco = False
        Me.txtMedicao.Size = New System.Drawing.Size(290, 20)
        Me.txtMedicao.SomenteMaiusculas = True
        Me.txtMedicao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtMedicao.TabIndex = 1
        Me.txtMedicao.TabStop = False
        Me.txtMedicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedicao.TextMask = ""
        Me.txtMedicao.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtMedicao.ToolTipText = ""
        Me.txtMedicao.Visible = False
        '
        'txtMunicipio
        '
        Me.txtMunicipio.AcceptsReturn = False
        Me.txtMunicipio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMunicipio.CaracteresAceitos = ""
        Me.txtMunicipio.CaracteresNaoAceitos = ""
        Me.txtMunicipio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio.LabelText = "Município"
        Me.txtMunicipio.LeftControl = 110
        Me.txtMunicipio.Location = New System.Drawing.Point(9, 82)
        Me.txtMunicipio.Mask = ""
        Me.txtMunicipio.MaxLength = 0
        Me.txtMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMunicipio.Multiline = False
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.NoBorderReadOnly = False
        Me.txtMunicipio.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMunicipio.ReadOnly = True
        Me.txtMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMunicipio.SelTextNoFoco = False
        Me.txtMunicipio.Size = New System.Drawing.Size(306, 20)
        Me.txtMunicipio.SomenteMaiusculas = True
        Me.txtMunicipio.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtMunicipio.TabIndex = 3
        Me.txtMunicipio.TabStop = False
        Me.txtMunicipio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio.TextMask = ""
        Me.txtMunicipio.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtMunicipio.ToolTipText = ""
        '
        'prLocal
        '
        Me.prLocal.AcceptsReturn = False
        Me.prLocal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocal.CaracteresAceitos = ""
        Me.prLocal.CaracteresNaoAceitos = ""
        Me.prLocal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prLocal.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocal.LabelText = "Local:"
        Me.prLocal.LeftControl = 110
        Me.prLocal.Location = New System.Drawing.Point(9, 56)
        Me.prLocal.Mask = ""
        Me.prLocal.MaxLength = 0
        Me.prLocal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocal.Multiline = False
        Me.prLocal.Name = "prLocal"
        Me.prLocal.NoBorderReadOnly = False
        Me.prLocal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prLocal.ReadOnly = True
        Me.prLocal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocal.SelTextNoFoco = False
        Me.prLocal.Size = New System.Drawing.Size(574, 20)
        Me.prLocal.SomenteMaiusculas = True
        Me.prLocal.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.prLocal.TabIndex = 2
        Me.prLocal.TabStop = False
        Me.prLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocal.TextMask = ""
        Me.prLocal.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.prLocal.ToolTipText = ""
        '
        'prData
        '
        Me.prData.AcceptsReturn = False
        Me.prData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prData.CaracteresAceitos = ""
        Me.prData.CaracteresNaoAceitos = ""
        Me.prData.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prData.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prData.LabelText = "Data/Hora:"
        Me.prData.LeftControl = 110
        Me.prData.Location = New System.Drawing.Point(9, 30)
        Me.prData.Mask = ""
        Me.prData.MaxLength = 0
        Me.prData.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prData.Multiline = False
        Me.prData.Name = "prData"
        Me.prData.NoBorderReadOnly = False
        Me.prData.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prData.ReadOnly = True
        Me.prData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prData.SelTextNoFoco = False
        Me.prData.Size = New System.Drawing.Size(251, 20)
        Me.prData.SomenteMaiusculas = True
        Me.prData.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.prData.TabIndex = 1
        Me.prData.TabStop = False
        Me.prData.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prData.TextMask = ""
        Me.prData.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.prData.ToolTipText = ""
        '
        'txtInfracao
        '
        Me.txtInfracao.AcceptsReturn = False
        Me.txtInfracao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInfracao.CaracteresAceitos = ""
        Me.txtInfracao.CaracteresNaoAceitos = ""
        Me.txtInfracao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInfracao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfracao.LabelText = "Infração:"
        Me.txtInfracao.LeftControl = 110
        Me.txtInfracao.Location = New System.Drawing.Point(9, 7)
        Me.txtInfracao.Mask = ""
        Me.txtInfracao.MaxLength = 0
        Me.txtInfracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInfracao.Multiline = False
        Me.txtInfracao.Name = "txtInfracao"
        Me.txtInfracao.NoBorderReadOnly = False
        Me.txtInfracao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInfracao.ReadOnly = True
        Me.txtInfracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInfracao.SelTextNoFoco = False
        Me.txtInfracao.Size = New System.Drawing.Size(574, 20)
        Me.txtInfracao.SomenteMaiusculas = True
        Me.txtInfracao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtInfracao.TabIndex = 0
        Me.txtInfracao.TabStop = False
        Me.txtInfracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfracao.TextMask = ""
        Me.txtInfracao.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtInfracao.ToolTipText = ""
        '
        'tabCondutor
        '
        Me.tabCondutor.Controls.Add(Me.txtOrigemCond)
        Me.tabCondutor.Controls.Add(Me.txtUF)
        Me.tabCondutor.Controls.Add(Me.txtAssinouAit)
        Me.tabCondutor.Controls.Add(Me.txtNumeroDoc)
        Me.tabCondutor.Controls.Add(Me.txtTipoDoc)
        Me.tabCondutor.Controls.Add(Me.txtNome)
        Me.tabCondutor.Controls.Add(Me.txtPaisCond)
        Me.tabCondutor.Location = New System.Drawing.Point(4, 22)
        Me.tabCondutor.Name = "tabCondutor"
        Me.tabCondutor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCondutor.Size = New System.Drawing.Size(595, 412)
        Me.tabCondutor.TabIndex = 3
        Me.tabCondutor.Text = "Condutor"
        Me.tabCondutor.UseVisualStyleBackColor = True
        '
        'txtOrigemCond
        '
        Me.txtOrigemCond.AcceptsReturn = False
        Me.txtOrigemCond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemCond.CaracteresAceitos = ""
        Me.txtOrigemCond.CaracteresNaoAceitos = ""
        Me.txtOrigemCond.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtOrigemCond.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemCond.LabelText = "Origem:"
        Me.txtOrigemCond.LeftControl = 110
        Me.txtOrigemCond.Location = New System.Drawing.Point(9, 6)
        Me.txtOrigemCond.Mask = ""
        Me.txtOrigemCond.MaxLength = 0
        Me.txtOrigemCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemCond.Multiline = False
        Me.txtOrigemCond.Name = "txtOrigemCond"
        Me.txtOrigemCond.NoBorderReadOnly = False
        Me.txtOrigemCond.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOrigemCond.ReadOnly = True
        Me.txtOrigemCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemCond.SelTextNoFoco = False
        Me.txtOrigemCond.Size = New System.Drawing.Size(250, 20)
        Me.txtOrigemCond.SomenteMaiusculas = True
        Me.txtOrigemCond.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtOrigemCond.TabIndex = 6
        Me.txtOrigemCond.TabStop = False
        Me.txtOrigemCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemCond.TextMask = ""
        Me.txtOrigemCond.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtOrigemCond.ToolTipText = ""
        '
        'txtUF
        '
        Me.txtUF.AcceptsReturn = False
        Me.txtUF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUF.CaracteresAceitos = ""
        Me.txtUF.CaracteresNaoAceitos = ""
        Me.txtUF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.LabelText = "UF:"
        Me.txtUF.LeftControl = 50
        Me.txtUF.Location = New System.Drawing.Point(330, 110)
        Me.txtUF.Mask = ""
        Me.txtUF.MaxLength = 0
        Me.txtUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUF.Multiline = False
        Me.txtUF.Name = "txtUF"
        Me.txtUF.NoBorderReadOnly = False
        Me.txtUF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUF.ReadOnly = True
        Me.txtUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUF.SelTextNoFoco = False
        Me.txtUF.Size = New System.Drawing.Size(115, 20)
        Me.txtUF.SomenteMaiusculas = True
        Me.txtUF.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtUF.TabIndex = 5
        Me.txtUF.TabStop = False
        Me.txtUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.TextMask = ""
        Me.txtUF.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtUF.ToolTipText = ""
        '
        'txtAssinouAit
        '
        Me.txtAssinouAit.AcceptsReturn = False
        Me.txtAssinouAit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAssinouAit.CaracteresAceitos = ""
        Me.txtAssinouAit.CaracteresNaoAceitos = ""
        Me.txtAssinouAit.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAssinouAit.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAssinouAit.LabelText = "Assinou AIT:"
        Me.txtAssinouAit.LeftControl = 110
        Me.txtAssinouAit.Location = New System.Drawing.Point(9, 136)
        Me.txtAssinouAit.Mask = ""
        Me.txtAssinouAit.MaxLength = 0
        Me.txtAssinouAit.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAssinouAit.Multiline = False
        Me.txtAssinouAit.Name = "txtAssinouAit"
        Me.txtAssinouAit.NoBorderReadOnly = False
        Me.txtAssinouAit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAssinouAit.ReadOnly = True
        Me.txtAssinouAit.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAssinouAit.SelTextNoFoco = False
        Me.txtAssinouAit.Size = New System.Drawing.Size(180, 20)
        Me.txtAssinouAit.SomenteMaiusculas = True
        Me.txtAssinouAit.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtAssinouAit.TabIndex = 4
        Me.txtAssinouAit.TabStop = False
        Me.txtAssinouAit.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAssinouAit.TextMask = ""
        Me.txtAssinouAit.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtAssinouAit.ToolTipText = ""
        '
        'txtNumeroDoc
        '
        Me.txtNumeroDoc.AcceptsReturn = False
        Me.txtNumeroDoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDoc.CaracteresAceitos = ""
        Me.txtNumeroDoc.CaracteresNaoAceitos = ""
        Me.txtNumeroDoc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumeroDoc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroDoc.LabelText = "Número do Doc.:"
        Me.txtNumeroDoc.LeftControl = 110
        Me.txtNumeroDoc.Location = New System.Drawing.Point(9, 110)
        Me.txtNumeroDoc.Mask = ""
        Me.txtNumeroDoc.MaxLength = 0
        Me.txtNumeroDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDoc.Multiline = False
        Me.txtNumeroDoc.Name = "txtNumeroDoc"
        Me.txtNumeroDoc.NoBorderReadOnly = False
        Me.txtNumeroDoc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroDoc.ReadOnly = True
        Me.txtNumeroDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDoc.SelTextNoFoco = False
        Me.txtNumeroDoc.Size = New System.Drawing.Size(298, 20)
        Me.txtNumeroDoc.SomenteMaiusculas = True
        Me.txtNumeroDoc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNumeroDoc.TabIndex = 3
        Me.txtNumeroDoc.TabStop = False
        Me.txtNumeroDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroDoc.TextMask = ""
        Me.txtNumeroDoc.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNumeroDoc.ToolTipText = ""
        '
        'txtTipoDoc
        '
        Me.txtTipoDoc.AcceptsReturn = False
        Me.txtTipoDoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDoc.CaracteresAceitos = ""
        Me.txtTipoDoc.CaracteresNaoAceitos = ""
        Me.txtTipoDoc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoDoc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDoc.LabelText = "Tipo de Documento:"
        Me.txtTipoDoc.LeftControl = 110
        Me.txtTipoDoc.Location = New System.Drawing.Point(9, 84)
        Me.txtTipoDoc.Mask = ""
        Me.txtTipoDoc.MaxLength = 0
        Me.txtTipoDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDoc.Multiline = False
        Me.txtTipoDoc.Name = "txtTipoDoc"
        Me.txtTipoDoc.NoBorderReadOnly = False
        Me.txtTipoDoc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoDoc.ReadOnly = True
        Me.txtTipoDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDoc.SelTextNoFoco = False
        Me.txtTipoDoc.Size = New System.Drawing.Size(251, 20)
        Me.txtTipoDoc.SomenteMaiusculas = True
        Me.txtTipoDoc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtTipoDoc.TabIndex = 2
        Me.txtTipoDoc.TabStop = False
        Me.txtTipoDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDoc.TextMask = ""
        Me.txtTipoDoc.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtTipoDoc.ToolTipText = ""
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = False
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.CaracteresAceitos = ""
        Me.txtNome.CaracteresNaoAceitos = ""
        Me.txtNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 110
        Me.txtNome.Location = New System.Drawing.Point(9, 58)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNome.ReadOnly = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelTextNoFoco = False
        Me.txtNome.Size = New System.Drawing.Size(518, 20)
        Me.txtNome.SomenteMaiusculas = True
        Me.txtNome.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNome.TabIndex = 1
        Me.txtNome.TabStop = False
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.TextMask = ""
        Me.txtNome.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNome.ToolTipText = ""
        '
        'txtPaisCond
        '
        Me.txtPaisCond.AcceptsReturn = False
        Me.txtPaisCond.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisCond.CaracteresAceitos = ""
        Me.txtPaisCond.CaracteresNaoAceitos = ""
        Me.txtPaisCond.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPaisCond.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisCond.LabelText = "País:"
        Me.txtPaisCond.LeftControl = 110
        Me.txtPaisCond.Location = New System.Drawing.Point(9, 32)
        Me.txtPaisCond.Mask = ""
        Me.txtPaisCond.MaxLength = 0
        Me.txtPaisCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisCond.Multiline = False
        Me.txtPaisCond.Name = "txtPaisCond"
        Me.txtPaisCond.NoBorderReadOnly = False
        Me.txtPaisCond.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPaisCond.ReadOnly = True
        Me.txtPaisCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisCond.SelTextNoFoco = False
        Me.txtPaisCond.Size = New System.Drawing.Size(251, 20)
        Me.txtPaisCond.SomenteMaiusculas = True
        Me.txtPaisCond.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtPaisCond.TabIndex = 0
        Me.txtPaisCond.TabStop = False
        Me.txtPaisCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisCond.TextMask = ""
        Me.txtPaisCond.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNumerico
        Me.txtPaisCond.ToolTipText = ""
        '
        'tabMedidasAdm
        '
        Me.tabMedidasAdm.Controls.Add(Me.Label1)
        Me.tabMedidasAdm.Controls.Add(Me.lstMedidas)
        Me.tabMedidasAdm.Controls.Add(Me.txtObsMedAdm)
        Me.tabMedidasAdm.Location = New System.Drawing.Point(4, 22)
        Me.tabMedidasAdm.Name = "tabMedidasAdm"
        Me.tabMedidasAdm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMedidasAdm.Size = New System.Drawing.Size(595, 412)
        Me.tabMedidasAdm.TabIndex = 4
        Me.tabMedidasAdm.Text = "Medidas Administrativas"
        Me.tabMedidasAdm.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Medidas:"
        '
        'lstMedidas
        '
        Me.lstMedidas.BackColor = System.Drawing.SystemColors.Control
        Me.lstMedidas.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lstMedidas.FormattingEnabled = True
        Me.lstMedidas.Location = New System.Drawing.Point(118, 19)
        Me.lstMedidas.Name = "lstMedidas"
        Me.lstMedidas.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstMedidas.Size = New System.Drawing.Size(446, 160)
        Me.lstMedidas.TabIndex = 6
        '
        'txtObsMedAdm
        '
        Me.txtObsMedAdm.AcceptsReturn = False
        Me.txtObsMedAdm.ContadorVisivel = False
        Me.txtObsMedAdm.Insert = False
        Me.txtObsMedAdm.LabelText = "Observação:"
        Me.txtObsMedAdm.LeftControl = 110
        Me.txtObsMedAdm.Location = New System.Drawing.Point(8, 190)
        Me.txtObsMedAdm.MaxLength = 100
        Me.txtObsMedAdm.Name = "txtObsMedAdm"
        Me.txtObsMedAdm.ReadOnly = True
        Me.txtObsMedAdm.SemLabel = False
        Me.txtObsMedAdm.Size = New System.Drawing.Size(556, 64)
        Me.txtObsMedAdm.TabIndex = 5
        Me.txtObsMedAdm.ToolTipText = ""
        '
        'tabImagem
        '
        Me.tabImagem.Controls.Add(Me.prFotoAuto)
        Me.tabImagem.Location = New System.Drawing.Point(4, 22)
        Me.tabImagem.Name = "tabImagem"
        Me.tabImagem.Padding = New System.Windows.Forms.Padding(3)
        Me.tabImagem.Size = New System.Drawing.Size(595, 412)
        Me.tabImagem.TabIndex = 5
        Me.tabImagem.Text = "Fotos"
        Me.tabImagem.UseVisualStyleBackColor = True
        '
        'tabHistorico
        '
        Me.tabHistorico.Controls.Add(Me.prHistorico)
        Me.tabHistorico.Location = New System.Drawing.Point(4, 22)
        Me.tabHistorico.Name = "tabHistorico"
        Me.tabHistorico.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHistorico.Size = New System.Drawing.Size(595, 412)
        Me.tabHistorico.TabIndex = 6
        Me.tabHistorico.Text = "Histórico"
        Me.tabHistorico.UseVisualStyleBackColor = True
        '
        'prHistorico
        '
        Me.prHistorico.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prHistorico.BarraCriteriosAltura = 88
        Me.prHistorico.BarraCriteriosAtiva = False
        Me.prHistorico.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prHistorico.BarraCriteriosInfoMsg = ""
        Me.prHistorico.BarraCriteriosSSTab = Nothing
        Me.prHistorico.BotaoDetalhesAlturaBotao = 23
        Me.prHistorico.BotaoDetalhesGerarBotao = True
        Me.prHistorico.BotaoDetalhesTitulo = "Detalhes..."
        Me.prHistorico.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prHistorico.BotaoDetalhesToolTip = "Detalhes"
        Me.prHistorico.BotaoDetalhesVisible = False
        Me.prHistorico.BotaoEditarAlturaBotao = 23
        Me.prHistorico.BotaoEditarGerarBotao = True
        Me.prHistorico.BotaoEditarTitulo = "Editar..."
        Me.prHistorico.BotaoEditarTituloBotao = "Editar..."
        Me.prHistorico.BotaoEditarToolTip = "Editar"
        Me.prHistorico.BotaoEditarVisible = False
        Me.prHistorico.BotaoEliminar = False
        Me.prHistorico.BotaoExcluirAlturaBotao = 23
        Me.prHistorico.BotaoExcluirGerarBotao = True
        Me.prHistorico.BotaoExcluirTitulo = "Excluir"
        Me.prHistorico.BotaoExcluirTituloBotao = "Excluir"
        Me.prHistorico.BotaoExcluirToolTip = "Excluir"
        Me.prHistorico.BotaoExcluirVisible = False
        Me.prHistorico.BotaoImprimirEnabled = False
        Me.prHistorico.BotaoImprimirText = "Imprimir"
        Me.prHistorico.BotaoImprimirVisible = True
        Me.prHistorico.BotaoLimparVisible = False
        Me.prHistorico.BotaoLocalizarDefault = False
        Me.prHistorico.BotaoLocalizarEnabled = False
        Me.prHistorico.BotaoLocalizarText = "Localizar"
        Me.prHistorico.BotaoLocalizarVisible = False
        Me.prHistorico.BotaoMovBaixo = False
        Me.prHistorico.BotaoMovCima = False
        Me.prHistorico.BotaoNovoAlturaBotao = 23
        Me.prHistorico.BotaoNovoGerarBotao = True
        Me.prHistorico.BotaoNovoTitulo = "Novo..."
        Me.prHistorico.BotaoNovoTituloBotao = "Novo..."
        Me.prHistorico.BotaoNovoToolTip = "Novo"
        Me.prHistorico.BotaoNovoVisible = False
        Me.prHistorico.BotaoOkEnabled = False
        Me.prHistorico.BotaoOkTitulo = "OK"
        Me.prHistorico.BotaoRecolherVisible = False
        Me.prHistorico.BotaoRodapeEnabled = False
        Me.prHistorico.BotaoRodapeText = "Mais"
        Me.prHistorico.BotaoRodapeVisible = False
        Me.prHistorico.BotoesAlinharAoTopoDoGrid = True
        Me.prHistorico.BotoesFecharAjuda = False
        Me.prHistorico.BotoesLaterais = False
        Me.prHistorico.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.prHistorico.CabecalhoMultiLinha = False
        Me.prHistorico.CancelaImpressao = False
        Me.prHistorico.CheckBoxes = False
        Me.prHistorico.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Data/Hora"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "dthHistorico"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.[Nothing]
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.String
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Descrição"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "descricao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.[Nothing]
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.String
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Observação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "obs"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.[Nothing]
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.String
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Sequência"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "seqHist"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.[Nothing]
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.String
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Operador"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "operador"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.[Nothing]
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.String
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        Me.prHistorico.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.prHistorico.ContadorPlural = "itens listados"
        Me.prHistorico.ContadorSingular = "item listado"
        Me.prHistorico.Dialogo = False
        Me.prHistorico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prHistorico.GridLines = False
        Me.prHistorico.InfoStatus = ""
        Me.prHistorico.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.padrao
        Me.prHistorico.LinhaColunaBaseZERO = True
        Me.prHistorico.ListaDragImage = Nothing
        Me.prHistorico.Location = New System.Drawing.Point(3, 3)
        Me.prHistorico.MargemLateralExterna = 7
        Me.prHistorico.MargemVerticalExterna = 3
        Me.prHistorico.MultiSelect = True
        Me.prHistorico.Name = "prHistorico"
        Me.prHistorico.NaoSelecionar = False
        Me.prHistorico.NiveisTreeView = ""
        Me.prHistorico.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.prHistorico.PermitirExclusaoLinhasPeloUsuario = False
        Me.prHistorico.PermitirInclusaoLinhasPeloUsuario = False
        Me.prHistorico.PermitirOrdenacaoPorColuna = True
        Me.prHistorico.PodeCopiar = True
        Me.prHistorico.ReadOnly = False
        Me.prHistorico.Size = New System.Drawing.Size(589, 406)
        Me.prHistorico.SmallIcons = Nothing
        Me.prHistorico.StatusBarVisible = True
        Me.prHistorico.TabIndex = 0
        Me.prHistorico.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhes
        Me.prHistorico.TituloItemTreeView = ""
        Me.prHistorico.ToolTipText = ""
        Me.prHistorico.TotalizacaoAtiva = False
        Me.prHistorico.VisualizacaoListaArvore = False
        '
        'prFotoAuto
        '
        Me.prFotoAuto.Location = New System.Drawing.Point(38, 3)
        Me.prFotoAuto.Name = "prFotoAuto"
        Me.prFotoAuto.Size = New System.Drawing.Size(517, 393)
        Me.prFotoAuto.TabIndex = 0
        '
        'FrmAutoDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 467)
        Me.Controls.Add(Me.tbcAuto)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(619, 506)
        Me.Name = "FrmAutoDetalhes"
        Me.Text = "Detalhes do Auto de Infração de Trânsito"
        Me.pnlBotoes.ResumeLayout(False)
        Me.tbcAuto.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.tabVeiculo.ResumeLayout(False)
        Me.tabInfracao.ResumeLayout(False)
        Me.pnlEmbarcador.ResumeLayout(False)
        Me.pnlTransportador.ResumeLayout(False)
        Me.pnlInmetro.ResumeLayout(False)
        Me.pnlMedicao.ResumeLayout(False)
        Me.tabCondutor.ResumeLayout(False)
        Me.tabMedidasAdm.ResumeLayout(False)
        Me.tabMedidasAdm.PerformLayout()
        Me.tabImagem.ResumeLayout(False)
        Me.tabHistorico.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents tbcAuto As System.Windows.Forms.TabControl
    Friend WithEvents tabGeral As System.Windows.Forms.TabPage
    Friend WithEvents tabVeiculo As System.Windows.Forms.TabPage
    Friend WithEvents tabInfracao As System.Windows.Forms.TabPage
    Friend WithEvents tabCondutor As System.Windows.Forms.TabPage
    Friend WithEvents txtAgente As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prOTR As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtNsuAinfr As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prOAT As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtEspecie As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtMarca As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtPlaca As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtInfracao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtMunicipio As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prLocal As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prData As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNumeroDoc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTipoDoc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNome As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtPaisCond As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtAssinouAit As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtPaisVeic As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtObs As PRInfraStr.Controls.Gerais.prTextObs
    Friend WithEvents txtUF As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnlMedicao As System.Windows.Forms.GroupBox
    Friend WithEvents txtMedicao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtLimite As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtEquipto As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtMedConsiderada As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnlInmetro As System.Windows.Forms.GroupBox
    Friend WithEvents txtInmetroDataVerif As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtInmetroCertificado As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtInmetroNumero As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtCompl As PRInfraStr.Controls.Gerais.prTextObs
    Friend WithEvents txtOrigemVeic As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtOrigemCond As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents tabMedidasAdm As System.Windows.Forms.TabPage
    Friend WithEvents txtObsMedAdm As PRInfraStr.Controls.Gerais.prTextObs
    Friend WithEvents lstMedidas As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabImagem As System.Windows.Forms.TabPage
    Friend WithEvents tabHistorico As System.Windows.Forms.TabPage
    Friend WithEvents prFotoAuto As PrImagem
    Friend WithEvents prHistorico As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents pnlTransportador As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroDocTransp As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTipoDocTransp As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNomeTransp As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTipoMedicao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnlEmbarcador As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroDocEmbarc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtTipoDocEmbarc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNomeEmbarc As PRInfraStr.Controls.Gerais.prMask
End Class
