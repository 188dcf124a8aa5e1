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
        Me.btnFechar = New JalsaRia.prButton
        Me.btnIncluirAnulado = New System.Windows.Forms.Button
        Me.btnIncluirConsistente = New System.Windows.Forms.Button
        Me.tbcAuto = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.txtInfoComplementar = New ZALVORO.prTextoOBS
        Me.txtObs = New ZALVORO.prTextoOBS
        Me.txtAgente = New JalsaRia.prTextBox
        Me.prOTR = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtNsuAinfr = New JalsaRia.prTextBox
        Me.prOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.tabVeiculo = New System.Windows.Forms.TabPage
        Me.txtOrigemVeic = New JalsaRia.prTextBox
        Me.btnLocalizarVeiculo = New JalsaRia.prButton
        Me.grpDadosBaseVeic = New System.Windows.Forms.GroupBox
        Me.txtPaisVeicBase = New JalsaRia.prTextBox
        Me.txtEspecieBase = New JalsaRia.prTextBox
        Me.txtMarcaBase = New JalsaRia.prTextBox
        Me.txtPlacaBase = New JalsaRia.prTextBox
        Me.grpDadosAutoVeic = New System.Windows.Forms.GroupBox
        Me.txtPaisVeic = New JalsaRia.prTextBox
        Me.txtEspecie = New JalsaRia.prTextBox
        Me.txtMarca = New JalsaRia.prTextBox
        Me.txtPlaca = New JalsaRia.prTextBox
        Me.tabInfracao = New System.Windows.Forms.TabPage
        Me.pnlInmetro = New System.Windows.Forms.GroupBox
        Me.txtInmetroDataVerif = New JalsaRia.prTextBox
        Me.txtInmetroCertificado = New JalsaRia.prTextBox
        Me.txtInmetroNumero = New JalsaRia.prTextBox
        Me.pnlMedicao = New System.Windows.Forms.GroupBox
        Me.txtMedConsiderada = New JalsaRia.prTextBox
        Me.txtEquipto = New JalsaRia.prTextBox
        Me.txtLimite = New JalsaRia.prTextBox
        Me.txtMedicao = New JalsaRia.prTextBox
        Me.txtMunicipio = New JalsaRia.prTextBox
        Me.prLocal = New JalsaRia.prTextBox
        Me.prData = New JalsaRia.prTextBox
        Me.txtInfracao = New JalsaRia.prTextBox
        Me.tabCondutor = New System.Windows.Forms.TabPage
        Me.btnLocalizaCondutor = New JalsaRia.prButton
        Me.grpDadosBaseCond = New System.Windows.Forms.GroupBox
        Me.txtUFBase = New JalsaRia.prTextBox
        Me.txtNumeroDocBase = New JalsaRia.prTextBox
        Me.txtTipoDocBase = New JalsaRia.prTextBox
        Me.txtNomeBase = New JalsaRia.prTextBox
        Me.txtPaisCondBase = New JalsaRia.prTextBox
        Me.grpDadosAutoCond = New System.Windows.Forms.GroupBox
        Me.txtUF = New JalsaRia.prTextBox
        Me.txtAssinouAit = New JalsaRia.prTextBox
        Me.txtNumeroDoc = New JalsaRia.prTextBox
        Me.txtTipoDoc = New JalsaRia.prTextBox
        Me.txtNome = New JalsaRia.prTextBox
        Me.txtPaisCond = New JalsaRia.prTextBox
        Me.txtOrigemCond = New JalsaRia.prTextBox
        Me.tabMedidasAdm = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstMedidas = New System.Windows.Forms.ListBox
        Me.txtObsMedAdm = New ZALVORO.prTextoOBS
        Me.tabImagem = New System.Windows.Forms.TabPage
        Me.prFotoAuto = New PrImagem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlEmbarcador = New System.Windows.Forms.GroupBox
        Me.txtNroDocEmbarc = New JalsaRia.prTextBox
        Me.txtTipoDocEmbarc = New JalsaRia.prTextBox
        Me.txtNomeEmbarc = New JalsaRia.prTextBox
        Me.pnlTransportador = New System.Windows.Forms.GroupBox
        Me.txtNroDocTransp = New JalsaRia.prTextBox
        Me.txtTipoDocTransp = New JalsaRia.prTextBox
        Me.txtNomeTransp = New JalsaRia.prTextBox
        Me.txtTipoMedicao = New JalsaRia.prTextBox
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
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(101, 30)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.Text = "&Fechar"
        Me.btnFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.txtInfoComplementar.LabelText = "Info Complementar:"
        Me.txtInfoComplementar.Location = New System.Drawing.Point(9, 197)
        Me.txtInfoComplementar.MaxLenght = 10000
        Me.txtInfoComplementar.Name = "txtInfoComplementar"
        Me.txtInfoComplementar.ReadOnly = True
        Me.txtInfoComplementar.Size = New System.Drawing.Size(523, 100)
        Me.txtInfoComplementar.TabIndex = 5
        Me.txtInfoComplementar.TooltipTexto = ""
        '
        'txtObs
        '
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.Location = New System.Drawing.Point(9, 116)
        Me.txtObs.MaxLenght = 100
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ReadOnly = True
        Me.txtObs.Size = New System.Drawing.Size(523, 64)
        Me.txtObs.TabIndex = 4
        Me.txtObs.TooltipTexto = ""
        '
        'txtAgente
        '
        Me.txtAgente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAgente.TabelaAceitos = ""
        Me.txtAgente.TabelaNaoAceitos = ""
        Me.txtAgente.LabelText = "Agente:"
        Me.txtAgente.LeftControl = 110
        Me.txtAgente.Location = New System.Drawing.Point(8, 89)
        Me.txtAgente.Mask = ""
        Me.txtAgente.MaxLength = 0
        Me.txtAgente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAgente.Multiline = False
        Me.txtAgente.Name = "txtAgente"
        Me.txtAgente.NoBorderReadOnly = False
        Me.txtAgente.ReadOnly = True
        Me.txtAgente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAgente.Size = New System.Drawing.Size(251, 20)
        Me.txtAgente.SomenteMaiusculas = True
        Me.txtAgente.UsarAceitosNaoAceitos = False
        Me.txtAgente.TabIndex = 3
        Me.txtAgente.TabStop = False
        Me.txtAgente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        '
        'txtNsuAinfr
        '
        Me.txtNsuAinfr.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNsuAinfr.TabelaAceitos = ""
        Me.txtNsuAinfr.TabelaNaoAceitos = ""
        Me.txtNsuAinfr.LabelText = "Número de Série:"
        Me.txtNsuAinfr.LeftControl = 110
        Me.txtNsuAinfr.Location = New System.Drawing.Point(8, 34)
        Me.txtNsuAinfr.Mask = ""
        Me.txtNsuAinfr.MaxLength = 0
        Me.txtNsuAinfr.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNsuAinfr.Multiline = False
        Me.txtNsuAinfr.Name = "txtNsuAinfr"
        Me.txtNsuAinfr.NoBorderReadOnly = False
        Me.txtNsuAinfr.ReadOnly = True
        Me.txtNsuAinfr.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNsuAinfr.Size = New System.Drawing.Size(251, 20)
        Me.txtNsuAinfr.SomenteMaiusculas = True
        Me.txtNsuAinfr.UsarAceitosNaoAceitos = False
        Me.txtNsuAinfr.TabIndex = 1
        Me.txtNsuAinfr.TabStop = False
        Me.txtNsuAinfr.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtOrigemVeic.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemVeic.TabelaAceitos = ""
        Me.txtOrigemVeic.TabelaNaoAceitos = ""
        Me.txtOrigemVeic.LabelText = "Origem:"
        Me.txtOrigemVeic.LeftControl = 50
        Me.txtOrigemVeic.Location = New System.Drawing.Point(14, 10)
        Me.txtOrigemVeic.Mask = ""
        Me.txtOrigemVeic.MaxLength = 0
        Me.txtOrigemVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemVeic.Multiline = False
        Me.txtOrigemVeic.Name = "txtOrigemVeic"
        Me.txtOrigemVeic.NoBorderReadOnly = True
        Me.txtOrigemVeic.ReadOnly = True
        Me.txtOrigemVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemVeic.Size = New System.Drawing.Size(251, 20)
        Me.txtOrigemVeic.SomenteMaiusculas = True
        Me.txtOrigemVeic.UsarAceitosNaoAceitos = False
        Me.txtOrigemVeic.TabIndex = 0
        Me.txtOrigemVeic.TabStop = False
        Me.txtOrigemVeic.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'btnLocalizarVeiculo
        '
        Me.btnLocalizarVeiculo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizarVeiculo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizarVeiculo.Image = Nothing
        Me.btnLocalizarVeiculo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarVeiculo.Location = New System.Drawing.Point(398, 8)
        Me.btnLocalizarVeiculo.Name = "btnLocalizarVeiculo"
        Me.btnLocalizarVeiculo.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizarVeiculo.TabIndex = 2
        Me.btnLocalizarVeiculo.Text = "Localizar"
        Me.btnLocalizarVeiculo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.txtPaisVeicBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisVeicBase.TabelaAceitos = ""
        Me.txtPaisVeicBase.TabelaNaoAceitos = ""
        Me.txtPaisVeicBase.LabelText = "País:"
        Me.txtPaisVeicBase.LeftControl = 110
        Me.txtPaisVeicBase.Location = New System.Drawing.Point(5, 16)
        Me.txtPaisVeicBase.Mask = ""
        Me.txtPaisVeicBase.MaxLength = 0
        Me.txtPaisVeicBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisVeicBase.Multiline = False
        Me.txtPaisVeicBase.Name = "txtPaisVeicBase"
        Me.txtPaisVeicBase.NoBorderReadOnly = False
        Me.txtPaisVeicBase.ReadOnly = True
        Me.txtPaisVeicBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisVeicBase.Size = New System.Drawing.Size(250, 20)
        Me.txtPaisVeicBase.SomenteMaiusculas = True
        Me.txtPaisVeicBase.UsarAceitosNaoAceitos = False
        Me.txtPaisVeicBase.TabIndex = 0
        Me.txtPaisVeicBase.TabStop = False
        Me.txtPaisVeicBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtEspecieBase
        '
        Me.txtEspecieBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecieBase.TabelaAceitos = ""
        Me.txtEspecieBase.TabelaNaoAceitos = ""
        Me.txtEspecieBase.LabelText = "Espécie:"
        Me.txtEspecieBase.LeftControl = 110
        Me.txtEspecieBase.Location = New System.Drawing.Point(5, 94)
        Me.txtEspecieBase.Mask = ""
        Me.txtEspecieBase.MaxLength = 0
        Me.txtEspecieBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecieBase.Multiline = False
        Me.txtEspecieBase.Name = "txtEspecieBase"
        Me.txtEspecieBase.NoBorderReadOnly = False
        Me.txtEspecieBase.ReadOnly = True
        Me.txtEspecieBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecieBase.Size = New System.Drawing.Size(251, 20)
        Me.txtEspecieBase.SomenteMaiusculas = True
        Me.txtEspecieBase.UsarAceitosNaoAceitos = False
        Me.txtEspecieBase.TabIndex = 3
        Me.txtEspecieBase.TabStop = False
        Me.txtEspecieBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtMarcaBase
        '
        Me.txtMarcaBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaBase.TabelaAceitos = ""
        Me.txtMarcaBase.TabelaNaoAceitos = ""
        Me.txtMarcaBase.LabelText = "Marca:"
        Me.txtMarcaBase.LeftControl = 110
        Me.txtMarcaBase.Location = New System.Drawing.Point(5, 68)
        Me.txtMarcaBase.Mask = ""
        Me.txtMarcaBase.MaxLength = 0
        Me.txtMarcaBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaBase.Multiline = False
        Me.txtMarcaBase.Name = "txtMarcaBase"
        Me.txtMarcaBase.NoBorderReadOnly = False
        Me.txtMarcaBase.ReadOnly = True
        Me.txtMarcaBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaBase.Size = New System.Drawing.Size(364, 20)
        Me.txtMarcaBase.SomenteMaiusculas = True
        Me.txtMarcaBase.UsarAceitosNaoAceitos = False
        Me.txtMarcaBase.TabIndex = 2
        Me.txtMarcaBase.TabStop = False
        Me.txtMarcaBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtPlacaBase
        '
        Me.txtPlacaBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlacaBase.TabelaAceitos = ""
        Me.txtPlacaBase.TabelaNaoAceitos = ""
        Me.txtPlacaBase.LabelText = "Placa:"
        Me.txtPlacaBase.LeftControl = 110
        Me.txtPlacaBase.Location = New System.Drawing.Point(5, 42)
        Me.txtPlacaBase.Mask = ""
        Me.txtPlacaBase.MaxLength = 0
        Me.txtPlacaBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlacaBase.Multiline = False
        Me.txtPlacaBase.Name = "txtPlacaBase"
        Me.txtPlacaBase.NoBorderReadOnly = False
        Me.txtPlacaBase.ReadOnly = True
        Me.txtPlacaBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlacaBase.Size = New System.Drawing.Size(251, 20)
        Me.txtPlacaBase.SomenteMaiusculas = True
        Me.txtPlacaBase.UsarAceitosNaoAceitos = False
        Me.txtPlacaBase.TabIndex = 1
        Me.txtPlacaBase.TabStop = False
        Me.txtPlacaBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtPaisVeic.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisVeic.TabelaAceitos = ""
        Me.txtPaisVeic.TabelaNaoAceitos = ""
        Me.txtPaisVeic.LabelText = "País:"
        Me.txtPaisVeic.LeftControl = 110
        Me.txtPaisVeic.Location = New System.Drawing.Point(7, 16)
        Me.txtPaisVeic.Mask = ""
        Me.txtPaisVeic.MaxLength = 0
        Me.txtPaisVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisVeic.Multiline = False
        Me.txtPaisVeic.Name = "txtPaisVeic"
        Me.txtPaisVeic.NoBorderReadOnly = False
        Me.txtPaisVeic.ReadOnly = True
        Me.txtPaisVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisVeic.Size = New System.Drawing.Size(250, 20)
        Me.txtPaisVeic.SomenteMaiusculas = True
        Me.txtPaisVeic.UsarAceitosNaoAceitos = False
        Me.txtPaisVeic.TabIndex = 0
        Me.txtPaisVeic.TabStop = False
        Me.txtPaisVeic.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtEspecie
        '
        Me.txtEspecie.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecie.TabelaAceitos = ""
        Me.txtEspecie.TabelaNaoAceitos = ""
        Me.txtEspecie.LabelText = "Espécie:"
        Me.txtEspecie.LeftControl = 110
        Me.txtEspecie.Location = New System.Drawing.Point(6, 94)
        Me.txtEspecie.Mask = ""
        Me.txtEspecie.MaxLength = 0
        Me.txtEspecie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecie.Multiline = False
        Me.txtEspecie.Name = "txtEspecie"
        Me.txtEspecie.NoBorderReadOnly = False
        Me.txtEspecie.ReadOnly = True
        Me.txtEspecie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecie.Size = New System.Drawing.Size(251, 20)
        Me.txtEspecie.SomenteMaiusculas = True
        Me.txtEspecie.UsarAceitosNaoAceitos = False
        Me.txtEspecie.TabIndex = 3
        Me.txtEspecie.TabStop = False
        Me.txtEspecie.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtMarca
        '
        Me.txtMarca.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarca.TabelaAceitos = ""
        Me.txtMarca.TabelaNaoAceitos = ""
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 110
        Me.txtMarca.Location = New System.Drawing.Point(6, 68)
        Me.txtMarca.Mask = ""
        Me.txtMarca.MaxLength = 0
        Me.txtMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarca.Multiline = False
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NoBorderReadOnly = False
        Me.txtMarca.ReadOnly = True
        Me.txtMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarca.Size = New System.Drawing.Size(364, 20)
        Me.txtMarca.SomenteMaiusculas = True
        Me.txtMarca.UsarAceitosNaoAceitos = False
        Me.txtMarca.TabIndex = 2
        Me.txtMarca.TabStop = False
        Me.txtMarca.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtPlaca
        '
        Me.txtPlaca.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca.TabelaAceitos = ""
        Me.txtPlaca.TabelaNaoAceitos = ""
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = 110
        Me.txtPlaca.Location = New System.Drawing.Point(6, 42)
        Me.txtPlaca.Mask = ""
        Me.txtPlaca.MaxLength = 0
        Me.txtPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca.Multiline = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.NoBorderReadOnly = False
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca.Size = New System.Drawing.Size(251, 20)
        Me.txtPlaca.SomenteMaiusculas = True
        Me.txtPlaca.UsarAceitosNaoAceitos = False
        Me.txtPlaca.TabIndex = 1
        Me.txtPlaca.TabStop = False
        Me.txtPlaca.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtInmetroDataVerif.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroDataVerif.TabelaAceitos = ""
        Me.txtInmetroDataVerif.TabelaNaoAceitos = ""
        Me.txtInmetroDataVerif.LabelText = "Data de Verif.:"
        Me.txtInmetroDataVerif.LeftControl = 80
        Me.txtInmetroDataVerif.Location = New System.Drawing.Point(406, 20)
        Me.txtInmetroDataVerif.Mask = ""
        Me.txtInmetroDataVerif.MaxLength = 0
        Me.txtInmetroDataVerif.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroDataVerif.Multiline = False
        Me.txtInmetroDataVerif.Name = "txtInmetroDataVerif"
        Me.txtInmetroDataVerif.NoBorderReadOnly = False
        Me.txtInmetroDataVerif.ReadOnly = True
        Me.txtInmetroDataVerif.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroDataVerif.Size = New System.Drawing.Size(168, 20)
        Me.txtInmetroDataVerif.SomenteMaiusculas = True
        Me.txtInmetroDataVerif.UsarAceitosNaoAceitos = False
        Me.txtInmetroDataVerif.TabIndex = 2
        Me.txtInmetroDataVerif.TabStop = False
        Me.txtInmetroDataVerif.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtInmetroCertificado
        '
        Me.txtInmetroCertificado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroCertificado.TabelaAceitos = ""
        Me.txtInmetroCertificado.TabelaNaoAceitos = ""
        Me.txtInmetroCertificado.LabelText = "Certificado:"
        Me.txtInmetroCertificado.LeftControl = 70
        Me.txtInmetroCertificado.Location = New System.Drawing.Point(235, 19)
        Me.txtInmetroCertificado.Mask = ""
        Me.txtInmetroCertificado.MaxLength = 0
        Me.txtInmetroCertificado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroCertificado.Multiline = False
        Me.txtInmetroCertificado.Name = "txtInmetroCertificado"
        Me.txtInmetroCertificado.NoBorderReadOnly = False
        Me.txtInmetroCertificado.ReadOnly = True
        Me.txtInmetroCertificado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroCertificado.Size = New System.Drawing.Size(165, 20)
        Me.txtInmetroCertificado.SomenteMaiusculas = True
        Me.txtInmetroCertificado.UsarAceitosNaoAceitos = False
        Me.txtInmetroCertificado.TabIndex = 1
        Me.txtInmetroCertificado.TabStop = False
        Me.txtInmetroCertificado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtInmetroNumero
        '
        Me.txtInmetroNumero.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInmetroNumero.TabelaAceitos = ""
        Me.txtInmetroNumero.TabelaNaoAceitos = ""
        Me.txtInmetroNumero.LabelText = "Número:"
        Me.txtInmetroNumero.LeftControl = 110
        Me.txtInmetroNumero.Location = New System.Drawing.Point(6, 20)
        Me.txtInmetroNumero.Mask = ""
        Me.txtInmetroNumero.MaxLength = 0
        Me.txtInmetroNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInmetroNumero.Multiline = False
        Me.txtInmetroNumero.Name = "txtInmetroNumero"
        Me.txtInmetroNumero.NoBorderReadOnly = False
        Me.txtInmetroNumero.ReadOnly = True
        Me.txtInmetroNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInmetroNumero.Size = New System.Drawing.Size(223, 20)
        Me.txtInmetroNumero.SomenteMaiusculas = True
        Me.txtInmetroNumero.UsarAceitosNaoAceitos = False
        Me.txtInmetroNumero.TabIndex = 0
        Me.txtInmetroNumero.TabStop = False
        Me.txtInmetroNumero.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtMedConsiderada.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMedConsiderada.TabelaAceitos = ""
        Me.txtMedConsiderada.TabelaNaoAceitos = ""
        Me.txtMedConsiderada.LabelText = "Med. Considerada:"
        Me.txtMedConsiderada.LeftControl = 110
        Me.txtMedConsiderada.Location = New System.Drawing.Point(3, 72)
        Me.txtMedConsiderada.Mask = ""
        Me.txtMedConsiderada.MaxLength = 0
        Me.txtMedConsiderada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMedConsiderada.Multiline = False
        Me.txtMedConsiderada.Name = "txtMedConsiderada"
        Me.txtMedConsiderada.NoBorderReadOnly = False
        Me.txtMedConsiderada.ReadOnly = True
        Me.txtMedConsiderada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMedConsiderada.Size = New System.Drawing.Size(290, 20)
        Me.txtMedConsiderada.SomenteMaiusculas = True
        Me.txtMedConsiderada.UsarAceitosNaoAceitos = False
        Me.txtMedConsiderada.TabIndex = 3
        Me.txtMedConsiderada.TabStop = False
        Me.txtMedConsiderada.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtMedConsiderada.Visible = False
        '
        'txtEquipto
        '
        Me.txtEquipto.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEquipto.TabelaAceitos = ""
        Me.txtEquipto.TabelaNaoAceitos = ""
        Me.txtEquipto.LabelText = "Equip/Exame:"
        Me.txtEquipto.LeftControl = 110
        Me.txtEquipto.Location = New System.Drawing.Point(3, 20)
        Me.txtEquipto.Mask = ""
        Me.txtEquipto.MaxLength = 0
        Me.txtEquipto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEquipto.Multiline = False
        Me.txtEquipto.Name = "txtEquipto"
        Me.txtEquipto.NoBorderReadOnly = False
        Me.txtEquipto.ReadOnly = True
        Me.txtEquipto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEquipto.Size = New System.Drawing.Size(573, 20)
        Me.txtEquipto.SomenteMaiusculas = True
        Me.txtEquipto.UsarAceitosNaoAceitos = False
        Me.txtEquipto.TabIndex = 0
        Me.txtEquipto.TabStop = False
        Me.txtEquipto.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtEquipto.Visible = False
        '
        'txtLimite
        '
        Me.txtLimite.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLimite.TabelaAceitos = ""
        Me.txtLimite.TabelaNaoAceitos = ""
        Me.txtLimite.LabelText = "Limite:"
        Me.txtLimite.LeftControl = 80
        Me.txtLimite.Location = New System.Drawing.Point(338, 45)
        Me.txtLimite.Mask = ""
        Me.txtLimite.MaxLength = 0
        Me.txtLimite.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLimite.Multiline = False
        Me.txtLimite.Name = "txtLimite"
        Me.txtLimite.NoBorderReadOnly = False
        Me.txtLimite.ReadOnly = True
        Me.txtLimite.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLimite.Size = New System.Drawing.Size(238, 20)
        Me.txtLimite.SomenteMaiusculas = True
        Me.txtLimite.UsarAceitosNaoAceitos = False
        Me.txtLimite.TabIndex = 2
        Me.txtLimite.TabStop = False
        Me.txtLimite.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtLimite.Visible = False
        '
        'txtMedicao
        '
        Me.txtMedicao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMedicao.TabelaAceitos = ""
        Me.txtMedicao.TabelaNaoAceitos = ""
        Me.txtMedicao.LabelText = "Medição:"
        Me.txtMedicao.LeftControl = 110
        Me.txtMedicao.Location = New System.Drawing.Point(3, 46)
        Me.txtMedicao.Mask = ""
        Me.txtMedicao.MaxLength = 0
        Me.txtMedicao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMedicao.Multiline = False
        Me.txtMedicao.Name = "txtMedicao"
        Me.txtMedicao.NoBorderReadOnly = False
        Me.txtMedicao.ReadOnly = True
        Me.txtMedicao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMedicao.Size = New System.Drawing.Size(290, 20)
        Me.txtMedicao.SomenteMaiusculas = True
        Me.txtMedicao.UsarAceitosNaoAceitos = False
        Me.txtMedicao.TabIndex = 1
        Me.txtMedicao.TabStop = False
        Me.txtMedicao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtMedicao.Visible = False
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMunicipio.TabelaAceitos = ""
        Me.txtMunicipio.TabelaNaoAceitos = ""
        Me.txtMunicipio.LabelText = "Município"
        Me.txtMunicipio.LeftControl = 110
        Me.txtMunicipio.Location = New System.Drawing.Point(9, 82)
        Me.txtMunicipio.Mask = ""
        Me.txtMunicipio.MaxLength = 0
        Me.txtMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMunicipio.Multiline = False
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.NoBorderReadOnly = False
        Me.txtMunicipio.ReadOnly = True
        Me.txtMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMunicipio.Size = New System.Drawing.Size(306, 20)
        Me.txtMunicipio.SomenteMaiusculas = True
        Me.txtMunicipio.UsarAceitosNaoAceitos = False
        Me.txtMunicipio.TabIndex = 3
        Me.txtMunicipio.TabStop = False
        Me.txtMunicipio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prLocal
        '
        Me.prLocal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocal.TabelaAceitos = ""
        Me.prLocal.TabelaNaoAceitos = ""
        Me.prLocal.LabelText = "Local:"
        Me.prLocal.LeftControl = 110
        Me.prLocal.Location = New System.Drawing.Point(9, 56)
        Me.prLocal.Mask = ""
        Me.prLocal.MaxLength = 0
        Me.prLocal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocal.Multiline = False
        Me.prLocal.Name = "prLocal"
        Me.prLocal.NoBorderReadOnly = False
        Me.prLocal.ReadOnly = True
        Me.prLocal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocal.Size = New System.Drawing.Size(574, 20)
        Me.prLocal.SomenteMaiusculas = True
        Me.prLocal.UsarAceitosNaoAceitos = False
        Me.prLocal.TabIndex = 2
        Me.prLocal.TabStop = False
        Me.prLocal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'prData
        '
        Me.prData.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prData.TabelaAceitos = ""
        Me.prData.TabelaNaoAceitos = ""
        Me.prData.LabelText = "Data/Hora:"
        Me.prData.LeftControl = 110
        Me.prData.Location = New System.Drawing.Point(9, 30)
        Me.prData.Mask = ""
        Me.prData.MaxLength = 0
        Me.prData.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prData.Multiline = False
        Me.prData.Name = "prData"
        Me.prData.NoBorderReadOnly = False
        Me.prData.ReadOnly = True
        Me.prData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prData.Size = New System.Drawing.Size(251, 20)
        Me.prData.SomenteMaiusculas = True
        Me.prData.UsarAceitosNaoAceitos = False
        Me.prData.TabIndex = 1
        Me.prData.TabStop = False
        Me.prData.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtInfracao
        '
        Me.txtInfracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInfracao.TabelaAceitos = ""
        Me.txtInfracao.TabelaNaoAceitos = ""
        Me.txtInfracao.LabelText = "Infração:"
        Me.txtInfracao.LeftControl = 110
        Me.txtInfracao.Location = New System.Drawing.Point(9, 7)
        Me.txtInfracao.Mask = ""
        Me.txtInfracao.MaxLength = 0
        Me.txtInfracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInfracao.Multiline = False
        Me.txtInfracao.Name = "txtInfracao"
        Me.txtInfracao.NoBorderReadOnly = False
        Me.txtInfracao.ReadOnly = True
        Me.txtInfracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInfracao.Size = New System.Drawing.Size(573, 20)
        Me.txtInfracao.SomenteMaiusculas = True
        Me.txtInfracao.UsarAceitosNaoAceitos = False
        Me.txtInfracao.TabIndex = 0
        Me.txtInfracao.TabStop = False
        Me.txtInfracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.btnLocalizaCondutor.Name = "btnLocalizaCondutor"
        Me.btnLocalizaCondutor.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizaCondutor.TabIndex = 2
        Me.btnLocalizaCondutor.Text = "Localizar"
        Me.btnLocalizaCondutor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.txtUFBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUFBase.TabelaAceitos = ""
        Me.txtUFBase.TabelaNaoAceitos = ""
        Me.txtUFBase.LabelText = "UF:"
        Me.txtUFBase.LeftControl = 50
        Me.txtUFBase.Location = New System.Drawing.Point(273, 97)
        Me.txtUFBase.Mask = ""
        Me.txtUFBase.MaxLength = 0
        Me.txtUFBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUFBase.Multiline = False
        Me.txtUFBase.Name = "txtUFBase"
        Me.txtUFBase.NoBorderReadOnly = False
        Me.txtUFBase.ReadOnly = True
        Me.txtUFBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUFBase.Size = New System.Drawing.Size(91, 20)
        Me.txtUFBase.SomenteMaiusculas = True
        Me.txtUFBase.UsarAceitosNaoAceitos = False
        Me.txtUFBase.TabIndex = 4
        Me.txtUFBase.TabStop = False
        Me.txtUFBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNumeroDocBase
        '
        Me.txtNumeroDocBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDocBase.TabelaAceitos = ""
        Me.txtNumeroDocBase.TabelaNaoAceitos = ""
        Me.txtNumeroDocBase.LabelText = "Número do Doc.:"
        Me.txtNumeroDocBase.LeftControl = 110
        Me.txtNumeroDocBase.Location = New System.Drawing.Point(6, 97)
        Me.txtNumeroDocBase.Mask = ""
        Me.txtNumeroDocBase.MaxLength = 0
        Me.txtNumeroDocBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDocBase.Multiline = False
        Me.txtNumeroDocBase.Name = "txtNumeroDocBase"
        Me.txtNumeroDocBase.NoBorderReadOnly = False
        Me.txtNumeroDocBase.ReadOnly = True
        Me.txtNumeroDocBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDocBase.Size = New System.Drawing.Size(251, 20)
        Me.txtNumeroDocBase.SomenteMaiusculas = True
        Me.txtNumeroDocBase.UsarAceitosNaoAceitos = False
        Me.txtNumeroDocBase.TabIndex = 3
        Me.txtNumeroDocBase.TabStop = False
        Me.txtNumeroDocBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtTipoDocBase
        '
        Me.txtTipoDocBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocBase.TabelaAceitos = ""
        Me.txtTipoDocBase.TabelaNaoAceitos = ""
        Me.txtTipoDocBase.LabelText = "Tipo de Documento:"
        Me.txtTipoDocBase.LeftControl = 110
        Me.txtTipoDocBase.Location = New System.Drawing.Point(6, 71)
        Me.txtTipoDocBase.Mask = ""
        Me.txtTipoDocBase.MaxLength = 0
        Me.txtTipoDocBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocBase.Multiline = False
        Me.txtTipoDocBase.Name = "txtTipoDocBase"
        Me.txtTipoDocBase.NoBorderReadOnly = False
        Me.txtTipoDocBase.ReadOnly = True
        Me.txtTipoDocBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocBase.Size = New System.Drawing.Size(251, 20)
        Me.txtTipoDocBase.SomenteMaiusculas = True
        Me.txtTipoDocBase.UsarAceitosNaoAceitos = False
        Me.txtTipoDocBase.TabIndex = 2
        Me.txtTipoDocBase.TabStop = False
        Me.txtTipoDocBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNomeBase
        '
        Me.txtNomeBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeBase.TabelaAceitos = ""
        Me.txtNomeBase.TabelaNaoAceitos = ""
        Me.txtNomeBase.LabelText = "Nome:"
        Me.txtNomeBase.LeftControl = 110
        Me.txtNomeBase.Location = New System.Drawing.Point(6, 45)
        Me.txtNomeBase.Mask = ""
        Me.txtNomeBase.MaxLength = 0
        Me.txtNomeBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeBase.Multiline = False
        Me.txtNomeBase.Name = "txtNomeBase"
        Me.txtNomeBase.NoBorderReadOnly = False
        Me.txtNomeBase.ReadOnly = True
        Me.txtNomeBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeBase.Size = New System.Drawing.Size(358, 20)
        Me.txtNomeBase.SomenteMaiusculas = True
        Me.txtNomeBase.UsarAceitosNaoAceitos = False
        Me.txtNomeBase.TabIndex = 1
        Me.txtNomeBase.TabStop = False
        Me.txtNomeBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtPaisCondBase
        '
        Me.txtPaisCondBase.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisCondBase.TabelaAceitos = ""
        Me.txtPaisCondBase.TabelaNaoAceitos = ""
        Me.txtPaisCondBase.LabelText = "País:"
        Me.txtPaisCondBase.LeftControl = 110
        Me.txtPaisCondBase.Location = New System.Drawing.Point(6, 19)
        Me.txtPaisCondBase.Mask = ""
        Me.txtPaisCondBase.MaxLength = 0
        Me.txtPaisCondBase.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisCondBase.Multiline = False
        Me.txtPaisCondBase.Name = "txtPaisCondBase"
        Me.txtPaisCondBase.NoBorderReadOnly = False
        Me.txtPaisCondBase.ReadOnly = True
        Me.txtPaisCondBase.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisCondBase.Size = New System.Drawing.Size(251, 20)
        Me.txtPaisCondBase.SomenteMaiusculas = True
        Me.txtPaisCondBase.UsarAceitosNaoAceitos = False
        Me.txtPaisCondBase.TabIndex = 0
        Me.txtPaisCondBase.TabStop = False
        Me.txtPaisCondBase.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtUF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUF.TabelaAceitos = ""
        Me.txtUF.TabelaNaoAceitos = ""
        Me.txtUF.LabelText = "UF:"
        Me.txtUF.LeftControl = 50
        Me.txtUF.Location = New System.Drawing.Point(273, 97)
        Me.txtUF.Mask = ""
        Me.txtUF.MaxLength = 0
        Me.txtUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUF.Multiline = False
        Me.txtUF.Name = "txtUF"
        Me.txtUF.NoBorderReadOnly = False
        Me.txtUF.ReadOnly = True
        Me.txtUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUF.Size = New System.Drawing.Size(91, 20)
        Me.txtUF.SomenteMaiusculas = True
        Me.txtUF.UsarAceitosNaoAceitos = False
        Me.txtUF.TabIndex = 4
        Me.txtUF.TabStop = False
        Me.txtUF.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtAssinouAit
        '
        Me.txtAssinouAit.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAssinouAit.TabelaAceitos = ""
        Me.txtAssinouAit.TabelaNaoAceitos = ""
        Me.txtAssinouAit.LabelText = "Assinou AIT:"
        Me.txtAssinouAit.LeftControl = 110
        Me.txtAssinouAit.Location = New System.Drawing.Point(6, 123)
        Me.txtAssinouAit.Mask = ""
        Me.txtAssinouAit.MaxLength = 0
        Me.txtAssinouAit.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAssinouAit.Multiline = False
        Me.txtAssinouAit.Name = "txtAssinouAit"
        Me.txtAssinouAit.NoBorderReadOnly = False
        Me.txtAssinouAit.ReadOnly = True
        Me.txtAssinouAit.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAssinouAit.Size = New System.Drawing.Size(180, 20)
        Me.txtAssinouAit.SomenteMaiusculas = True
        Me.txtAssinouAit.UsarAceitosNaoAceitos = False
        Me.txtAssinouAit.TabIndex = 5
        Me.txtAssinouAit.TabStop = False
        Me.txtAssinouAit.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNumeroDoc
        '
        Me.txtNumeroDoc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroDoc.TabelaAceitos = ""
        Me.txtNumeroDoc.TabelaNaoAceitos = ""
        Me.txtNumeroDoc.LabelText = "Número do Doc.:"
        Me.txtNumeroDoc.LeftControl = 110
        Me.txtNumeroDoc.Location = New System.Drawing.Point(6, 97)
        Me.txtNumeroDoc.Mask = ""
        Me.txtNumeroDoc.MaxLength = 0
        Me.txtNumeroDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDoc.Multiline = False
        Me.txtNumeroDoc.Name = "txtNumeroDoc"
        Me.txtNumeroDoc.NoBorderReadOnly = False
        Me.txtNumeroDoc.ReadOnly = True
        Me.txtNumeroDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDoc.Size = New System.Drawing.Size(251, 20)
        Me.txtNumeroDoc.SomenteMaiusculas = True
        Me.txtNumeroDoc.UsarAceitosNaoAceitos = False
        Me.txtNumeroDoc.TabIndex = 3
        Me.txtNumeroDoc.TabStop = False
        Me.txtNumeroDoc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtTipoDoc
        '
        Me.txtTipoDoc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDoc.TabelaAceitos = ""
        Me.txtTipoDoc.TabelaNaoAceitos = ""
        Me.txtTipoDoc.LabelText = "Tipo de Documento:"
        Me.txtTipoDoc.LeftControl = 110
        Me.txtTipoDoc.Location = New System.Drawing.Point(6, 71)
        Me.txtTipoDoc.Mask = ""
        Me.txtTipoDoc.MaxLength = 0
        Me.txtTipoDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDoc.Multiline = False
        Me.txtTipoDoc.Name = "txtTipoDoc"
        Me.txtTipoDoc.NoBorderReadOnly = False
        Me.txtTipoDoc.ReadOnly = True
        Me.txtTipoDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDoc.Size = New System.Drawing.Size(251, 20)
        Me.txtTipoDoc.SomenteMaiusculas = True
        Me.txtTipoDoc.UsarAceitosNaoAceitos = False
        Me.txtTipoDoc.TabIndex = 2
        Me.txtTipoDoc.TabStop = False
        Me.txtTipoDoc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNome
        '
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 110
        Me.txtNome.Location = New System.Drawing.Point(6, 45)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.Size = New System.Drawing.Size(358, 20)
        Me.txtNome.SomenteMaiusculas = True
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.TabIndex = 1
        Me.txtNome.TabStop = False
        Me.txtNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtPaisCond
        '
        Me.txtPaisCond.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisCond.TabelaAceitos = ""
        Me.txtPaisCond.TabelaNaoAceitos = ""
        Me.txtPaisCond.LabelText = "País:"
        Me.txtPaisCond.LeftControl = 110
        Me.txtPaisCond.Location = New System.Drawing.Point(6, 19)
        Me.txtPaisCond.Mask = ""
        Me.txtPaisCond.MaxLength = 0
        Me.txtPaisCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPaisCond.Multiline = False
        Me.txtPaisCond.Name = "txtPaisCond"
        Me.txtPaisCond.NoBorderReadOnly = False
        Me.txtPaisCond.ReadOnly = True
        Me.txtPaisCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPaisCond.Size = New System.Drawing.Size(251, 20)
        Me.txtPaisCond.SomenteMaiusculas = True
        Me.txtPaisCond.UsarAceitosNaoAceitos = False
        Me.txtPaisCond.TabIndex = 0
        Me.txtPaisCond.TabStop = False
        Me.txtPaisCond.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtOrigemCond
        '
        Me.txtOrigemCond.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemCond.TabelaAceitos = ""
        Me.txtOrigemCond.TabelaNaoAceitos = ""
        Me.txtOrigemCond.LabelText = "Origem:"
        Me.txtOrigemCond.LeftControl = 50
        Me.txtOrigemCond.Location = New System.Drawing.Point(14, 10)
        Me.txtOrigemCond.Mask = ""
        Me.txtOrigemCond.MaxLength = 0
        Me.txtOrigemCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemCond.Multiline = False
        Me.txtOrigemCond.Name = "txtOrigemCond"
        Me.txtOrigemCond.NoBorderReadOnly = True
        Me.txtOrigemCond.ReadOnly = True
        Me.txtOrigemCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemCond.Size = New System.Drawing.Size(251, 20)
        Me.txtOrigemCond.SomenteMaiusculas = True
        Me.txtOrigemCond.UsarAceitosNaoAceitos = False
        Me.txtOrigemCond.TabIndex = 0
        Me.txtOrigemCond.TabStop = False
        Me.txtOrigemCond.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtObsMedAdm.LabelText = "Observação:"
        Me.txtObsMedAdm.Location = New System.Drawing.Point(9, 183)
        Me.txtObsMedAdm.MaxLenght = 100
        Me.txtObsMedAdm.Name = "txtObsMedAdm"
        Me.txtObsMedAdm.ReadOnly = True
        Me.txtObsMedAdm.Size = New System.Drawing.Size(556, 64)
        Me.txtObsMedAdm.TabIndex = 8
        Me.txtObsMedAdm.TooltipTexto = ""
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
        Me.txtNroDocEmbarc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDocEmbarc.TabelaAceitos = ""
        Me.txtNroDocEmbarc.TabelaNaoAceitos = ""
        Me.txtNroDocEmbarc.LabelText = "Nro. Docto.:"
        Me.txtNroDocEmbarc.LeftControl = 80
        Me.txtNroDocEmbarc.Location = New System.Drawing.Point(318, 41)
        Me.txtNroDocEmbarc.Mask = ""
        Me.txtNroDocEmbarc.MaxLength = 0
        Me.txtNroDocEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDocEmbarc.Multiline = False
        Me.txtNroDocEmbarc.Name = "txtNroDocEmbarc"
        Me.txtNroDocEmbarc.NoBorderReadOnly = False
        Me.txtNroDocEmbarc.ReadOnly = True
        Me.txtNroDocEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDocEmbarc.Size = New System.Drawing.Size(256, 20)
        Me.txtNroDocEmbarc.SomenteMaiusculas = True
        Me.txtNroDocEmbarc.UsarAceitosNaoAceitos = False
        Me.txtNroDocEmbarc.TabIndex = 2
        Me.txtNroDocEmbarc.TabStop = False
        Me.txtNroDocEmbarc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtTipoDocEmbarc
        '
        Me.txtTipoDocEmbarc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocEmbarc.TabelaAceitos = ""
        Me.txtTipoDocEmbarc.TabelaNaoAceitos = ""
        Me.txtTipoDocEmbarc.LabelText = "Tipo Docto.:"
        Me.txtTipoDocEmbarc.LeftControl = 110
        Me.txtTipoDocEmbarc.Location = New System.Drawing.Point(6, 41)
        Me.txtTipoDocEmbarc.Mask = ""
        Me.txtTipoDocEmbarc.MaxLength = 0
        Me.txtTipoDocEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocEmbarc.Multiline = False
        Me.txtTipoDocEmbarc.Name = "txtTipoDocEmbarc"
        Me.txtTipoDocEmbarc.NoBorderReadOnly = False
        Me.txtTipoDocEmbarc.ReadOnly = True
        Me.txtTipoDocEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocEmbarc.Size = New System.Drawing.Size(223, 20)
        Me.txtTipoDocEmbarc.SomenteMaiusculas = True
        Me.txtTipoDocEmbarc.UsarAceitosNaoAceitos = False
        Me.txtTipoDocEmbarc.TabIndex = 1
        Me.txtTipoDocEmbarc.TabStop = False
        Me.txtTipoDocEmbarc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNomeEmbarc
        '
        Me.txtNomeEmbarc.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeEmbarc.TabelaAceitos = ""
        Me.txtNomeEmbarc.TabelaNaoAceitos = ""
        Me.txtNomeEmbarc.LabelText = "Nome:"
        Me.txtNomeEmbarc.LeftControl = 110
        Me.txtNomeEmbarc.Location = New System.Drawing.Point(6, 15)
        Me.txtNomeEmbarc.Mask = ""
        Me.txtNomeEmbarc.MaxLength = 0
        Me.txtNomeEmbarc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeEmbarc.Multiline = False
        Me.txtNomeEmbarc.Name = "txtNomeEmbarc"
        Me.txtNomeEmbarc.NoBorderReadOnly = False
        Me.txtNomeEmbarc.ReadOnly = True
        Me.txtNomeEmbarc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeEmbarc.Size = New System.Drawing.Size(568, 20)
        Me.txtNomeEmbarc.SomenteMaiusculas = True
        Me.txtNomeEmbarc.UsarAceitosNaoAceitos = False
        Me.txtNomeEmbarc.TabIndex = 0
        Me.txtNomeEmbarc.TabStop = False
        Me.txtNomeEmbarc.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtNroDocTransp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroDocTransp.TabelaAceitos = ""
        Me.txtNroDocTransp.TabelaNaoAceitos = ""
        Me.txtNroDocTransp.LabelText = "Nro. Docto.:"
        Me.txtNroDocTransp.LeftControl = 80
        Me.txtNroDocTransp.Location = New System.Drawing.Point(318, 41)
        Me.txtNroDocTransp.Mask = ""
        Me.txtNroDocTransp.MaxLength = 0
        Me.txtNroDocTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroDocTransp.Multiline = False
        Me.txtNroDocTransp.Name = "txtNroDocTransp"
        Me.txtNroDocTransp.NoBorderReadOnly = False
        Me.txtNroDocTransp.ReadOnly = True
        Me.txtNroDocTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroDocTransp.Size = New System.Drawing.Size(256, 20)
        Me.txtNroDocTransp.SomenteMaiusculas = True
        Me.txtNroDocTransp.UsarAceitosNaoAceitos = False
        Me.txtNroDocTransp.TabIndex = 2
        Me.txtNroDocTransp.TabStop = False
        Me.txtNroDocTransp.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtTipoDocTransp
        '
        Me.txtTipoDocTransp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoDocTransp.TabelaAceitos = ""
        Me.txtTipoDocTransp.TabelaNaoAceitos = ""
        Me.txtTipoDocTransp.LabelText = "Tipo Docto.:"
        Me.txtTipoDocTransp.LeftControl = 110
        Me.txtTipoDocTransp.Location = New System.Drawing.Point(6, 41)
        Me.txtTipoDocTransp.Mask = ""
        Me.txtTipoDocTransp.MaxLength = 0
        Me.txtTipoDocTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoDocTransp.Multiline = False
        Me.txtTipoDocTransp.Name = "txtTipoDocTransp"
        Me.txtTipoDocTransp.NoBorderReadOnly = False
        Me.txtTipoDocTransp.ReadOnly = True
        Me.txtTipoDocTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoDocTransp.Size = New System.Drawing.Size(223, 20)
        Me.txtTipoDocTransp.SomenteMaiusculas = True
        Me.txtTipoDocTransp.UsarAceitosNaoAceitos = False
        Me.txtTipoDocTransp.TabIndex = 1
        Me.txtTipoDocTransp.TabStop = False
        Me.txtTipoDocTransp.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtNomeTransp
        '
        Me.txtNomeTransp.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeTransp.TabelaAceitos = ""
        Me.txtNomeTransp.TabelaNaoAceitos = ""
        Me.txtNomeTransp.LabelText = "Nome:"
        Me.txtNomeTransp.LeftControl = 110
        Me.txtNomeTransp.Location = New System.Drawing.Point(6, 15)
        Me.txtNomeTransp.Mask = ""
        Me.txtNomeTransp.MaxLength = 0
        Me.txtNomeTransp.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeTransp.Multiline = False
        Me.txtNomeTransp.Name = "txtNomeTransp"
        Me.txtNomeTransp.NoBorderReadOnly = False
        Me.txtNomeTransp.ReadOnly = True
        Me.txtNomeTransp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeTransp.Size = New System.Drawing.Size(568, 20)
        Me.txtNomeTransp.SomenteMaiusculas = True
        Me.txtNomeTransp.UsarAceitosNaoAceitos = False
        Me.txtNomeTransp.TabIndex = 0
        Me.txtNomeTransp.TabStop = False
        Me.txtNomeTransp.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtTipoMedicao
        '
        Me.txtTipoMedicao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoMedicao.TabelaAceitos = ""
        Me.txtTipoMedicao.TabelaNaoAceitos = ""
        Me.txtTipoMedicao.LabelText = "Tipo Medição:"
        Me.txtTipoMedicao.LeftControl = 80
        Me.txtTipoMedicao.Location = New System.Drawing.Point(338, 74)
        Me.txtTipoMedicao.Mask = ""
        Me.txtTipoMedicao.MaxLength = 0
        Me.txtTipoMedicao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoMedicao.Multiline = False
        Me.txtTipoMedicao.Name = "txtTipoMedicao"
        Me.txtTipoMedicao.NoBorderReadOnly = False
        Me.txtTipoMedicao.ReadOnly = True
        Me.txtTipoMedicao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoMedicao.Size = New System.Drawing.Size(238, 20)
        Me.txtTipoMedicao.SomenteMaiusculas = True
        Me.txtTipoMedicao.UsarAceitosNaoAceitos = False
        Me.txtTipoMedicao.TabIndex = 5
        Me.txtTipoMedicao.TabStop = False
        Me.txtTipoMedicao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
