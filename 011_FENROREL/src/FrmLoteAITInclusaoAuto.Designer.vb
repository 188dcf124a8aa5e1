Partial Class FrmLoteAITInclusaoAuto
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoteAITInclusaoAuto))
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.btnFechar = New PRInfraStr.Controls.Gerais.prButton
        Me.btnIncluirAnulado = New System.Windows.Forms.Button
        Me.btnIncluirConsistente = New System.Windows.Forms.Button
        Me.tbcAuto = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.txtInfoComplementar = New PRInfraStr.Controls.Gerais.prTextObs
        Me.txtObs = New PRInfraStr.Controls.Gerais.prTextObs
        Me.txtAgente = New PRInfraStr.Controls.Gerais.prMask
        Me.prOTR = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtNsuAinfr = New PRInfraStr.Controls.Gerais.prMask
        Me.prOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.tabVeiculo = New System.Windows.Forms.TabPage
        Me.txtOrigemVeic = New PRInfraStr.Controls.Gerais.prMask
        Me.btnLocalizarVeiculo = New PRInfraStr.Controls.Gerais.prButton
        Me.grpDadosBaseVeic = New System.Windows.Forms.GroupBox
        Me.txtPaisVeicBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEspecieBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMarcaBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPlacaBase = New PRInfraStr.Controls.Gerais.prMask
        Me.grpDadosAutoVeic = New System.Windows.Forms.GroupBox
        Me.txtPaisVeic = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEspecie = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMarca = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPlaca = New PRInfraStr.Controls.Gerais.prMask
        Me.tabInfracao = New System.Windows.Forms.TabPage
        Me.pnlInmetro = New System.Windows.Forms.GroupBox
        Me.txtInmetroDataVerif = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInmetroCertificado = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInmetroNumero = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlMedicao = New System.Windows.Forms.GroupBox
        Me.txtMedConsiderada = New PRInfraStr.Controls.Gerais.prMask
        Me.txtEquipto = New PRInfraStr.Controls.Gerais.prMask
        Me.txtLimite = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMedicao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtMunicipio = New PRInfraStr.Controls.Gerais.prMask
        Me.prLocal = New PRInfraStr.Controls.Gerais.prMask
        Me.prData = New PRInfraStr.Controls.Gerais.prMask
        Me.txtInfracao = New PRInfraStr.Controls.Gerais.prMask
        Me.tabCondutor = New System.Windows.Forms.TabPage
        Me.btnLocalizaCondutor = New PRInfraStr.Controls.Gerais.prButton
        Me.grpDadosBaseCond = New System.Windows.Forms.GroupBox
        Me.txtUFBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNumeroDocBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDocBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeBase = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPaisCondBase = New PRInfraStr.Controls.Gerais.prMask
        Me.grpDadosAutoCond = New System.Windows.Forms.GroupBox
        Me.txtUF = New PRInfraStr.Controls.Gerais.prMask
        Me.txtAssinouAit = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNumeroDoc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDoc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNome = New PRInfraStr.Controls.Gerais.prMask
        Me.txtPaisCond = New PRInfraStr.Controls.Gerais.prMask
        Me.txtOrigemCond = New PRInfraStr.Controls.Gerais.prMask
        Me.tabMedidasAdm = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstMedidas = New System.Windows.Forms.ListBox
        Me.txtObsMedAdm = New PRInfraStr.Controls.Gerais.prTextObs
        Me.tabImagem = New System.Windows.Forms.TabPage
        Me.prFotoAuto = New PrImagem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlEmbarcador = New System.Windows.Forms.GroupBox
        Me.txtNroDocEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDocEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeEmbarc = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlTransportador = New System.Windows.Forms.GroupBox
        Me.txtNroDocTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoDocTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.txtNomeTransp = New PRInfraStr.Controls.Gerais.prMask
        Me.txtTipoMedicao = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlBotoes.SuspendLayout()
        Me.tbcAuto.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.tabVeiculo.SuspendLayout()
        Me.grpDadosBaseVeic.SuspendLayout()
        Me.grpDadosAutoVeic.SuspendLayout()
        Me.tabInfracao.SuspendLayout()
        Me.pnlInmetro.SuspendLayout()
        Me.pnlMedicao.SuspendLayout()
        Me.tabCondutor.SuspendLayout()
        Me.grpDadosBaseCond.SuspendLayout()
        Me.grpDadosAutoCond.SuspendLayout()
        Me.tabMedidasAdm.SuspendLayout()
        Me.tabImagem.SuspendLayout()
        Me.pnlEmbarcador.SuspendLayout()
        Me.pnlTransportador.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnFechar)
        Me.pnlBotoes.Controls.Add(Me.btnIncluirAnulado)
        Me.pnlBotoes.Controls.Add(Me.btnIncluirConsistente)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBotoes.Location = New System.Drawing.Point(0, 440)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(779, 41)
        Me.pnlBotoes.TabIndex = 2
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnFechar.Image = Nothing
        Me.btnFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.Location = New System.Drawing.Point(678, 6)
        Me.btnFechar.LockFormOnClick = False
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(101, 30)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.Text = "&Fechar"
        Me.btnFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFechar.ToolTipText = ""
        '
        'btnIncluirAnulado
        '
        Me.btnIncluirAnulado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncluirAnulado.Image = My.Resources.Resources.ic_ait_anulado
        Me.btnIncluirAnulado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIncluirAnulado.Location = New System.Drawing.Point(527, 6)
        Me.btnIncluirAnulado.Name = "btnIncluirAnulado"
        Me.btnIncluirAnulado.Size = New System.Drawing.Size(145, 30)
        Me.btnIncluirAnulado.TabIndex = 1
        Me.btnIncluirAnulado.Text = "Incluir &Anulado"
        Me.btnIncluirAnulado.UseVisualStyleBackColor = True
        '
        'btnIncluirConsistente
        '
        Me.btnIncluirConsistente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIncluirConsistente.Image = My.Resources.Resources.ic_ait_consistente
        Me.btnIncluirConsistente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIncluirConsistente.Location = New System.Drawing.Point(376, 6)
        Me.btnIncluirConsistente.Name = "btnIncluirConsistente"
        Me.btnIncluirConsistente.Size = New System.Drawing.Size(145, 30)
        Me.btnIncluirConsistente.TabIndex = 0
        Me.btnIncluirConsistente.Text = "&Incluir Consistente"
        Me.btnIncluirConsistente.UseVisualStyleBackColor = True
        '
        'tbcAuto
        '
        Me.tbcAuto.Controls.Add(Me.tabGeral)
        Me.tbcAuto.Controls.Add(Me.tabVeiculo)
        Me.tbcAuto.Controls.Add(Me.tabInfracao)
        Me.tbcAuto.Controls.Add(Me.tabCondutor)
        Me.tbcAuto.Controls.Add(Me.tabMedidasAdm)
        Me.tbcAuto.Controls.Add(Me.tabImagem)
        Me.tbcAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcAuto.Location = New System.Drawing.Point(0, 0)
        Me.tbcAuto.Name = "tbcAuto"
        Me.tbcAuto.SelectedIndex = 0
        Me.tbcAuto.Size = New System.Drawing.Size(779, 440)
        Me.tbcAuto.TabIndex = 0
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.txtInfoComplementar)
        Me.tabGeral.Controls.Add(Me.txtObs)
        Me.tabGeral.Controls.Add(Me.txtAgente)
        Me.tabGeral.Controls.Add(Me.prOTR)
        Me.tabGeral.Controls.Add(Me.txtNsuAinfr)
        Me.tabGeral.Controls.Add(Me.prOAT)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(771, 414)
        Me.tabGeral.TabIndex = 0
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'txtInfoComplementar
        '
        Me.txtInfoComplementar.AcceptsReturn = False
        Me.txtInfoComplementar.ContadorVisivel = False
        Me.txtInfoComplementar.Insert = False
        Me.txtInfoComplementar.LabelText = "Info Complementar:"
        Me.txtInfoComplementar.LeftControl = 110
        Me.txtInfoComplementar.Location = New System.Drawing.Point(9, 197)
        Me.txtInfoComplementar.MaxLength = 10000
        Me.txtInfoComplementar.Name = "txtInfoComplementar"
        Me.txtInfoComplementar.ReadOnly = True
        Me.txtInfoComplementar.SemLabel = False
        Me.txtInfoComplementar.Size = New System.Drawing.Size(523, 100)
        Me.txtInfoComplementar.TabIndex = 5
        Me.txtInfoComplementar.ToolTipText = ""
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
        Me.txtAgente.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtAgente.TabIndex = 3
        Me.txtAgente.TabStop = False
        Me.txtAgente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAgente.TextMask = ""
        Me.txtAgente.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtNsuAinfr.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNsuAinfr.TabIndex = 1
        Me.txtNsuAinfr.TabStop = False
        Me.txtNsuAinfr.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNsuAinfr.TextMask = ""
        Me.txtNsuAinfr.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.tabVeiculo.Controls.Add(Me.btnLocalizarVeiculo)
        Me.tabVeiculo.Controls.Add(Me.grpDadosBaseVeic)
        Me.tabVeiculo.Controls.Add(Me.grpDadosAutoVeic)
        Me.tabVeiculo.Location = New System.Drawing.Point(4, 22)
        Me.tabVeiculo.Name = "tabVeiculo"
        Me.tabVeiculo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVeiculo.Size = New System.Drawing.Size(771, 414)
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
        Me.txtOrigemVeic.LeftControl = 50
        Me.txtOrigemVeic.Location = New System.Drawing.Point(14, 10)
        Me.txtOrigemVeic.Mask = ""
        Me.txtOrigemVeic.MaxLength = 0
        Me.txtOrigemVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemVeic.Multiline = False
        Me.txtOrigemVeic.Name = "txtOrigemVeic"
        Me.txtOrigemVeic.NoBorderReadOnly = True
        Me.txtOrigemVeic.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOrigemVeic.ReadOnly = True
        Me.txtOrigemVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemVeic.SelTextNoFoco = False
        Me.txtOrigemVeic.Size = New System.Drawing.Size(251, 20)
        Me.txtOrigemVeic.SomenteMaiusculas = True
        Me.txtOrigemVeic.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtOrigemVeic.TabIndex = 0
        Me.txtOrigemVeic.TabStop = False
        Me.txtOrigemVeic.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemVeic.TextMask = ""
        Me.txtOrigemVeic.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtOrigemVeic.ToolTipText = ""
        '
        'btnLocalizarVeiculo
        '
        Me.btnLocalizarVeiculo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizarVeiculo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizarVeiculo.Image = Nothing
        Me.btnLocalizarVeiculo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarVeiculo.Location = New System.Drawing.Point(398, 8)
        Me.btnLocalizarVeiculo.LockFormOnClick = False
        Me.btnLocalizarVeiculo.Name = "btnLocalizarVeiculo"
        Me.btnLocalizarVeiculo.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizarVeiculo.TabIndex = 2
        Me.btnLocalizarVeiculo.Text = "Localizar"
        Me.btnLocalizarVeiculo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarVeiculo.ToolTipText = ""
        '
        'grpDadosBaseVeic
        '
        Me.grpDadosBaseVeic.Controls.Add(Me.txtPaisVeicBase)
        Me.grpDadosBaseVeic.Controls.Add(Me.txtEspecieBase)
        Me.grpDadosBaseVeic.Controls.Add(Me.txtMarcaBase)
        Me.grpDadosBaseVeic.Controls.Add(Me.txtPlacaBase)
        Me.grpDadosBaseVeic.Location = New System.Drawing.Point(393, 37)
        Me.grpDadosBaseVeic.Name = "grpDadosBaseVeic"
        Me.grpDadosBaseVeic.Size = New System.Drawing.Size(375, 299)
        Me.grpDadosBaseVeic.TabIndex = 3
        Me.grpDadosBaseVeic.TabStop = False
        Me.grpDadosBaseVeic.Text = "Dados da Base"
        '
        'txtPaisVeicBase
        '
        Me.txtPaisVeicBase.AcceptsReturn = False
        Me.txtPaisVeicBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisVeicBase.CaracteresAceitos = ""
        Me.txtPaisVeicBase.CaracteresNaoAceitos = ""
        Me.txtPaisVeicBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPaisVeicBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisVeicBase.LabelText = "País:"
        Me.txtPaisVeicBase.LeftControl = 110
        Me.txtPaisVeicBase.Location = New System.Drawing.Point(5, 16)
        Me.txtPaisVeicBase.Mask = ""
        Me.txtPaisVeicBase.MaxLength = 0
        Me.txtPaisVeicBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisVeicBase.Multiline = False
        Me.txtPaisVeicBase.Name = "txtPaisVeicBase"
        Me.txtPaisVeicBase.NoBorderReadOnly = False
        Me.txtPaisVeicBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPaisVeicBase.ReadOnly = True
        Me.txtPaisVeicBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisVeicBase.SelTextNoFoco = False
        Me.txtPaisVeicBase.Size = New System.Drawing.Size(250, 20)
        Me.txtPaisVeicBase.SomenteMaiusculas = True
        Me.txtPaisVeicBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPaisVeicBase.TabIndex = 0
        Me.txtPaisVeicBase.TabStop = False
        Me.txtPaisVeicBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisVeicBase.TextMask = ""
        Me.txtPaisVeicBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtPaisVeicBase.ToolTipText = ""
        '
        'txtEspecieBase
        '
        Me.txtEspecieBase.AcceptsReturn = False
        Me.txtEspecieBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecieBase.CaracteresAceitos = ""
        Me.txtEspecieBase.CaracteresNaoAceitos = ""
        Me.txtEspecieBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEspecieBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecieBase.LabelText = "Espécie:"
        Me.txtEspecieBase.LeftControl = 110
        Me.txtEspecieBase.Location = New System.Drawing.Point(5, 94)
        Me.txtEspecieBase.Mask = ""
        Me.txtEspecieBase.MaxLength = 0
        Me.txtEspecieBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecieBase.Multiline = False
        Me.txtEspecieBase.Name = "txtEspecieBase"
        Me.txtEspecieBase.NoBorderReadOnly = False
        Me.txtEspecieBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEspecieBase.ReadOnly = True
        Me.txtEspecieBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecieBase.SelTextNoFoco = False
        Me.txtEspecieBase.Size = New System.Drawing.Size(251, 20)
        Me.txtEspecieBase.SomenteMaiusculas = True
        Me.txtEspecieBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtEspecieBase.TabIndex = 3
        Me.txtEspecieBase.TabStop = False
        Me.txtEspecieBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecieBase.TextMask = ""
        Me.txtEspecieBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtEspecieBase.ToolTipText = ""
        '
        'txtMarcaBase
        '
        Me.txtMarcaBase.AcceptsReturn = False
        Me.txtMarcaBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaBase.CaracteresAceitos = ""
        Me.txtMarcaBase.CaracteresNaoAceitos = ""
        Me.txtMarcaBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaBase.LabelText = "Marca:"
        Me.txtMarcaBase.LeftControl = 110
        Me.txtMarcaBase.Location = New System.Drawing.Point(5, 68)
        Me.txtMarcaBase.Mask = ""
        Me.txtMarcaBase.MaxLength = 0
        Me.txtMarcaBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaBase.Multiline = False
        Me.txtMarcaBase.Name = "txtMarcaBase"
        Me.txtMarcaBase.NoBorderReadOnly = False
        Me.txtMarcaBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaBase.ReadOnly = True
        Me.txtMarcaBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaBase.SelTextNoFoco = False
        Me.txtMarcaBase.Size = New System.Drawing.Size(364, 20)
        Me.txtMarcaBase.SomenteMaiusculas = True
        Me.txtMarcaBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtMarcaBase.TabIndex = 2
        Me.txtMarcaBase.TabStop = False
        Me.txtMarcaBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaBase.TextMask = ""
        Me.txtMarcaBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtMarcaBase.ToolTipText = ""
        '
        'txtPlacaBase
        '
        Me.txtPlacaBase.AcceptsReturn = False
        Me.txtPlacaBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlacaBase.CaracteresAceitos = ""
        Me.txtPlacaBase.CaracteresNaoAceitos = ""
        Me.txtPlacaBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPlacaBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlacaBase.LabelText = "Placa:"
        Me.txtPlacaBase.LeftControl = 110
        Me.txtPlacaBase.Location = New System.Drawing.Point(5, 42)
        Me.txtPlacaBase.Mask = ""
        Me.txtPlacaBase.MaxLength = 0
        Me.txtPlacaBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlacaBase.Multiline = False
        Me.txtPlacaBase.Name = "txtPlacaBase"
        Me.txtPlacaBase.NoBorderReadOnly = False
        Me.txtPlacaBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPlacaBase.ReadOnly = True
        Me.txtPlacaBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlacaBase.SelTextNoFoco = False
        Me.txtPlacaBase.Size = New System.Drawing.Size(251, 20)
        Me.txtPlacaBase.SomenteMaiusculas = True
        Me.txtPlacaBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPlacaBase.TabIndex = 1
        Me.txtPlacaBase.TabStop = False
        Me.txtPlacaBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlacaBase.TextMask = ""
        Me.txtPlacaBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtPlacaBase.ToolTipText = ""
        '
        'grpDadosAutoVeic
        '
        Me.grpDadosAutoVeic.Controls.Add(Me.txtPaisVeic)
        Me.grpDadosAutoVeic.Controls.Add(Me.txtEspecie)
        Me.grpDadosAutoVeic.Controls.Add(Me.txtMarca)
        Me.grpDadosAutoVeic.Controls.Add(Me.txtPlaca)
        Me.grpDadosAutoVeic.Location = New System.Drawing.Point(8, 37)
        Me.grpDadosAutoVeic.Name = "grpDadosAutoVeic"
        Me.grpDadosAutoVeic.Size = New System.Drawing.Size(375, 299)
        Me.grpDadosAutoVeic.TabIndex = 1
        Me.grpDadosAutoVeic.TabStop = False
        Me.grpDadosAutoVeic.Text = "Dados do Auto"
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
        Me.txtPaisVeic.Location = New System.Drawing.Point(7, 16)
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
        Me.txtPaisVeic.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPaisVeic.TabIndex = 0
        Me.txtPaisVeic.TabStop = False
        Me.txtPaisVeic.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisVeic.TextMask = ""
        Me.txtPaisVeic.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtEspecie.Location = New System.Drawing.Point(6, 94)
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
        Me.txtEspecie.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtEspecie.TabIndex = 3
        Me.txtEspecie.TabStop = False
        Me.txtEspecie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie.TextMask = ""
        Me.txtEspecie.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtMarca.Location = New System.Drawing.Point(6, 68)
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
        Me.txtMarca.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtMarca.TabIndex = 2
        Me.txtMarca.TabStop = False
        Me.txtMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.TextMask = ""
        Me.txtMarca.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtPlaca.Location = New System.Drawing.Point(6, 42)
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
        Me.txtPlaca.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPlaca.TabIndex = 1
        Me.txtPlaca.TabStop = False
        Me.txtPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.TextMask = ""
        Me.txtPlaca.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.tabInfracao.Size = New System.Drawing.Size(771, 414)
        Me.tabInfracao.TabIndex = 2
        Me.tabInfracao.Text = "Infração"
        Me.tabInfracao.UseVisualStyleBackColor = True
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
        Me.txtInmetroDataVerif.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtInmetroDataVerif.TabIndex = 2
        Me.txtInmetroDataVerif.TabStop = False
        Me.txtInmetroDataVerif.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroDataVerif.TextMask = ""
        Me.txtInmetroDataVerif.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtInmetroCertificado.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtInmetroCertificado.TabIndex = 1
        Me.txtInmetroCertificado.TabStop = False
        Me.txtInmetroCertificado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroCertificado.TextMask = ""
        Me.txtInmetroCertificado.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtInmetroNumero.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtInmetroNumero.TabIndex = 0
        Me.txtInmetroNumero.TabStop = False
        Me.txtInmetroNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInmetroNumero.TextMask = ""
        Me.txtInmetroNumero.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.pnlMedicao.Size = New System.Drawing.Size(759, 100)
        Me.pnlMedicao.TabIndex = 4
        Me.pnlMedicao.TabStop = False
        Me.pnlMedicao.Text = "Dados da Medição"
        Me.pnlMedicao.Visible = False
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
        Me.txtMedConsiderada.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtMedConsiderada.TabIndex = 3
        Me.txtMedConsiderada.TabStop = False
        Me.txtMedConsiderada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedConsiderada.TextMask = ""
        Me.txtMedConsiderada.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtEquipto.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtEquipto.TabIndex = 0
        Me.txtEquipto.TabStop = False
        Me.txtEquipto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEquipto.TextMask = ""
        Me.txtEquipto.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtLimite.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtLimite.TabIndex = 2
        Me.txtLimite.TabStop = False
        Me.txtLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLimite.TextMask = ""
        Me.txtLimite.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtMedicao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtMedicao.TabIndex = 1
        Me.txtMedicao.TabStop = False
        Me.txtMedicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMedicao.TextMask = ""
        Me.txtMedicao.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtMunicipio.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtMunicipio.TabIndex = 3
        Me.txtMunicipio.TabStop = False
        Me.txtMunicipio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio.TextMask = ""
        Me.txtMunicipio.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.prLocal.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.prLocal.TabIndex = 2
        Me.prLocal.TabStop = False
        Me.prLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocal.TextMask = ""
        Me.prLocal.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.prData.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.prData.TabIndex = 1
        Me.prData.TabStop = False
        Me.prData.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prData.TextMask = ""
        Me.prData.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtInfracao.Size = New System.Drawing.Size(573, 20)
        Me.txtInfracao.SomenteMaiusculas = True
        Me.txtInfracao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtInfracao.TabIndex = 0
        Me.txtInfracao.TabStop = False
        Me.txtInfracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfracao.TextMask = ""
        Me.txtInfracao.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtInfracao.ToolTipText = ""
        '
        'tabCondutor
        '
        Me.tabCondutor.Controls.Add(Me.btnLocalizaCondutor)
        Me.tabCondutor.Controls.Add(Me.grpDadosBaseCond)
        Me.tabCondutor.Controls.Add(Me.grpDadosAutoCond)
        Me.tabCondutor.Controls.Add(Me.txtOrigemCond)
        Me.tabCondutor.Location = New System.Drawing.Point(4, 22)
        Me.tabCondutor.Name = "tabCondutor"
        Me.tabCondutor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCondutor.Size = New System.Drawing.Size(771, 412)
        Me.tabCondutor.TabIndex = 3
        Me.tabCondutor.Text = "Condutor"
        Me.tabCondutor.UseVisualStyleBackColor = True
        '
        'btnLocalizaCondutor
        '
        Me.btnLocalizaCondutor.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizaCondutor.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizaCondutor.Image = Nothing
        Me.btnLocalizaCondutor.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizaCondutor.Location = New System.Drawing.Point(398, 8)
        Me.btnLocalizaCondutor.LockFormOnClick = False
        Me.btnLocalizaCondutor.Name = "btnLocalizaCondutor"
        Me.btnLocalizaCondutor.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizaCondutor.TabIndex = 2
        Me.btnLocalizaCondutor.Text = "Localizar"
        Me.btnLocalizaCondutor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizaCondutor.ToolTipText = ""
        '
        'grpDadosBaseCond
        '
        Me.grpDadosBaseCond.Controls.Add(Me.txtUFBase)
        Me.grpDadosBaseCond.Controls.Add(Me.txtNumeroDocBase)
        Me.grpDadosBaseCond.Controls.Add(Me.txtTipoDocBase)
        Me.grpDadosBaseCond.Controls.Add(Me.txtNomeBase)
        Me.grpDadosBaseCond.Controls.Add(Me.txtPaisCondBase)
        Me.grpDadosBaseCond.Location = New System.Drawing.Point(393, 37)
        Me.grpDadosBaseCond.Name = "grpDadosBaseCond"
        Me.grpDadosBaseCond.Size = New System.Drawing.Size(375, 299)
        Me.grpDadosBaseCond.TabIndex = 3
        Me.grpDadosBaseCond.TabStop = False
        Me.grpDadosBaseCond.Text = "Dados do Base"
        '
        'txtUFBase
        '
        Me.txtUFBase.AcceptsReturn = False
        Me.txtUFBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUFBase.CaracteresAceitos = ""
        Me.txtUFBase.CaracteresNaoAceitos = ""
        Me.txtUFBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtUFBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUFBase.LabelText = "UF:"
        Me.txtUFBase.LeftControl = 50
        Me.txtUFBase.Location = New System.Drawing.Point(273, 97)
        Me.txtUFBase.Mask = ""
        Me.txtUFBase.MaxLength = 0
        Me.txtUFBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUFBase.Multiline = False
        Me.txtUFBase.Name = "txtUFBase"
        Me.txtUFBase.NoBorderReadOnly = False
        Me.txtUFBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUFBase.ReadOnly = True
        Me.txtUFBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUFBase.SelTextNoFoco = False
        Me.txtUFBase.Size = New System.Drawing.Size(91, 20)
        Me.txtUFBase.SomenteMaiusculas = True
        Me.txtUFBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtUFBase.TabIndex = 4
        Me.txtUFBase.TabStop = False
        Me.txtUFBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUFBase.TextMask = ""
        Me.txtUFBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtUFBase.ToolTipText = ""
        '
        'txtNumeroDocBase
        '
        Me.txtNumeroDocBase.AcceptsReturn = False
        Me.txtNumeroDocBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDocBase.CaracteresAceitos = ""
        Me.txtNumeroDocBase.CaracteresNaoAceitos = ""
        Me.txtNumeroDocBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumeroDocBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroDocBase.LabelText = "Número do Doc.:"
        Me.txtNumeroDocBase.LeftControl = 110
        Me.txtNumeroDocBase.Location = New System.Drawing.Point(6, 97)
        Me.txtNumeroDocBase.Mask = ""
        Me.txtNumeroDocBase.MaxLength = 0
        Me.txtNumeroDocBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDocBase.Multiline = False
        Me.txtNumeroDocBase.Name = "txtNumeroDocBase"
        Me.txtNumeroDocBase.NoBorderReadOnly = False
        Me.txtNumeroDocBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroDocBase.ReadOnly = True
        Me.txtNumeroDocBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDocBase.SelTextNoFoco = False
        Me.txtNumeroDocBase.Size = New System.Drawing.Size(251, 20)
        Me.txtNumeroDocBase.SomenteMaiusculas = True
        Me.txtNumeroDocBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNumeroDocBase.TabIndex = 3
        Me.txtNumeroDocBase.TabStop = False
        Me.txtNumeroDocBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroDocBase.TextMask = ""
        Me.txtNumeroDocBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtNumeroDocBase.ToolTipText = ""
        '
        'txtTipoDocBase
        '
        Me.txtTipoDocBase.AcceptsReturn = False
        Me.txtTipoDocBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocBase.CaracteresAceitos = ""
        Me.txtTipoDocBase.CaracteresNaoAceitos = ""
        Me.txtTipoDocBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoDocBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocBase.LabelText = "Tipo de Documento:"
        Me.txtTipoDocBase.LeftControl = 110
        Me.txtTipoDocBase.Location = New System.Drawing.Point(6, 71)
        Me.txtTipoDocBase.Mask = ""
        Me.txtTipoDocBase.MaxLength = 0
        Me.txtTipoDocBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocBase.Multiline = False
        Me.txtTipoDocBase.Name = "txtTipoDocBase"
        Me.txtTipoDocBase.NoBorderReadOnly = False
        Me.txtTipoDocBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoDocBase.ReadOnly = True
        Me.txtTipoDocBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocBase.SelTextNoFoco = False
        Me.txtTipoDocBase.Size = New System.Drawing.Size(251, 20)
        Me.txtTipoDocBase.SomenteMaiusculas = True
        Me.txtTipoDocBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtTipoDocBase.TabIndex = 2
        Me.txtTipoDocBase.TabStop = False
        Me.txtTipoDocBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocBase.TextMask = ""
        Me.txtTipoDocBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtTipoDocBase.ToolTipText = ""
        '
        'txtNomeBase
        '
        Me.txtNomeBase.AcceptsReturn = False
        Me.txtNomeBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeBase.CaracteresAceitos = ""
        Me.txtNomeBase.CaracteresNaoAceitos = ""
        Me.txtNomeBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeBase.LabelText = "Nome:"
        Me.txtNomeBase.LeftControl = 110
        Me.txtNomeBase.Location = New System.Drawing.Point(6, 45)
        Me.txtNomeBase.Mask = ""
        Me.txtNomeBase.MaxLength = 0
        Me.txtNomeBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeBase.Multiline = False
        Me.txtNomeBase.Name = "txtNomeBase"
        Me.txtNomeBase.NoBorderReadOnly = False
        Me.txtNomeBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeBase.ReadOnly = True
        Me.txtNomeBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeBase.SelTextNoFoco = False
        Me.txtNomeBase.Size = New System.Drawing.Size(358, 20)
        Me.txtNomeBase.SomenteMaiusculas = True
        Me.txtNomeBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNomeBase.TabIndex = 1
        Me.txtNomeBase.TabStop = False
        Me.txtNomeBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeBase.TextMask = ""
        Me.txtNomeBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtNomeBase.ToolTipText = ""
        '
        'txtPaisCondBase
        '
        Me.txtPaisCondBase.AcceptsReturn = False
        Me.txtPaisCondBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisCondBase.CaracteresAceitos = ""
        Me.txtPaisCondBase.CaracteresNaoAceitos = ""
        Me.txtPaisCondBase.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPaisCondBase.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisCondBase.LabelText = "País:"
        Me.txtPaisCondBase.LeftControl = 110
        Me.txtPaisCondBase.Location = New System.Drawing.Point(6, 19)
        Me.txtPaisCondBase.Mask = ""
        Me.txtPaisCondBase.MaxLength = 0
        Me.txtPaisCondBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisCondBase.Multiline = False
        Me.txtPaisCondBase.Name = "txtPaisCondBase"
        Me.txtPaisCondBase.NoBorderReadOnly = False
        Me.txtPaisCondBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPaisCondBase.ReadOnly = True
        Me.txtPaisCondBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisCondBase.SelTextNoFoco = False
        Me.txtPaisCondBase.Size = New System.Drawing.Size(251, 20)
        Me.txtPaisCondBase.SomenteMaiusculas = True
        Me.txtPaisCondBase.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPaisCondBase.TabIndex = 0
        Me.txtPaisCondBase.TabStop = False
        Me.txtPaisCondBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisCondBase.TextMask = ""
        Me.txtPaisCondBase.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtPaisCondBase.ToolTipText = ""
        '
        'grpDadosAutoCond
        '
        Me.grpDadosAutoCond.Controls.Add(Me.txtUF)
        Me.grpDadosAutoCond.Controls.Add(Me.txtAssinouAit)
        Me.grpDadosAutoCond.Controls.Add(Me.txtNumeroDoc)
        Me.grpDadosAutoCond.Controls.Add(Me.txtTipoDoc)
        Me.grpDadosAutoCond.Controls.Add(Me.txtNome)
        Me.grpDadosAutoCond.Controls.Add(Me.txtPaisCond)
        Me.grpDadosAutoCond.Location = New System.Drawing.Point(8, 37)
        Me.grpDadosAutoCond.Name = "grpDadosAutoCond"
        Me.grpDadosAutoCond.Size = New System.Drawing.Size(375, 299)
        Me.grpDadosAutoCond.TabIndex = 1
        Me.grpDadosAutoCond.TabStop = False
        Me.grpDadosAutoCond.Text = "Dados do Auto"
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
        Me.txtUF.Location = New System.Drawing.Point(273, 97)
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
        Me.txtUF.Size = New System.Drawing.Size(91, 20)
        Me.txtUF.SomenteMaiusculas = True
        Me.txtUF.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtUF.TabIndex = 4
        Me.txtUF.TabStop = False
        Me.txtUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.TextMask = ""
        Me.txtUF.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtAssinouAit.Location = New System.Drawing.Point(6, 123)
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
        Me.txtAssinouAit.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtAssinouAit.TabIndex = 5
        Me.txtAssinouAit.TabStop = False
        Me.txtAssinouAit.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAssinouAit.TextMask = ""
        Me.txtAssinouAit.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtNumeroDoc.Location = New System.Drawing.Point(6, 97)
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
        Me.txtNumeroDoc.Size = New System.Drawing.Size(251, 20)
        Me.txtNumeroDoc.SomenteMaiusculas = True
        Me.txtNumeroDoc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNumeroDoc.TabIndex = 3
        Me.txtNumeroDoc.TabStop = False
        Me.txtNumeroDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroDoc.TextMask = ""
        Me.txtNumeroDoc.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtTipoDoc.Location = New System.Drawing.Point(6, 71)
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
        Me.txtTipoDoc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtTipoDoc.TabIndex = 2
        Me.txtTipoDoc.TabStop = False
        Me.txtTipoDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDoc.TextMask = ""
        Me.txtTipoDoc.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtNome.Location = New System.Drawing.Point(6, 45)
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
        Me.txtNome.Size = New System.Drawing.Size(358, 20)
        Me.txtNome.SomenteMaiusculas = True
        Me.txtNome.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNome.TabIndex = 1
        Me.txtNome.TabStop = False
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.TextMask = ""
        Me.txtNome.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtPaisCond.Location = New System.Drawing.Point(6, 19)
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
        Me.txtPaisCond.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtPaisCond.TabIndex = 0
        Me.txtPaisCond.TabStop = False
        Me.txtPaisCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPaisCond.TextMask = ""
        Me.txtPaisCond.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtPaisCond.ToolTipText = ""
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
        Me.txtOrigemCond.LeftControl = 50
        Me.txtOrigemCond.Location = New System.Drawing.Point(14, 10)
        Me.txtOrigemCond.Mask = ""
        Me.txtOrigemCond.MaxLength = 0
        Me.txtOrigemCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemCond.Multiline = False
        Me.txtOrigemCond.Name = "txtOrigemCond"
        Me.txtOrigemCond.NoBorderReadOnly = True
        Me.txtOrigemCond.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOrigemCond.ReadOnly = True
        Me.txtOrigemCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemCond.SelTextNoFoco = False
        Me.txtOrigemCond.Size = New System.Drawing.Size(251, 20)
        Me.txtOrigemCond.SomenteMaiusculas = True
        Me.txtOrigemCond.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtOrigemCond.TabIndex = 0
        Me.txtOrigemCond.TabStop = False
        Me.txtOrigemCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOrigemCond.TextMask = ""
        Me.txtOrigemCond.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtOrigemCond.ToolTipText = ""
        '
        'tabMedidasAdm
        '
        Me.tabMedidasAdm.Controls.Add(Me.Label1)
        Me.tabMedidasAdm.Controls.Add(Me.lstMedidas)
        Me.tabMedidasAdm.Controls.Add(Me.txtObsMedAdm)
        Me.tabMedidasAdm.Location = New System.Drawing.Point(4, 22)
        Me.tabMedidasAdm.Name = "tabMedidasAdm"
        Me.tabMedidasAdm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMedidasAdm.Size = New System.Drawing.Size(771, 412)
        Me.tabMedidasAdm.TabIndex = 4
        Me.tabMedidasAdm.Text = "Medidas Administrativas"
        Me.tabMedidasAdm.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Medidas:"
        '
        'lstMedidas
        '
        Me.lstMedidas.BackColor = System.Drawing.SystemColors.Control
        Me.lstMedidas.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lstMedidas.FormattingEnabled = True
        Me.lstMedidas.Location = New System.Drawing.Point(119, 12)
        Me.lstMedidas.Name = "lstMedidas"
        Me.lstMedidas.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstMedidas.Size = New System.Drawing.Size(446, 160)
        Me.lstMedidas.TabIndex = 9
        '
        'txtObsMedAdm
        '
        Me.txtObsMedAdm.AcceptsReturn = False
        Me.txtObsMedAdm.ContadorVisivel = False
        Me.txtObsMedAdm.Insert = False
        Me.txtObsMedAdm.LabelText = "Observação:"
        Me.txtObsMedAdm.LeftControl = 110
        Me.txtObsMedAdm.Location = New System.Drawing.Point(9, 183)
        Me.txtObsMedAdm.MaxLength = 100
        Me.txtObsMedAdm.Name = "txtObsMedAdm"
        Me.txtObsMedAdm.ReadOnly = True
        Me.txtObsMedAdm.SemLabel = False
        Me.txtObsMedAdm.Size = New System.Drawing.Size(556, 64)
        Me.txtObsMedAdm.TabIndex = 8
        Me.txtObsMedAdm.ToolTipText = ""
        '
        'tabImagem
        '
        Me.tabImagem.Controls.Add(Me.prFotoAuto)
        Me.tabImagem.Location = New System.Drawing.Point(4, 22)
        Me.tabImagem.Name = "tabImagem"
        Me.tabImagem.Padding = New System.Windows.Forms.Padding(3)
        Me.tabImagem.Size = New System.Drawing.Size(771, 412)
        Me.tabImagem.TabIndex = 6
        Me.tabImagem.Text = "Fotos"
        Me.tabImagem.UseVisualStyleBackColor = True
        '
        'prFotoAuto
        '
        Me.prFotoAuto.Location = New System.Drawing.Point(3, 5)
        Me.prFotoAuto.Name = "prFotoAuto"
        Me.prFotoAuto.Size = New System.Drawing.Size(517, 393)
        Me.prFotoAuto.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "download.jpg")
        Me.ImageList1.Images.SetKeyName(1, "challenger.jpg")
        Me.ImageList1.Images.SetKeyName(2, "corvette.jpg")
        '
        'pnlEmbarcador
        '
        Me.pnlEmbarcador.Controls.Add(Me.txtNroDocEmbarc)
        Me.pnlEmbarcador.Controls.Add(Me.txtTipoDocEmbarc)
        Me.pnlEmbarcador.Controls.Add(Me.txtNomeEmbarc)
        Me.pnlEmbarcador.Location = New System.Drawing.Point(6, 339)
        Me.pnlEmbarcador.Name = "pnlEmbarcador"
        Me.pnlEmbarcador.Size = New System.Drawing.Size(580, 69)
        Me.pnlEmbarcador.TabIndex = 9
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
        Me.txtNroDocEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNroDocEmbarc.TabIndex = 2
        Me.txtNroDocEmbarc.TabStop = False
        Me.txtNroDocEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocEmbarc.TextMask = ""
        Me.txtNroDocEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtTipoDocEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtTipoDocEmbarc.TabIndex = 1
        Me.txtTipoDocEmbarc.TabStop = False
        Me.txtTipoDocEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocEmbarc.TextMask = ""
        Me.txtTipoDocEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtNomeEmbarc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNomeEmbarc.TabIndex = 0
        Me.txtNomeEmbarc.TabStop = False
        Me.txtNomeEmbarc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeEmbarc.TextMask = ""
        Me.txtNomeEmbarc.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.pnlTransportador.TabIndex = 8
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
        Me.txtNroDocTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNroDocTransp.TabIndex = 2
        Me.txtNroDocTransp.TabStop = False
        Me.txtNroDocTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroDocTransp.TextMask = ""
        Me.txtNroDocTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtTipoDocTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtTipoDocTransp.TabIndex = 1
        Me.txtTipoDocTransp.TabStop = False
        Me.txtTipoDocTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoDocTransp.TextMask = ""
        Me.txtTipoDocTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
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
        Me.txtNomeTransp.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNomeTransp.TabIndex = 0
        Me.txtNomeTransp.TabStop = False
        Me.txtNomeTransp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeTransp.TextMask = ""
        Me.txtNomeTransp.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtNomeTransp.ToolTipText = ""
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
        Me.txtTipoMedicao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtTipoMedicao.TabIndex = 5
        Me.txtTipoMedicao.TabStop = False
        Me.txtTipoMedicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoMedicao.TextMask = ""
        Me.txtTipoMedicao.Tipo = PRInfraStr.Controls.TipoDigitacao.Normal
        Me.txtTipoMedicao.ToolTipText = ""
        Me.txtTipoMedicao.Visible = False
        '
        'FrmLoteAITInclusaoAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 481)
        Me.Controls.Add(Me.tbcAuto)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(795, 506)
        Me.Name = "FrmLoteAITInclusaoAuto"
        Me.Text = "Analisar Auto"
        Me.pnlBotoes.ResumeLayout(False)
        Me.tbcAuto.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.tabVeiculo.ResumeLayout(False)
        Me.grpDadosBaseVeic.ResumeLayout(False)
        Me.grpDadosAutoVeic.ResumeLayout(False)
        Me.tabInfracao.ResumeLayout(False)
        Me.pnlInmetro.ResumeLayout(False)
        Me.pnlMedicao.ResumeLayout(False)
        Me.tabCondutor.ResumeLayout(False)
        Me.grpDadosBaseCond.ResumeLayout(False)
        Me.grpDadosAutoCond.ResumeLayout(False)
        Me.tabMedidasAdm.ResumeLayout(False)
        Me.tabMedidasAdm.PerformLayout()
        Me.tabImagem.ResumeLayout(False)
        Me.pnlEmbarcador.ResumeLayout(False)
        Me.pnlTransportador.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
