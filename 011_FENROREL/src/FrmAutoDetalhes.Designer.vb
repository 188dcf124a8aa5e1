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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoDetalhes))
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.prOk = New JalsaRia.prOkCancelarAjuda
        Me.tbcAuto = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.txtCompl = New ZALVORO.prTextoOBS
        Me.txtObs = New ZALVORO.prTextoOBS
        Me.txtAgente = New JalsaRia.prTextBox
        Me.prOTR = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.txtNsuAinfr = New JalsaRia.prTextBox
        Me.prOAT = New PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
        Me.tabVeiculo = New System.Windows.Forms.TabPage
        Me.txtOrigemVeic = New JalsaRia.prTextBox
        Me.txtPaisVeic = New JalsaRia.prTextBox
        Me.txtEspecie = New JalsaRia.prTextBox
        Me.txtMarca = New JalsaRia.prTextBox
        Me.txtPlaca = New JalsaRia.prTextBox
        Me.tabInfracao = New System.Windows.Forms.TabPage
        Me.pnlEmbarcador = New System.Windows.Forms.GroupBox
        Me.txtNroDocEmbarc = New JalsaRia.prTextBox
        Me.txtTipoDocEmbarc = New JalsaRia.prTextBox
        Me.txtNomeEmbarc = New JalsaRia.prTextBox
        Me.pnlTransportador = New System.Windows.Forms.GroupBox
        Me.txtNroDocTransp = New JalsaRia.prTextBox
        Me.txtTipoDocTransp = New JalsaRia.prTextBox
        Me.txtNomeTransp = New JalsaRia.prTextBox
        Me.pnlInmetro = New System.Windows.Forms.GroupBox
        Me.txtInmetroDataVerif = New JalsaRia.prTextBox
        Me.txtInmetroCertificado = New JalsaRia.prTextBox
        Me.txtInmetroNumero = New JalsaRia.prTextBox
        Me.pnlMedicao = New System.Windows.Forms.GroupBox
        Me.txtTipoMedicao = New JalsaRia.prTextBox
        Me.txtMedConsiderada = New JalsaRia.prTextBox
        Me.txtEquipto = New JalsaRia.prTextBox
        Me.txtLimite = New JalsaRia.prTextBox
        Me.txtMedicao = New JalsaRia.prTextBox
        Me.txtMunicipio = New JalsaRia.prTextBox
        Me.prLocal = New JalsaRia.prTextBox
        Me.prData = New JalsaRia.prTextBox
        Me.txtInfracao = New JalsaRia.prTextBox
        Me.tabCondutor = New System.Windows.Forms.TabPage
        Me.txtOrigemCond = New JalsaRia.prTextBox
        Me.txtUF = New JalsaRia.prTextBox
        Me.txtAssinouAit = New JalsaRia.prTextBox
        Me.txtNumeroDoc = New JalsaRia.prTextBox
        Me.txtTipoDoc = New JalsaRia.prTextBox
        Me.txtNome = New JalsaRia.prTextBox
        Me.txtPaisCond = New JalsaRia.prTextBox
        Me.tabMedidasAdm = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstMedidas = New System.Windows.Forms.ListBox
        Me.txtObsMedAdm = New ZALVORO.prTextoOBS
        Me.tabImagem = New System.Windows.Forms.TabPage
        Me.tabHistorico = New System.Windows.Forms.TabPage
        Me.prHistorico = New JalsaRia.prLista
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
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.Location = New System.Drawing.Point(361, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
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
        Me.txtCompl.LabelText = "Info Complementar:"
        Me.txtCompl.Location = New System.Drawing.Point(9, 198)
        Me.txtCompl.MaxLenght = 10000
        Me.txtCompl.Name = "txtCompl"
        Me.txtCompl.ReadOnly = True
        Me.txtCompl.Size = New System.Drawing.Size(523, 100)
        Me.txtCompl.TabIndex = 6
        Me.txtCompl.TooltipTexto = ""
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
        Me.txtOrigemVeic.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemVeic.TabelaAceitos = ""
        Me.txtOrigemVeic.TabelaNaoAceitos = ""
        Me.txtOrigemVeic.LabelText = "Origem:"
        Me.txtOrigemVeic.LeftControl = 110
        Me.txtOrigemVeic.Location = New System.Drawing.Point(9, 7)
        Me.txtOrigemVeic.Mask = ""
        Me.txtOrigemVeic.MaxLength = 0
        Me.txtOrigemVeic.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemVeic.Multiline = False
        Me.txtOrigemVeic.Name = "txtOrigemVeic"
        Me.txtOrigemVeic.NoBorderReadOnly = False
        Me.txtOrigemVeic.ReadOnly = True
        Me.txtOrigemVeic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemVeic.Size = New System.Drawing.Size(250, 20)
        Me.txtOrigemVeic.SomenteMaiusculas = True
        Me.txtOrigemVeic.UsarAceitosNaoAceitos = False
        Me.txtOrigemVeic.TabIndex = 4
        Me.txtOrigemVeic.TabStop = False
        Me.txtOrigemVeic.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtPaisVeic
        '
        Me.txtPaisVeic.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPaisVeic.TabelaAceitos = ""
        Me.txtPaisVeic.TabelaNaoAceitos = ""
        Me.txtPaisVeic.LabelText = "País:"
        Me.txtPaisVeic.LeftControl = 110
        Me.txtPaisVeic.Location = New System.Drawing.Point(9, 32)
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
        Me.txtPaisVeic.TabIndex = 3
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
        Me.txtEspecie.Location = New System.Drawing.Point(9, 110)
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
        Me.txtEspecie.TabIndex = 2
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
        Me.txtMarca.Location = New System.Drawing.Point(9, 84)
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
        Me.txtMarca.TabIndex = 1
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
        Me.txtPlaca.Location = New System.Drawing.Point(9, 58)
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
        Me.txtPlaca.TabIndex = 0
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
        Me.pnlTransportador.TabIndex = 6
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
        Me.pnlMedicao.Size = New System.Drawing.Size(583, 100)
        Me.pnlMedicao.TabIndex = 4
        Me.pnlMedicao.TabStop = False
        Me.pnlMedicao.Text = "Dados da Medição"
        Me.pnlMedicao.Visible = False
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
        Me.txtTipoMedicao.TabIndex = 4
        Me.txtTipoMedicao.TabStop = False
        Me.txtTipoMedicao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtTipoMedicao.Visible = False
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
        Me.txtInfracao.Size = New System.Drawing.Size(574, 20)
        Me.txtInfracao.SomenteMaiusculas = True
        Me.txtInfracao.UsarAceitosNaoAceitos = False
        Me.txtInfracao.TabIndex = 0
        Me.txtInfracao.TabStop = False
        Me.txtInfracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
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
        Me.txtOrigemCond.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOrigemCond.TabelaAceitos = ""
        Me.txtOrigemCond.TabelaNaoAceitos = ""
        Me.txtOrigemCond.LabelText = "Origem:"
        Me.txtOrigemCond.LeftControl = 110
        Me.txtOrigemCond.Location = New System.Drawing.Point(9, 6)
        Me.txtOrigemCond.Mask = ""
        Me.txtOrigemCond.MaxLength = 0
        Me.txtOrigemCond.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOrigemCond.Multiline = False
        Me.txtOrigemCond.Name = "txtOrigemCond"
        Me.txtOrigemCond.NoBorderReadOnly = False
        Me.txtOrigemCond.ReadOnly = True
        Me.txtOrigemCond.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrigemCond.Size = New System.Drawing.Size(250, 20)
        Me.txtOrigemCond.SomenteMaiusculas = True
        Me.txtOrigemCond.UsarAceitosNaoAceitos = False
        Me.txtOrigemCond.TabIndex = 6
        Me.txtOrigemCond.TabStop = False
        Me.txtOrigemCond.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtUF
        '
        Me.txtUF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUF.TabelaAceitos = ""
        Me.txtUF.TabelaNaoAceitos = ""
        Me.txtUF.LabelText = "UF:"
        Me.txtUF.LeftControl = 50
        Me.txtUF.Location = New System.Drawing.Point(330, 110)
        Me.txtUF.Mask = ""
        Me.txtUF.MaxLength = 0
        Me.txtUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUF.Multiline = False
        Me.txtUF.Name = "txtUF"
        Me.txtUF.NoBorderReadOnly = False
        Me.txtUF.ReadOnly = True
        Me.txtUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUF.Size = New System.Drawing.Size(115, 20)
        Me.txtUF.SomenteMaiusculas = True
        Me.txtUF.UsarAceitosNaoAceitos = False
        Me.txtUF.TabIndex = 5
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
        Me.txtAssinouAit.Location = New System.Drawing.Point(9, 136)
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
        Me.txtAssinouAit.TabIndex = 4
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
        Me.txtNumeroDoc.Location = New System.Drawing.Point(9, 110)
        Me.txtNumeroDoc.Mask = ""
        Me.txtNumeroDoc.MaxLength = 0
        Me.txtNumeroDoc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroDoc.Multiline = False
        Me.txtNumeroDoc.Name = "txtNumeroDoc"
        Me.txtNumeroDoc.NoBorderReadOnly = False
        Me.txtNumeroDoc.ReadOnly = True
        Me.txtNumeroDoc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroDoc.Size = New System.Drawing.Size(298, 20)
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
        Me.txtTipoDoc.Location = New System.Drawing.Point(9, 84)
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
        Me.txtNome.Location = New System.Drawing.Point(9, 58)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.Size = New System.Drawing.Size(518, 20)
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
        Me.txtPaisCond.Location = New System.Drawing.Point(9, 32)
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
        Me.txtObsMedAdm.LabelText = "Observação:"
        Me.txtObsMedAdm.Location = New System.Drawing.Point(8, 190)
        Me.txtObsMedAdm.MaxLenght = 100
        Me.txtObsMedAdm.Name = "txtObsMedAdm"
        Me.txtObsMedAdm.ReadOnly = True
        Me.txtObsMedAdm.Size = New System.Drawing.Size(556, 64)
        Me.txtObsMedAdm.TabIndex = 5
        Me.txtObsMedAdm.TooltipTexto = ""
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
        Me.prHistorico.AlturaCriterio = 88
        Me.prHistorico.TemCriterios = False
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
        Me.prHistorico.BotaoExcluirAlturaBotao = 23
        Me.prHistorico.BotaoExcluirGerarBotao = True
        Me.prHistorico.BotaoExcluirTitulo = "Excluir"
        Me.prHistorico.BotaoExcluirTituloBotao = "Excluir"
        Me.prHistorico.BotaoExcluirToolTip = "Excluir"
        Me.prHistorico.BotaoExcluirVisible = False
        Me.prHistorico.BotaoImprimirEnable = False
        Me.prHistorico.BotaoImprimirText = "Imprimir"
        Me.prHistorico.BotaoImprimirVisible = True
        Me.prHistorico.BotaoLimparVisible = False
        Me.prHistorico.BotaoLocalizarDefault = False
        Me.prHistorico.BotaoLocalizarEnable = False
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
        Me.prHistorico.BotaoRodapeEnable = False
        Me.prHistorico.BotaoRodapeText = "Mais"
        Me.prHistorico.BotaoRodapeVisible = False
        Me.prHistorico.BotoesAlinharAoTopoDoGrid = True
        Me.prHistorico.BotoesFecharAjuda = False
        Me.prHistorico.BotoesLaterais = False
        Me.prHistorico.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prHistorico.CabecalhoMultiLinha = False
        Me.prHistorico.CheckBoxes = False
        Me.prHistorico.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Data/Hora"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "dthHistorico"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "descricao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "obs"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "seqHist"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "operador"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        Me.prHistorico.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.prHistorico.ContadorPlural = "itens listados"
        Me.prHistorico.ContadorSingular = "item listado"
        Me.prHistorico.Dialogo = False
        Me.prHistorico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prHistorico.GridLines = False
        Me.prHistorico.InfoStatus = ""
        Me.prHistorico.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prHistorico.LinhaColunaBaseZERO = True
        Me.prHistorico.ListaDragImage = Nothing
        Me.prHistorico.Location = New System.Drawing.Point(3, 3)
        Me.prHistorico.MultiSelect = True
        Me.prHistorico.Name = "prHistorico"
        Me.prHistorico.SelecaoDesabilitada = False
        Me.prHistorico.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prHistorico.PermitirExclusaoLinhasPeloUsuario = False
        Me.prHistorico.PermitirInclusaoLinhasPeloUsuario = False
        Me.prHistorico.Size = New System.Drawing.Size(589, 406)
        Me.prHistorico.BarraStatus = True
        Me.prHistorico.TabIndex = 0
        Me.prHistorico.TotalizacaoAtiva = False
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
    Friend WithEvents txtAgente As JalsaRia.prTextBox
    Friend WithEvents prOTR As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtNsuAinfr As JalsaRia.prTextBox
    Friend WithEvents prOAT As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao
    Friend WithEvents txtEspecie As JalsaRia.prTextBox
    Friend WithEvents txtMarca As JalsaRia.prTextBox
    Friend WithEvents txtPlaca As JalsaRia.prTextBox
    Friend WithEvents txtInfracao As JalsaRia.prTextBox
    Friend WithEvents txtMunicipio As JalsaRia.prTextBox
    Friend WithEvents prLocal As JalsaRia.prTextBox
    Friend WithEvents prData As JalsaRia.prTextBox
    Friend WithEvents txtNumeroDoc As JalsaRia.prTextBox
    Friend WithEvents txtTipoDoc As JalsaRia.prTextBox
    Friend WithEvents txtNome As JalsaRia.prTextBox
    Friend WithEvents txtPaisCond As JalsaRia.prTextBox
    Friend WithEvents txtAssinouAit As JalsaRia.prTextBox
    Friend WithEvents txtPaisVeic As JalsaRia.prTextBox
    Friend WithEvents txtObs As ZALVORO.prTextoOBS
    Friend WithEvents txtUF As JalsaRia.prTextBox
    Friend WithEvents pnlMedicao As System.Windows.Forms.GroupBox
    Friend WithEvents txtMedicao As JalsaRia.prTextBox
    Friend WithEvents txtLimite As JalsaRia.prTextBox
    Friend WithEvents txtEquipto As JalsaRia.prTextBox
    Friend WithEvents txtMedConsiderada As JalsaRia.prTextBox
    Friend WithEvents pnlInmetro As System.Windows.Forms.GroupBox
    Friend WithEvents txtInmetroDataVerif As JalsaRia.prTextBox
    Friend WithEvents txtInmetroCertificado As JalsaRia.prTextBox
    Friend WithEvents txtInmetroNumero As JalsaRia.prTextBox
    Friend WithEvents prOk As JalsaRia.prOkCancelarAjuda
    Friend WithEvents txtCompl As ZALVORO.prTextoOBS
    Friend WithEvents txtOrigemVeic As JalsaRia.prTextBox
    Friend WithEvents txtOrigemCond As JalsaRia.prTextBox
    Friend WithEvents tabMedidasAdm As System.Windows.Forms.TabPage
    Friend WithEvents txtObsMedAdm As ZALVORO.prTextoOBS
    Friend WithEvents lstMedidas As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabImagem As System.Windows.Forms.TabPage
    Friend WithEvents tabHistorico As System.Windows.Forms.TabPage
    Friend WithEvents prFotoAuto As PrImagem
    Friend WithEvents prHistorico As JalsaRia.prLista
    Friend WithEvents pnlTransportador As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroDocTransp As JalsaRia.prTextBox
    Friend WithEvents txtTipoDocTransp As JalsaRia.prTextBox
    Friend WithEvents txtNomeTransp As JalsaRia.prTextBox
    Friend WithEvents txtTipoMedicao As JalsaRia.prTextBox
    Friend WithEvents pnlEmbarcador As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroDocEmbarc As JalsaRia.prTextBox
    Friend WithEvents txtTipoDocEmbarc As JalsaRia.prTextBox
    Friend WithEvents txtNomeEmbarc As JalsaRia.prTextBox
End Class
