Partial Class mdiPRP
    Inherits JalsaRia.frmMDIpadrao

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mdiPRP))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuProcPenalidade = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProcessoPenalidade = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEdital = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEventoManual = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImpDocLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPesquisaProcesso = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabCondutor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCondutor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNotificacaoPessoal48hs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPesquisaNotificacaoEntregaCNH = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLancamentoNotificacaoPessoal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCancelamentoNotificacaoPessoal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAvaliaProblemaBloqueio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNRecursos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNExecRecursoLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNJugDefesaEmLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNConsulta = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRecListaCnhsCofre = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultaFluxoTpProcPen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultaProcessosArquivamento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReqEncaminhamentoLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultaTextoTipoDocumento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNRelatorios = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuObjAguardaRetorno = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProcEncamLoc = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuQuantCondSuspCass = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCondutoresSuspensos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatoriosGPT = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelMedidaAdm = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPNTabelas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabAITSemInst = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabAlegacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAutorizacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConciliacaoEtapasBCA = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDestinatarioVocativo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEnderecoAlternativo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabEtapas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabEvento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMotivoEncProcPenManual = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMotCancelPenl = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMotCancelJulg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMotAlteraJulg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOrgaoOficial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuParametros = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabPenaCNH = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabRespVig = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabSetor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabTipoProcessoPenalidade = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabTipoDocumento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabTipoDocExterno = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabTpOrgaoOficial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTabTexto = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModulos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPD = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDReq = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDConsultas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDEstatTpEncam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDEstatReqArtigo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDEstatReqSituacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDLotes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDReqArqLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDReqDesarqLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDCancEncamLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDReqEncLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDDiligLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDDiligSolicLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDDiligRetornoLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDImpressoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDReqRecebLote = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDRecExecSequencial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDTabelas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDRelatores = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDSecoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDTextoPadrao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDLocalEncam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatoriosGPD = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDRelDiligSolic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDRelReqPorCompet = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDDiligSolic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHAB = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHBINCO = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDIndividuo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCalmetec = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDCondutor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHRenach = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHREtapas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHProtocolo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHPConsultas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHPCImpedidos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSCA = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCACliente = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCASetor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCACargo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCAUsuario = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCAUsuarioBloqueado = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCAClasse = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCATexto = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCATransacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCAAuditoria = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModVeiculos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsBaseRS = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVCFurtos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModVeiHist = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCadeiaDominial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHistComVenda = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRestricoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPesquisas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPesqCadDom = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModDepositos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRDExtrato = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGFI = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultaSEDEX = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAifSel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDDiligImpDoctosGPN = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuREN = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENConsultas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBINConsInfBaseINFRAEST = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENBaseRenainf = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBaseRENAVAM = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBaseOutraUF = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRENLogCon = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENLnkCon = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENLogSeqCon = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRENTraRec = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENSITTraRec = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENSITTraEnv = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENAVAMTab = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENTabEstInt = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENTabErr = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGDDTabMunBIN = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENTabNRT = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENTabSis = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENTabTra = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENCfgCon = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRENAudHistAtuTab = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModGPDDefRec = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDEstatReqDiligAtend = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGPDEstatReqRecebExec = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeltalix = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuManutencao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuManutAndamentosProcesso = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuManutCumprimentoCondutor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuManutCumprimentoProcesso = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCancelaRecolhimentoCNH = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExecutarEvento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFaixaSedex = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGeraRequerimentoProcMig = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInstrucaoAutomatica = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReprocessaArqCorreio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSolicitarEventoAutomatico = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTestarConsultaAR = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTesteRecolhimento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuValidaInfracao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOficioTab = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOficio = New System.Windows.Forms.ToolStripMenuItem
        Me.picLogoGPN = New System.Windows.Forms.PictureBox
        Me.mnuTestaRest = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picLogoGPN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureSplash
        '
        Me.PictureSplash.Image = CType(resources.GetObject("PictureSplash.Image"), System.Drawing.Image)
        Me.PictureSplash.Location = New System.Drawing.Point(49, 110)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProcPenalidade, Me.mnuTabCondutor, Me.mnuGPNRecursos, Me.mnuGPNConsulta, Me.mnuGPNRelatorios, Me.mnuGPNTabelas, Me.mnuModulos, Me.mnuTeltalix, Me.mnuOficioTab})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 49)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(668, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuProcPenalidade
        '
        Me.mnuProcPenalidade.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProcessoPenalidade, Me.mnuEdital, Me.mnuEventoManual, Me.mnuImpDocLote, Me.mnuPesquisaProcesso})
        Me.mnuProcPenalidade.Name = "mnuProcPenalidade"
        Me.mnuProcPenalidade.Size = New System.Drawing.Size(127, 20)
        Me.mnuProcPenalidade.Text = "Processo Penalidade"
        '
        'mnuProcessoPenalidade
        '
        Me.mnuProcessoPenalidade.Image = CType(resources.GetObject("mnuProcessoPenalidade.Image"), System.Drawing.Image)
        Me.mnuProcessoPenalidade.Name = "mnuProcessoPenalidade"
        Me.mnuProcessoPenalidade.Size = New System.Drawing.Size(237, 22)
        Me.mnuProcessoPenalidade.Text = "Processo Penalidade"
        '
        'mnuEdital
        '
        Me.mnuEdital.Image = CType(resources.GetObject("mnuEdital.Image"), System.Drawing.Image)
        Me.mnuEdital.Name = "mnuEdital"
        Me.mnuEdital.Size = New System.Drawing.Size(237, 22)
        Me.mnuEdital.Text = "E&dital"
        '
        'mnuEventoManual
        '
        Me.mnuEventoManual.Image = Global.EVNOZO.My.Resources.Resources.LancNotifPes48Horas
        Me.mnuEventoManual.Name = "mnuEventoManual"
        Me.mnuEventoManual.Size = New System.Drawing.Size(237, 22)
        Me.mnuEventoManual.Text = "Evento Manual"
        '
        'mnuImpDocLote
        '
        Me.mnuImpDocLote.Image = CType(resources.GetObject("mnuImpDocLote.Image"), System.Drawing.Image)
        Me.mnuImpDocLote.Name = "mnuImpDocLote"
        Me.mnuImpDocLote.Size = New System.Drawing.Size(237, 22)
        Me.mnuImpDocLote.Text = "Imprimir Documentos em Lote"
        '
        'mnuPesquisaProcesso
        '
        Me.mnuPesquisaProcesso.Name = "mnuPesquisaProcesso"
        Me.mnuPesquisaProcesso.Size = New System.Drawing.Size(237, 22)
        Me.mnuPesquisaProcesso.Text = "Processos"
        '
        'mnuTabCondutor
        '
        Me.mnuTabCondutor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCondutor, Me.mnuNotificacaoPessoal48hs, Me.mnuAvaliaProblemaBloqueio})
        Me.mnuTabCondutor.Name = "mnuTabCondutor"
        Me.mnuTabCondutor.Size = New System.Drawing.Size(70, 20)
        Me.mnuTabCondutor.Text = "Condutor"
        '
        'mnuCondutor
        '
        Me.mnuCondutor.Image = CType(resources.GetObject("mnuCondutor.Image"), System.Drawing.Image)
        Me.mnuCondutor.Name = "mnuCondutor"
        Me.mnuCondutor.Size = New System.Drawing.Size(234, 22)
        Me.mnuCondutor.Text = "Condutor"
        '
        'mnuNotificacaoPessoal48hs
        '
        Me.mnuNotificacaoPessoal48hs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPesquisaNotificacaoEntregaCNH, Me.mnuLancamentoNotificacaoPessoal, Me.mnuCancelamentoNotificacaoPessoal})
        Me.mnuNotificacaoPessoal48hs.Image = Global.EVNOZO.My.Resources.Resources.NotifPes48Horas
        Me.mnuNotificacaoPessoal48hs.Name = "mnuNotificacaoPessoal48hs"
        Me.mnuNotificacaoPessoal48hs.Size = New System.Drawing.Size(234, 22)
        Me.mnuNotificacaoPessoal48hs.Text = "Notificação Pessoal - 48 Horas"
        '
        'mnuPesquisaNotificacaoEntregaCNH
        '
        Me.mnuPesquisaNotificacaoEntregaCNH.Image = Global.EVNOZO.My.Resources.Resources.PesqNotifPes48Horas
        Me.mnuPesquisaNotificacaoEntregaCNH.Name = "mnuPesquisaNotificacaoEntregaCNH"
        Me.mnuPesquisaNotificacaoEntregaCNH.Size = New System.Drawing.Size(330, 22)
        Me.mnuPesquisaNotificacaoEntregaCNH.Text = "Pesquisa da Notificação Pessoal - 48 Horas"
        '
        'mnuLancamentoNotificacaoPessoal
        '
        Me.mnuLancamentoNotificacaoPessoal.Image = Global.EVNOZO.My.Resources.Resources.LancNotifPes48Horas
        Me.mnuLancamentoNotificacaoPessoal.Name = "mnuLancamentoNotificacaoPessoal"
        Me.mnuLancamentoNotificacaoPessoal.Size = New System.Drawing.Size(330, 22)
        Me.mnuLancamentoNotificacaoPessoal.Text = "Lançamento da Notificação Pessoal - 48 Horas"
        '
        'mnuCancelamentoNotificacaoPessoal
        '
        Me.mnuCancelamentoNotificacaoPessoal.Image = Global.EVNOZO.My.Resources.Resources.CancNotifPes48Horas
        Me.mnuCancelamentoNotificacaoPessoal.Name = "mnuCancelamentoNotificacaoPessoal"
        Me.mnuCancelamentoNotificacaoPessoal.Size = New System.Drawing.Size(330, 22)
        Me.mnuCancelamentoNotificacaoPessoal.Text = "Cancelamento da Notificação Pessoal - 48 Horas"
        '
        'mnuAvaliaProblemaBloqueio
        '
        Me.mnuAvaliaProblemaBloqueio.Name = "mnuAvaliaProblemaBloqueio"
        Me.mnuAvaliaProblemaBloqueio.Size = New System.Drawing.Size(234, 22)
        Me.mnuAvaliaProblemaBloqueio.Text = "Avalia Problema Bloqueio"
        '
        'mnuGPNRecursos
        '
        Me.mnuGPNRecursos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPNExecRecursoLote, Me.mnuGPNJugDefesaEmLote})
        Me.mnuGPNRecursos.Name = "mnuGPNRecursos"
        Me.mnuGPNRecursos.Size = New System.Drawing.Size(66, 20)
        Me.mnuGPNRecursos.Text = "Recursos"
        '
        'mnuGPNExecRecursoLote
        '
        Me.mnuGPNExecRecursoLote.Image = CType(resources.GetObject("mnuGPNExecRecursoLote.Image"), System.Drawing.Image)
        Me.mnuGPNExecRecursoLote.Name = "mnuGPNExecRecursoLote"
        Me.mnuGPNExecRecursoLote.Size = New System.Drawing.Size(236, 22)
        Me.mnuGPNExecRecursoLote.Text = "Execução em Lote"
        '
        'mnuGPNJugDefesaEmLote
        '
        Me.mnuGPNJugDefesaEmLote.Image = CType(resources.GetObject("mnuGPNJugDefesaEmLote.Image"), System.Drawing.Image)
        Me.mnuGPNJugDefesaEmLote.Name = "mnuGPNJugDefesaEmLote"
        Me.mnuGPNJugDefesaEmLote.Size = New System.Drawing.Size(236, 22)
        Me.mnuGPNJugDefesaEmLote.Text = "Julgamento de Defesa em Lote"
        '
        'mnuGPNConsulta
        '
        Me.mnuGPNConsulta.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRecListaCnhsCofre, Me.mnuConsultaFluxoTpProcPen, Me.mnuConsultaProcessosArquivamento, Me.mnuReqEncaminhamentoLote, Me.mnuConsultaTextoTipoDocumento})
        Me.mnuGPNConsulta.Name = "mnuGPNConsulta"
        Me.mnuGPNConsulta.Size = New System.Drawing.Size(66, 20)
        Me.mnuGPNConsulta.Text = "Consulta"
        '
        'mnuRecListaCnhsCofre
        '
        Me.mnuRecListaCnhsCofre.Image = Global.EVNOZO.My.Resources.Resources.NotifPes48Horas
        Me.mnuRecListaCnhsCofre.Name = "mnuRecListaCnhsCofre"
        Me.mnuRecListaCnhsCofre.Size = New System.Drawing.Size(323, 22)
        Me.mnuRecListaCnhsCofre.Text = "Consulta de CNHs do Cofre"
        '
        'mnuConsultaFluxoTpProcPen
        '
        Me.mnuConsultaFluxoTpProcPen.Image = CType(resources.GetObject("mnuConsultaFluxoTpProcPen.Image"), System.Drawing.Image)
        Me.mnuConsultaFluxoTpProcPen.Name = "mnuConsultaFluxoTpProcPen"
        Me.mnuConsultaFluxoTpProcPen.Size = New System.Drawing.Size(323, 22)
        Me.mnuConsultaFluxoTpProcPen.Text = "Consulta Fluxo Tipo Processo Penalidade"
        '
        'mnuConsultaProcessosArquivamento
        '
        Me.mnuConsultaProcessosArquivamento.Image = CType(resources.GetObject("mnuConsultaProcessosArquivamento.Image"), System.Drawing.Image)
        Me.mnuConsultaProcessosArquivamento.Name = "mnuConsultaProcessosArquivamento"
        Me.mnuConsultaProcessosArquivamento.Size = New System.Drawing.Size(323, 22)
        Me.mnuConsultaProcessosArquivamento.Text = "Processos para Arquivamento"
        '
        'mnuReqEncaminhamentoLote
        '
        Me.mnuReqEncaminhamentoLote.Image = Global.EVNOZO.My.Resources.Resources.NotifPes48Horas
        Me.mnuReqEncaminhamentoLote.Name = "mnuReqEncaminhamentoLote"
        Me.mnuReqEncaminhamentoLote.Size = New System.Drawing.Size(323, 22)
        Me.mnuReqEncaminhamentoLote.Text = "Requerimentos para Encaminhamento em Lote"
        '
        'mnuConsultaTextoTipoDocumento
        '
        Me.mnuConsultaTextoTipoDocumento.Image = CType(resources.GetObject("mnuConsultaTextoTipoDocumento.Image"), System.Drawing.Image)
        Me.mnuConsultaTextoTipoDocumento.Name = "mnuConsultaTextoTipoDocumento"
        Me.mnuConsultaTextoTipoDocumento.Size = New System.Drawing.Size(323, 22)
        Me.mnuConsultaTextoTipoDocumento.Text = "Textos dos Tipos de Documentos"
        '
        'mnuGPNRelatorios
        '
        Me.mnuGPNRelatorios.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuObjAguardaRetorno, Me.mnuProcEncamLoc, Me.mnuQuantCondSuspCass, Me.mnuCondutoresSuspensos, Me.mnuRelatoriosGPT, Me.mnuRelMedidaAdm})
        Me.mnuGPNRelatorios.Name = "mnuGPNRelatorios"
        Me.mnuGPNRelatorios.Size = New System.Drawing.Size(71, 20)
        Me.mnuGPNRelatorios.Text = "Relatórios"
        '
        'mnuObjAguardaRetorno
        '
        Me.mnuObjAguardaRetorno.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuObjAguardaRetorno.Name = "mnuObjAguardaRetorno"
        Me.mnuObjAguardaRetorno.Size = New System.Drawing.Size(323, 22)
        Me.mnuObjAguardaRetorno.Text = "Objetos Aguardando Retorno dos Correios"
        '
        'mnuProcEncamLoc
        '
        Me.mnuProcEncamLoc.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuProcEncamLoc.Name = "mnuProcEncamLoc"
        Me.mnuProcEncamLoc.Size = New System.Drawing.Size(323, 22)
        Me.mnuProcEncamLoc.Text = "Processos Encaminhados Para Local"
        '
        'mnuQuantCondSuspCass
        '
        Me.mnuQuantCondSuspCass.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuQuantCondSuspCass.Name = "mnuQuantCondSuspCass"
        Me.mnuQuantCondSuspCass.Size = New System.Drawing.Size(323, 22)
        Me.mnuQuantCondSuspCass.Text = "Quantitativo Condutores Suspensos / Cassados"
        '
        'mnuCondutoresSuspensos
        '
        Me.mnuCondutoresSuspensos.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuCondutoresSuspensos.Name = "mnuCondutoresSuspensos"
        Me.mnuCondutoresSuspensos.Size = New System.Drawing.Size(323, 22)
        Me.mnuCondutoresSuspensos.Text = "Relação de Condutores Suspensos"
        '
        'mnuRelatoriosGPT
        '
        Me.mnuRelatoriosGPT.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuRelatoriosGPT.Name = "mnuRelatoriosGPT"
        Me.mnuRelatoriosGPT.Size = New System.Drawing.Size(323, 22)
        Me.mnuRelatoriosGPT.Text = "Relatórios GPT"
        '
        'mnuRelMedidaAdm
        '
        Me.mnuRelMedidaAdm.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuRelMedidaAdm.Name = "mnuRelMedidaAdm"
        Me.mnuRelMedidaAdm.Size = New System.Drawing.Size(323, 22)
        Me.mnuRelMedidaAdm.Text = "Relatório de Medidas Aministrativas"
        '
        'mnuGPNTabelas
        '
        Me.mnuGPNTabelas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTabAITSemInst, Me.mnuTabAlegacao, Me.mnuAutorizacao, Me.mnuConciliacaoEtapasBCA, Me.mnuDestinatarioVocativo, Me.mnuEnderecoAlternativo, Me.mnuTabEtapas, Me.mnuTabEvento, Me.mnuMotivoEncProcPenManual, Me.mnuMotCancelPenl, Me.mnuMotCancelJulg, Me.mnuMotAlteraJulg, Me.mnuOrgaoOficial, Me.mnuParametros, Me.mnuTabPenaCNH, Me.mnuTabRespVig, Me.mnuTabSetor, Me.mnuTabTipoProcessoPenalidade, Me.mnuTabTipoDocumento, Me.mnuTabTipoDocExterno, Me.mnuTabTpOrgaoOficial, Me.mnuTabTexto})
        Me.mnuGPNTabelas.Name = "mnuGPNTabelas"
        Me.mnuGPNTabelas.Size = New System.Drawing.Size(58, 20)
        Me.mnuGPNTabelas.Text = "&Tabelas"
        '
        'mnuTabAITSemInst
        '
        Me.mnuTabAITSemInst.Name = "mnuTabAITSemInst"
        Me.mnuTabAITSemInst.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabAITSemInst.Text = "AITs Sem Instaurar Processo"
        '
        'mnuTabAlegacao
        '
        Me.mnuTabAlegacao.Image = CType(resources.GetObject("mnuTabAlegacao.Image"), System.Drawing.Image)
        Me.mnuTabAlegacao.Name = "mnuTabAlegacao"
        Me.mnuTabAlegacao.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabAlegacao.Text = "&Alegação"
        '
        'mnuAutorizacao
        '
        Me.mnuAutorizacao.Name = "mnuAutorizacao"
        Me.mnuAutorizacao.Size = New System.Drawing.Size(343, 22)
        Me.mnuAutorizacao.Text = "Autorização"
        '
        'mnuConciliacaoEtapasBCA
        '
        Me.mnuConciliacaoEtapasBCA.Name = "mnuConciliacaoEtapasBCA"
        Me.mnuConciliacaoEtapasBCA.Size = New System.Drawing.Size(343, 22)
        Me.mnuConciliacaoEtapasBCA.Text = "Conciliação Etapas BCA"
        '
        'mnuDestinatarioVocativo
        '
        Me.mnuDestinatarioVocativo.Name = "mnuDestinatarioVocativo"
        Me.mnuDestinatarioVocativo.Size = New System.Drawing.Size(343, 22)
        Me.mnuDestinatarioVocativo.Text = "Destinatário Vocativo"
        '
        'mnuEnderecoAlternativo
        '
        Me.mnuEnderecoAlternativo.Image = Global.EVNOZO.My.Resources.Resources.LancNotifPes48Horas
        Me.mnuEnderecoAlternativo.Name = "mnuEnderecoAlternativo"
        Me.mnuEnderecoAlternativo.Size = New System.Drawing.Size(343, 22)
        Me.mnuEnderecoAlternativo.Text = "Endereço Alternativo"
        '
        'mnuTabEtapas
        '
        Me.mnuTabEtapas.Image = CType(resources.GetObject("mnuTabEtapas.Image"), System.Drawing.Image)
        Me.mnuTabEtapas.Name = "mnuTabEtapas"
        Me.mnuTabEtapas.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabEtapas.Text = "&Etapa"
        '
        'mnuTabEvento
        '
        Me.mnuTabEvento.Image = CType(resources.GetObject("mnuTabEvento.Image"), System.Drawing.Image)
        Me.mnuTabEvento.Name = "mnuTabEvento"
        Me.mnuTabEvento.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabEvento.Text = "E&vento"
        '
        'mnuMotivoEncProcPenManual
        '
        Me.mnuMotivoEncProcPenManual.Image = CType(resources.GetObject("mnuMotivoEncProcPenManual.Image"), System.Drawing.Image)
        Me.mnuMotivoEncProcPenManual.Name = "mnuMotivoEncProcPenManual"
        Me.mnuMotivoEncProcPenManual.Size = New System.Drawing.Size(343, 22)
        Me.mnuMotivoEncProcPenManual.Text = "Motivo Encerramento Processo Penalidade Manual"
        '
        'mnuMotCancelPenl
        '
        Me.mnuMotCancelPenl.Image = CType(resources.GetObject("mnuMotCancelPenl.Image"), System.Drawing.Image)
        Me.mnuMotCancelPenl.Name = "mnuMotCancelPenl"
        Me.mnuMotCancelPenl.Size = New System.Drawing.Size(343, 22)
        Me.mnuMotCancelPenl.Text = "Motivo Cancelamento Penalidade"
        '
        'mnuMotCancelJulg
        '
        Me.mnuMotCancelJulg.Image = CType(resources.GetObject("mnuMotCancelJulg.Image"), System.Drawing.Image)
        Me.mnuMotCancelJulg.Name = "mnuMotCancelJulg"
        Me.mnuMotCancelJulg.Size = New System.Drawing.Size(343, 22)
        Me.mnuMotCancelJulg.Text = "Motivo Cancelamento Julgamento"
        '
        'mnuMotAlteraJulg
        '
        Me.mnuMotAlteraJulg.Image = CType(resources.GetObject("mnuMotAlteraJulg.Image"), System.Drawing.Image)
        Me.mnuMotAlteraJulg.Name = "mnuMotAlteraJulg"
        Me.mnuMotAlteraJulg.Size = New System.Drawing.Size(343, 22)
        Me.mnuMotAlteraJulg.Text = "Motivo Alteração Julgamento"
        '
        'mnuOrgaoOficial
        '
        Me.mnuOrgaoOficial.Image = CType(resources.GetObject("mnuOrgaoOficial.Image"), System.Drawing.Image)
        Me.mnuOrgaoOficial.Name = "mnuOrgaoOficial"
        Me.mnuOrgaoOficial.Size = New System.Drawing.Size(343, 22)
        Me.mnuOrgaoOficial.Text = "Orgão Oficial"
        '
        'mnuParametros
        '
        Me.mnuParametros.Image = CType(resources.GetObject("mnuParametros.Image"), System.Drawing.Image)
        Me.mnuParametros.Name = "mnuParametros"
        Me.mnuParametros.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuParametros.ShowShortcutKeys = False
        Me.mnuParametros.Size = New System.Drawing.Size(343, 22)
        Me.mnuParametros.Text = "Pa&râmetro"
        '
        'mnuTabPenaCNH
        '
        Me.mnuTabPenaCNH.Image = CType(resources.GetObject("mnuTabPenaCNH.Image"), System.Drawing.Image)
        Me.mnuTabPenaCNH.Name = "mnuTabPenaCNH"
        Me.mnuTabPenaCNH.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabPenaCNH.Text = "&Pena CNH"
        '
        'mnuTabRespVig
        '
        Me.mnuTabRespVig.Name = "mnuTabRespVig"
        Me.mnuTabRespVig.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabRespVig.Text = "Responsáveis Vigentes"
        '
        'mnuTabSetor
        '
        Me.mnuTabSetor.Name = "mnuTabSetor"
        Me.mnuTabSetor.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabSetor.Text = "Setor"
        '
        'mnuTabTipoProcessoPenalidade
        '
        Me.mnuTabTipoProcessoPenalidade.Image = CType(resources.GetObject("mnuTabTipoProcessoPenalidade.Image"), System.Drawing.Image)
        Me.mnuTabTipoProcessoPenalidade.Name = "mnuTabTipoProcessoPenalidade"
        Me.mnuTabTipoProcessoPenalidade.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabTipoProcessoPenalidade.Text = "&Tipo Processo Penalidade"
        '
        'mnuTabTipoDocumento
        '
        Me.mnuTabTipoDocumento.Image = CType(resources.GetObject("mnuTabTipoDocumento.Image"), System.Drawing.Image)
        Me.mnuTabTipoDocumento.Name = "mnuTabTipoDocumento"
        Me.mnuTabTipoDocumento.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabTipoDocumento.Text = "T&ipo Documento"
        '
        'mnuTabTipoDocExterno
        '
        Me.mnuTabTipoDocExterno.Image = CType(resources.GetObject("mnuTabTipoDocExterno.Image"), System.Drawing.Image)
        Me.mnuTabTipoDocExterno.Name = "mnuTabTipoDocExterno"
        Me.mnuTabTipoDocExterno.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabTipoDocExterno.Text = "Tipo Documento Externo"
        '
        'mnuTabTpOrgaoOficial
        '
        Me.mnuTabTpOrgaoOficial.Name = "mnuTabTpOrgaoOficial"
        Me.mnuTabTpOrgaoOficial.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabTpOrgaoOficial.Text = "Tipo Órgão Oficial"
        '
        'mnuTabTexto
        '
        Me.mnuTabTexto.Image = Global.EVNOZO.My.Resources.Resources.Texto
        Me.mnuTabTexto.Name = "mnuTabTexto"
        Me.mnuTabTexto.Size = New System.Drawing.Size(343, 22)
        Me.mnuTabTexto.Text = "Texto"
        '
        'mnuModulos
        '
        Me.mnuModulos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPD, Me.mnuGPDDiligSolic, Me.mnuHAB, Me.mnuSCA, Me.mnuModVeiculos, Me.mnuModDepositos, Me.mnuGFI, Me.mnuAifSel, Me.mnuGPDDiligImpDoctosGPN, Me.mnuREN, Me.mnuModGPDDefRec})
        Me.mnuModulos.Name = "mnuModulos"
        Me.mnuModulos.Size = New System.Drawing.Size(66, 20)
        Me.mnuModulos.Text = "Módulos"
        '
        'mnuGPD
        '
        Me.mnuGPD.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDReq, Me.mnuGPDConsultas, Me.mnuGPDLotes, Me.mnuGPDTabelas, Me.mnuRelatoriosGPD})
        Me.mnuGPD.Image = CType(resources.GetObject("mnuGPD.Image"), System.Drawing.Image)
        Me.mnuGPD.Name = "mnuGPD"
        Me.mnuGPD.Size = New System.Drawing.Size(286, 22)
        Me.mnuGPD.Text = "Protocolo"
        '
        'mnuGPDReq
        '
        Me.mnuGPDReq.Image = CType(resources.GetObject("mnuGPDReq.Image"), System.Drawing.Image)
        Me.mnuGPDReq.Name = "mnuGPDReq"
        Me.mnuGPDReq.Size = New System.Drawing.Size(163, 22)
        Me.mnuGPDReq.Text = "&Requerimentos..."
        '
        'mnuGPDConsultas
        '
        Me.mnuGPDConsultas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDEstatTpEncam, Me.mnuGPDEstatReqArtigo, Me.mnuGPDEstatReqSituacao})
        Me.mnuGPDConsultas.Name = "mnuGPDConsultas"
        Me.mnuGPDConsultas.Size = New System.Drawing.Size(163, 22)
        Me.mnuGPDConsultas.Text = "&Consultas"
        '
        'mnuGPDEstatTpEncam
        '
        Me.mnuGPDEstatTpEncam.Name = "mnuGPDEstatTpEncam"
        Me.mnuGPDEstatTpEncam.Size = New System.Drawing.Size(221, 22)
        Me.mnuGPDEstatTpEncam.Text = "&Estatística por Tp. Encam."
        '
        'mnuGPDEstatReqArtigo
        '
        Me.mnuGPDEstatReqArtigo.Name = "mnuGPDEstatReqArtigo"
        Me.mnuGPDEstatReqArtigo.Size = New System.Drawing.Size(221, 22)
        Me.mnuGPDEstatReqArtigo.Text = "Estatística Req. por Artigo"
        '
        'mnuGPDEstatReqSituacao
        '
        Me.mnuGPDEstatReqSituacao.Name = "mnuGPDEstatReqSituacao"
        Me.mnuGPDEstatReqSituacao.Size = New System.Drawing.Size(221, 22)
        Me.mnuGPDEstatReqSituacao.Text = "Estatística Req. por Situação"
        '
        'mnuGPDLotes
        '
        Me.mnuGPDLotes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDReqArqLote, Me.mnuGPDReqDesarqLote, Me.mnuGPDCancEncamLote, Me.mnuGPDReqEncLote, Me.mnuGPDDiligLote, Me.mnuGPDImpressoes, Me.mnuGPDReqRecebLote, Me.mnuGPDRecExecSequencial})
        Me.mnuGPDLotes.Name = "mnuGPDLotes"
        Me.mnuGPDLotes.Size = New System.Drawing.Size(163, 22)
        Me.mnuGPDLotes.Text = "&Lote"
        '
        'mnuGPDReqArqLote
        '
        Me.mnuGPDReqArqLote.Image = CType(resources.GetObject("mnuGPDReqArqLote.Image"), System.Drawing.Image)
        Me.mnuGPDReqArqLote.Name = "mnuGPDReqArqLote"
        Me.mnuGPDReqArqLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDReqArqLote.Text = "&Arquivamentos"
        '
        'mnuGPDReqDesarqLote
        '
        Me.mnuGPDReqDesarqLote.Name = "mnuGPDReqDesarqLote"
        Me.mnuGPDReqDesarqLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDReqDesarqLote.Text = "&Desarquivamentos"
        '
        'mnuGPDCancEncamLote
        '
        Me.mnuGPDCancEncamLote.Name = "mnuGPDCancEncamLote"
        Me.mnuGPDCancEncamLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDCancEncamLote.Text = "&Cancelamento de Encaminhamento"
        '
        'mnuGPDReqEncLote
        '
        Me.mnuGPDReqEncLote.Image = CType(resources.GetObject("mnuGPDReqEncLote.Image"), System.Drawing.Image)
        Me.mnuGPDReqEncLote.Name = "mnuGPDReqEncLote"
        Me.mnuGPDReqEncLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDReqEncLote.Text = "&Encaminhamentos"
        '
        'mnuGPDDiligLote
        '
        Me.mnuGPDDiligLote.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDDiligSolicLote, Me.mnuGPDDiligRetornoLote})
        Me.mnuGPDDiligLote.Name = "mnuGPDDiligLote"
        Me.mnuGPDDiligLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDDiligLote.Text = "&Diligência"
        '
        'mnuGPDDiligSolicLote
        '
        Me.mnuGPDDiligSolicLote.Name = "mnuGPDDiligSolicLote"
        Me.mnuGPDDiligSolicLote.Size = New System.Drawing.Size(131, 22)
        Me.mnuGPDDiligSolicLote.Text = "&Solicitação"
        '
        'mnuGPDDiligRetornoLote
        '
        Me.mnuGPDDiligRetornoLote.Name = "mnuGPDDiligRetornoLote"
        Me.mnuGPDDiligRetornoLote.Size = New System.Drawing.Size(131, 22)
        Me.mnuGPDDiligRetornoLote.Text = "&Retorno"
        '
        'mnuGPDImpressoes
        '
        Me.mnuGPDImpressoes.Name = "mnuGPDImpressoes"
        Me.mnuGPDImpressoes.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDImpressoes.Text = "&Impressões"
        '
        'mnuGPDReqRecebLote
        '
        Me.mnuGPDReqRecebLote.Image = CType(resources.GetObject("mnuGPDReqRecebLote.Image"), System.Drawing.Image)
        Me.mnuGPDReqRecebLote.Name = "mnuGPDReqRecebLote"
        Me.mnuGPDReqRecebLote.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDReqRecebLote.Text = "&Recebimentos"
        '
        'mnuGPDRecExecSequencial
        '
        Me.mnuGPDRecExecSequencial.Name = "mnuGPDRecExecSequencial"
        Me.mnuGPDRecExecSequencial.Size = New System.Drawing.Size(264, 22)
        Me.mnuGPDRecExecSequencial.Text = "&Homologação Sequencial"
        '
        'mnuGPDTabelas
        '
        Me.mnuGPDTabelas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDRelatores, Me.mnuGPDSecoes, Me.mnuGPDTextoPadrao, Me.mnuGPDLocalEncam})
        Me.mnuGPDTabelas.Name = "mnuGPDTabelas"
        Me.mnuGPDTabelas.Size = New System.Drawing.Size(163, 22)
        Me.mnuGPDTabelas.Text = "&Tabelas"
        '
        'mnuGPDRelatores
        '
        Me.mnuGPDRelatores.Image = CType(resources.GetObject("mnuGPDRelatores.Image"), System.Drawing.Image)
        Me.mnuGPDRelatores.Name = "mnuGPDRelatores"
        Me.mnuGPDRelatores.Size = New System.Drawing.Size(223, 22)
        Me.mnuGPDRelatores.Text = "&Relatores..."
        '
        'mnuGPDSecoes
        '
        Me.mnuGPDSecoes.Image = CType(resources.GetObject("mnuGPDSecoes.Image"), System.Drawing.Image)
        Me.mnuGPDSecoes.Name = "mnuGPDSecoes"
        Me.mnuGPDSecoes.Size = New System.Drawing.Size(223, 22)
        Me.mnuGPDSecoes.Text = "&Seções..."
        '
        'mnuGPDTextoPadrao
        '
        Me.mnuGPDTextoPadrao.Image = CType(resources.GetObject("mnuGPDTextoPadrao.Image"), System.Drawing.Image)
        Me.mnuGPDTextoPadrao.Name = "mnuGPDTextoPadrao"
        Me.mnuGPDTextoPadrao.Size = New System.Drawing.Size(223, 22)
        Me.mnuGPDTextoPadrao.Text = "&Textos Padrões..."
        '
        'mnuGPDLocalEncam
        '
        Me.mnuGPDLocalEncam.Name = "mnuGPDLocalEncam"
        Me.mnuGPDLocalEncam.Size = New System.Drawing.Size(223, 22)
        Me.mnuGPDLocalEncam.Text = " Locais de Encaminhamento"
        '
        'mnuRelatoriosGPD
        '
        Me.mnuRelatoriosGPD.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDRelDiligSolic, Me.mnuGPDRelReqPorCompet})
        Me.mnuRelatoriosGPD.Name = "mnuRelatoriosGPD"
        Me.mnuRelatoriosGPD.Size = New System.Drawing.Size(163, 22)
        Me.mnuRelatoriosGPD.Text = "Relatórios"
        '
        'mnuGPDRelDiligSolic
        '
        Me.mnuGPDRelDiligSolic.Name = "mnuGPDRelDiligSolic"
        Me.mnuGPDRelDiligSolic.Size = New System.Drawing.Size(252, 22)
        Me.mnuGPDRelDiligSolic.Text = " Diligências Solicitadas"
        '
        'mnuGPDRelReqPorCompet
        '
        Me.mnuGPDRelReqPorCompet.Name = "mnuGPDRelReqPorCompet"
        Me.mnuGPDRelReqPorCompet.Size = New System.Drawing.Size(252, 22)
        Me.mnuGPDRelReqPorCompet.Text = "Requerimentos por Competência "
        '
        'mnuGPDDiligSolic
        '
        Me.mnuGPDDiligSolic.Image = CType(resources.GetObject("mnuGPDDiligSolic.Image"), System.Drawing.Image)
        Me.mnuGPDDiligSolic.Name = "mnuGPDDiligSolic"
        Me.mnuGPDDiligSolic.Size = New System.Drawing.Size(286, 22)
        Me.mnuGPDDiligSolic.Text = "Solicitações Diligências"
        '
        'mnuHAB
        '
        Me.mnuHAB.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHBINCO, Me.mnuDIndividuo, Me.mnuCalmetec, Me.mnuHRenach, Me.mnuHProtocolo})
        Me.mnuHAB.Image = CType(resources.GetObject("mnuHAB.Image"), System.Drawing.Image)
        Me.mnuHAB.Name = "mnuHAB"
        Me.mnuHAB.Size = New System.Drawing.Size(286, 22)
        Me.mnuHAB.Text = "Habilitação"
        '
        'mnuHBINCO
        '
        Me.mnuHBINCO.Image = CType(resources.GetObject("mnuHBINCO.Image"), System.Drawing.Image)
        Me.mnuHBINCO.Name = "mnuHBINCO"
        Me.mnuHBINCO.Size = New System.Drawing.Size(324, 22)
        Me.mnuHBINCO.Text = "Base Índice Nacional de Condutores"
        '
        'mnuDIndividuo
        '
        Me.mnuDIndividuo.Name = "mnuDIndividuo"
        Me.mnuDIndividuo.Size = New System.Drawing.Size(324, 22)
        Me.mnuDIndividuo.Text = "Localizar Indivíduo no Instituto de Identificação"
        '
        'mnuCalmetec
        '
        Me.mnuCalmetec.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDCondutor})
        Me.mnuCalmetec.Name = "mnuCalmetec"
        Me.mnuCalmetec.Size = New System.Drawing.Size(324, 22)
        Me.mnuCalmetec.Text = "Condutores"
        '
        'mnuDCondutor
        '
        Me.mnuDCondutor.Image = CType(resources.GetObject("mnuDCondutor.Image"), System.Drawing.Image)
        Me.mnuDCondutor.Name = "mnuDCondutor"
        Me.mnuDCondutor.Size = New System.Drawing.Size(183, 22)
        Me.mnuDCondutor.Text = "Condutor/Cidadão..."
        '
        'mnuHRenach
        '
        Me.mnuHRenach.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHREtapas})
        Me.mnuHRenach.Name = "mnuHRenach"
        Me.mnuHRenach.Size = New System.Drawing.Size(324, 22)
        Me.mnuHRenach.Text = "RENACH"
        '
        'mnuHREtapas
        '
        Me.mnuHREtapas.Image = CType(resources.GetObject("mnuHREtapas.Image"), System.Drawing.Image)
        Me.mnuHREtapas.Name = "mnuHREtapas"
        Me.mnuHREtapas.Size = New System.Drawing.Size(117, 22)
        Me.mnuHREtapas.Text = "Etapas..."
        '
        'mnuHProtocolo
        '
        Me.mnuHProtocolo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHPConsultas})
        Me.mnuHProtocolo.Name = "mnuHProtocolo"
        Me.mnuHProtocolo.Size = New System.Drawing.Size(324, 22)
        Me.mnuHProtocolo.Text = "Protocolo"
        '
        'mnuHPConsultas
        '
        Me.mnuHPConsultas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHPCImpedidos})
        Me.mnuHPConsultas.Name = "mnuHPConsultas"
        Me.mnuHPConsultas.Size = New System.Drawing.Size(126, 22)
        Me.mnuHPConsultas.Text = "Consultas"
        '
        'mnuHPCImpedidos
        '
        Me.mnuHPCImpedidos.Name = "mnuHPCImpedidos"
        Me.mnuHPCImpedidos.Size = New System.Drawing.Size(295, 22)
        Me.mnuHPCImpedidos.Text = "Protocolos Impedidos para Fragmentação"
        '
        'mnuSCA
        '
        Me.mnuSCA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuModSCACliente, Me.mnuModSCASetor, Me.mnuModSCACargo, Me.mnuModSCAUsuario, Me.mnuModSCAUsuarioBloqueado, Me.mnuModSCAClasse, Me.mnuModSCATexto, Me.mnuModSCATransacao, Me.mnuModSCAAuditoria})
        Me.mnuSCA.Image = CType(resources.GetObject("mnuSCA.Image"), System.Drawing.Image)
        Me.mnuSCA.Name = "mnuSCA"
        Me.mnuSCA.Size = New System.Drawing.Size(286, 22)
        Me.mnuSCA.Text = "SCA"
        '
        'mnuModSCACliente
        '
        Me.mnuModSCACliente.Enabled = False
        Me.mnuModSCACliente.Image = CType(resources.GetObject("mnuModSCACliente.Image"), System.Drawing.Image)
        Me.mnuModSCACliente.Name = "mnuModSCACliente"
        Me.mnuModSCACliente.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCACliente.Text = "Cliente..."
        Me.mnuModSCACliente.Visible = False
        '
        'mnuModSCASetor
        '
        Me.mnuModSCASetor.Enabled = False
        Me.mnuModSCASetor.Image = CType(resources.GetObject("mnuModSCASetor.Image"), System.Drawing.Image)
        Me.mnuModSCASetor.Name = "mnuModSCASetor"
        Me.mnuModSCASetor.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCASetor.Text = "Setor..."
        Me.mnuModSCASetor.Visible = False
        '
        'mnuModSCACargo
        '
        Me.mnuModSCACargo.Enabled = False
        Me.mnuModSCACargo.Image = CType(resources.GetObject("mnuModSCACargo.Image"), System.Drawing.Image)
        Me.mnuModSCACargo.Name = "mnuModSCACargo"
        Me.mnuModSCACargo.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCACargo.Text = "Cargo..."
        Me.mnuModSCACargo.Visible = False
        '
        'mnuModSCAUsuario
        '
        Me.mnuModSCAUsuario.Enabled = False
        Me.mnuModSCAUsuario.Image = CType(resources.GetObject("mnuModSCAUsuario.Image"), System.Drawing.Image)
        Me.mnuModSCAUsuario.Name = "mnuModSCAUsuario"
        Me.mnuModSCAUsuario.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCAUsuario.Text = "Usuário..."
        Me.mnuModSCAUsuario.Visible = False
        '
        'mnuModSCAUsuarioBloqueado
        '
        Me.mnuModSCAUsuarioBloqueado.Enabled = False
        Me.mnuModSCAUsuarioBloqueado.Image = CType(resources.GetObject("mnuModSCAUsuarioBloqueado.Image"), System.Drawing.Image)
        Me.mnuModSCAUsuarioBloqueado.Name = "mnuModSCAUsuarioBloqueado"
        Me.mnuModSCAUsuarioBloqueado.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCAUsuarioBloqueado.Text = "Usuário Bloqueado..."
        Me.mnuModSCAUsuarioBloqueado.Visible = False
        '
        'mnuModSCAClasse
        '
        Me.mnuModSCAClasse.Enabled = False
        Me.mnuModSCAClasse.Image = CType(resources.GetObject("mnuModSCAClasse.Image"), System.Drawing.Image)
        Me.mnuModSCAClasse.Name = "mnuModSCAClasse"
        Me.mnuModSCAClasse.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCAClasse.Text = "Classe..."
        Me.mnuModSCAClasse.Visible = False
        '
        'mnuModSCATexto
        '
        Me.mnuModSCATexto.Enabled = False
        Me.mnuModSCATexto.Image = CType(resources.GetObject("mnuModSCATexto.Image"), System.Drawing.Image)
        Me.mnuModSCATexto.Name = "mnuModSCATexto"
        Me.mnuModSCATexto.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCATexto.Text = "Texto..."
        Me.mnuModSCATexto.Visible = False
        '
        'mnuModSCATransacao
        '
        Me.mnuModSCATransacao.Enabled = False
        Me.mnuModSCATransacao.Image = CType(resources.GetObject("mnuModSCATransacao.Image"), System.Drawing.Image)
        Me.mnuModSCATransacao.Name = "mnuModSCATransacao"
        Me.mnuModSCATransacao.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCATransacao.Text = "Transação..."
        Me.mnuModSCATransacao.Visible = False
        '
        'mnuModSCAAuditoria
        '
        Me.mnuModSCAAuditoria.Enabled = False
        Me.mnuModSCAAuditoria.Image = CType(resources.GetObject("mnuModSCAAuditoria.Image"), System.Drawing.Image)
        Me.mnuModSCAAuditoria.Name = "mnuModSCAAuditoria"
        Me.mnuModSCAAuditoria.Size = New System.Drawing.Size(183, 22)
        Me.mnuModSCAAuditoria.Text = "Auditoria..."
        Me.mnuModSCAAuditoria.Visible = False
        '
        'mnuModVeiculos
        '
        Me.mnuModVeiculos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConsBaseRS, Me.mnuVCFurtos, Me.mnuModVeiHist, Me.mnuPesquisas})
        Me.mnuModVeiculos.Image = CType(resources.GetObject("mnuModVeiculos.Image"), System.Drawing.Image)
        Me.mnuModVeiculos.Name = "mnuModVeiculos"
        Me.mnuModVeiculos.Size = New System.Drawing.Size(286, 22)
        Me.mnuModVeiculos.Text = "Veículos"
        '
        'mnuConsBaseRS
        '
        Me.mnuConsBaseRS.Image = CType(resources.GetObject("mnuConsBaseRS.Image"), System.Drawing.Image)
        Me.mnuConsBaseRS.Name = "mnuConsBaseRS"
        Me.mnuConsBaseRS.Size = New System.Drawing.Size(195, 22)
        Me.mnuConsBaseRS.Text = "Consulta base estadual"
        '
        'mnuVCFurtos
        '
        Me.mnuVCFurtos.Image = CType(resources.GetObject("mnuVCFurtos.Image"), System.Drawing.Image)
        Me.mnuVCFurtos.Name = "mnuVCFurtos"
        Me.mnuVCFurtos.Size = New System.Drawing.Size(195, 22)
        Me.mnuVCFurtos.Text = "Ocorrências  " & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'mnuModVeiHist
        '
        Me.mnuModVeiHist.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCadeiaDominial, Me.mnuHistComVenda, Me.mnuRestricoes})
        Me.mnuModVeiHist.Name = "mnuModVeiHist"
        Me.mnuModVeiHist.Size = New System.Drawing.Size(195, 22)
        Me.mnuModVeiHist.Text = "Histórico "
        '
        'mnuCadeiaDominial
        '
        Me.mnuCadeiaDominial.Image = CType(resources.GetObject("mnuCadeiaDominial.Image"), System.Drawing.Image)
        Me.mnuCadeiaDominial.Name = "mnuCadeiaDominial"
        Me.mnuCadeiaDominial.Size = New System.Drawing.Size(202, 22)
        Me.mnuCadeiaDominial.Text = "Cadeia sucessória"
        '
        'mnuHistComVenda
        '
        Me.mnuHistComVenda.Image = CType(resources.GetObject("mnuHistComVenda.Image"), System.Drawing.Image)
        Me.mnuHistComVenda.Name = "mnuHistComVenda"
        Me.mnuHistComVenda.Size = New System.Drawing.Size(202, 22)
        Me.mnuHistComVenda.Text = "Comunicação de venda " & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'mnuRestricoes
        '
        Me.mnuRestricoes.Name = "mnuRestricoes"
        Me.mnuRestricoes.Size = New System.Drawing.Size(202, 22)
        Me.mnuRestricoes.Text = "Restrições"
        '
        'mnuPesquisas
        '
        Me.mnuPesquisas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPesqCadDom})
        Me.mnuPesquisas.Name = "mnuPesquisas"
        Me.mnuPesquisas.Size = New System.Drawing.Size(195, 22)
        Me.mnuPesquisas.Text = "Pesquisas"
        '
        'mnuPesqCadDom
        '
        Me.mnuPesqCadDom.Image = CType(resources.GetObject("mnuPesqCadDom.Image"), System.Drawing.Image)
        Me.mnuPesqCadDom.Name = "mnuPesqCadDom"
        Me.mnuPesqCadDom.Size = New System.Drawing.Size(177, 22)
        Me.mnuPesqCadDom.Text = "Cadeia Sucessória..."
        '
        'mnuModDepositos
        '
        Me.mnuModDepositos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCRDExtrato})
        Me.mnuModDepositos.Name = "mnuModDepositos"
        Me.mnuModDepositos.Size = New System.Drawing.Size(286, 22)
        Me.mnuModDepositos.Text = "Depósitos"
        '
        'mnuCRDExtrato
        '
        Me.mnuCRDExtrato.Name = "mnuCRDExtrato"
        Me.mnuCRDExtrato.Size = New System.Drawing.Size(181, 22)
        Me.mnuCRDExtrato.Text = "Extrato de Processos"
        '
        'mnuGFI
        '
        Me.mnuGFI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConsultaSEDEX})
        Me.mnuGFI.Image = CType(resources.GetObject("mnuGFI.Image"), System.Drawing.Image)
        Me.mnuGFI.Name = "mnuGFI"
        Me.mnuGFI.Size = New System.Drawing.Size(286, 22)
        Me.mnuGFI.Text = "Financeiro"
        '
        'mnuConsultaSEDEX
        '
        Me.mnuConsultaSEDEX.Name = "mnuConsultaSEDEX"
        Me.mnuConsultaSEDEX.Size = New System.Drawing.Size(225, 22)
        Me.mnuConsultaSEDEX.Text = "Postagens para Faturamento"
        '
        'mnuAifSel
        '
        Me.mnuAifSel.Image = CType(resources.GetObject("mnuAifSel.Image"), System.Drawing.Image)
        Me.mnuAifSel.Name = "mnuAifSel"
        Me.mnuAifSel.Size = New System.Drawing.Size(286, 22)
        Me.mnuAifSel.Text = "Autos de Infração"
        '
        'mnuGPDDiligImpDoctosGPN
        '
        Me.mnuGPDDiligImpDoctosGPN.Image = CType(resources.GetObject("mnuGPDDiligImpDoctosGPN.Image"), System.Drawing.Image)
        Me.mnuGPDDiligImpDoctosGPN.Name = "mnuGPDDiligImpDoctosGPN"
        Me.mnuGPDDiligImpDoctosGPN.Size = New System.Drawing.Size(286, 22)
        Me.mnuGPDDiligImpDoctosGPN.Text = "Impressão de Documentos da Diligência"
        '
        'mnuREN
        '
        Me.mnuREN.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRENConsultas, Me.mnuRENAVAMTab, Me.mnuRENCfgCon, Me.mnuRENAudHistAtuTab})
        Me.mnuREN.Name = "mnuREN"
        Me.mnuREN.Size = New System.Drawing.Size(286, 22)
        Me.mnuREN.Text = "RENAVAM/RENAINF/INFRAEST"
        '
        'mnuRENConsultas
        '
        Me.mnuRENConsultas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBINConsInfBaseINFRAEST, Me.mnuRENBaseRenainf, Me.mnuBaseRENAVAM, Me.mnuBaseOutraUF, Me.ToolStripSeparator1, Me.mnuRENLogCon, Me.mnuRENLnkCon, Me.mnuRENLogSeqCon, Me.ToolStripSeparator2, Me.mnuRENTraRec, Me.mnuRENSITTraRec, Me.mnuRENSITTraEnv})
        Me.mnuRENConsultas.Name = "mnuRENConsultas"
        Me.mnuRENConsultas.Size = New System.Drawing.Size(265, 22)
        Me.mnuRENConsultas.Text = "Consultas"
        '
        'mnuBINConsInfBaseINFRAEST
        '
        Me.mnuBINConsInfBaseINFRAEST.Image = CType(resources.GetObject("mnuBINConsInfBaseINFRAEST.Image"), System.Drawing.Image)
        Me.mnuBINConsInfBaseINFRAEST.Name = "mnuBINConsInfBaseINFRAEST"
        Me.mnuBINConsInfBaseINFRAEST.Size = New System.Drawing.Size(229, 22)
        Me.mnuBINConsInfBaseINFRAEST.Text = "Infrações na Base INFRAEST..."
        '
        'mnuRENBaseRenainf
        '
        Me.mnuRENBaseRenainf.Image = CType(resources.GetObject("mnuRENBaseRenainf.Image"), System.Drawing.Image)
        Me.mnuRENBaseRenainf.Name = "mnuRENBaseRenainf"
        Me.mnuRENBaseRenainf.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENBaseRenainf.Text = "Base RENAINF (BINIT)..."
        '
        'mnuBaseRENAVAM
        '
        Me.mnuBaseRENAVAM.Image = CType(resources.GetObject("mnuBaseRENAVAM.Image"), System.Drawing.Image)
        Me.mnuBaseRENAVAM.Name = "mnuBaseRENAVAM"
        Me.mnuBaseRENAVAM.Size = New System.Drawing.Size(229, 22)
        Me.mnuBaseRENAVAM.Text = "Base RENAVAM (BIN)..."
        '
        'mnuBaseOutraUF
        '
        Me.mnuBaseOutraUF.Image = CType(resources.GetObject("mnuBaseOutraUF.Image"), System.Drawing.Image)
        Me.mnuBaseOutraUF.Name = "mnuBaseOutraUF"
        Me.mnuBaseOutraUF.Size = New System.Drawing.Size(229, 22)
        Me.mnuBaseOutraUF.Text = "Base Estadual de Outra UF..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(226, 6)
        '
        'mnuRENLogCon
        '
        Me.mnuRENLogCon.Image = CType(resources.GetObject("mnuRENLogCon.Image"), System.Drawing.Image)
        Me.mnuRENLogCon.Name = "mnuRENLogCon"
        Me.mnuRENLogCon.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENLogCon.Text = "LOG de Transações..."
        '
        'mnuRENLnkCon
        '
        Me.mnuRENLnkCon.Image = CType(resources.GetObject("mnuRENLnkCon.Image"), System.Drawing.Image)
        Me.mnuRENLnkCon.Name = "mnuRENLnkCon"
        Me.mnuRENLnkCon.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENLnkCon.Text = "LOG da Conexão..."
        '
        'mnuRENLogSeqCon
        '
        Me.mnuRENLogSeqCon.Image = CType(resources.GetObject("mnuRENLogSeqCon.Image"), System.Drawing.Image)
        Me.mnuRENLogSeqCon.Name = "mnuRENLogSeqCon"
        Me.mnuRENLogSeqCon.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENLogSeqCon.Text = "Sequenciais Utilizados..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(226, 6)
        '
        'mnuRENTraRec
        '
        Me.mnuRENTraRec.Name = "mnuRENTraRec"
        Me.mnuRENTraRec.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENTraRec.Text = "VEI - Transações Recebidas..."
        '
        'mnuRENSITTraRec
        '
        Me.mnuRENSITTraRec.Name = "mnuRENSITTraRec"
        Me.mnuRENSITTraRec.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENSITTraRec.Text = "SIT - Transações Recebidas..."
        '
        'mnuRENSITTraEnv
        '
        Me.mnuRENSITTraEnv.Name = "mnuRENSITTraEnv"
        Me.mnuRENSITTraEnv.Size = New System.Drawing.Size(229, 22)
        Me.mnuRENSITTraEnv.Text = "SIT - Transações Enviadas..."
        '
        'mnuRENAVAMTab
        '
        Me.mnuRENAVAMTab.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRENTabEstInt, Me.mnuRENTabErr, Me.mnuGDDTabMunBIN, Me.mnuRENTabNRT, Me.mnuRENTabSis, Me.mnuRENTabTra})
        Me.mnuRENAVAMTab.Name = "mnuRENAVAMTab"
        Me.mnuRENAVAMTab.Size = New System.Drawing.Size(265, 22)
        Me.mnuRENAVAMTab.Text = "Tabelas"
        '
        'mnuRENTabEstInt
        '
        Me.mnuRENTabEstInt.Image = CType(resources.GetObject("mnuRENTabEstInt.Image"), System.Drawing.Image)
        Me.mnuRENTabEstInt.Name = "mnuRENTabEstInt"
        Me.mnuRENTabEstInt.Size = New System.Drawing.Size(216, 22)
        Me.mnuRENTabEstInt.Text = "Estados Integrados..."
        '
        'mnuRENTabErr
        '
        Me.mnuRENTabErr.Image = CType(resources.GetObject("mnuRENTabErr.Image"), System.Drawing.Image)
        Me.mnuRENTabErr.Name = "mnuRENTabErr"
        Me.mnuRENTabErr.Size = New System.Drawing.Size(216, 22)
        Me.mnuRENTabErr.Text = "Mensagens de Erro..."
        '
        'mnuGDDTabMunBIN
        '
        Me.mnuGDDTabMunBIN.Name = "mnuGDDTabMunBIN"
        Me.mnuGDDTabMunBIN.Size = New System.Drawing.Size(216, 22)
        Me.mnuGDDTabMunBIN.Text = "Municípios no RENAVAM..."
        '
        'mnuRENTabNRT
        '
        Me.mnuRENTabNRT.Image = CType(resources.GetObject("mnuRENTabNRT.Image"), System.Drawing.Image)
        Me.mnuRENTabNRT.Name = "mnuRENTabNRT"
        Me.mnuRENTabNRT.Size = New System.Drawing.Size(216, 22)
        Me.mnuRENTabNRT.Text = "Nodos de Roteamento..."
        '
        'mnuRENTabSis
        '
        Me.mnuRENTabSis.Image = CType(resources.GetObject("mnuRENTabSis.Image"), System.Drawing.Image)
        Me.mnuRENTabSis.Name = "mnuRENTabSis"
        Me.mnuRENTabSis.Size = New System.Drawing.Size(216, 22)
        Me.mnuRENTabSis.Text = "Sistemas..."
        '
        'mnuRENTabTra
        '
        Me.mnuRENTabTra.Image = CType(resources.GetObject("mnuRENTabTra.Image"), System.Drawing.Image)
        Me.mnuRENTabTra.Name = "mnuRENTabTra"
        Me.mnuRENTabTra.Size = New System.Drawing.Size(216, 22)
        Me.mnuRENTabTra.Text = "Transações..."
        '
        'mnuRENCfgCon
        '
        Me.mnuRENCfgCon.Name = "mnuRENCfgCon"
        Me.mnuRENCfgCon.Size = New System.Drawing.Size(265, 22)
        Me.mnuRENCfgCon.Text = "Configuração..."
        '
        'mnuRENAudHistAtuTab
        '
        Me.mnuRENAudHistAtuTab.Name = "mnuRENAudHistAtuTab"
        Me.mnuRENAudHistAtuTab.Size = New System.Drawing.Size(265, 22)
        Me.mnuRENAudHistAtuTab.Text = "Histórico de atualização de tabelas..."
        '
        'mnuModGPDDefRec
        '
        Me.mnuModGPDDefRec.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGPDEstatReqDiligAtend, Me.mnuGPDEstatReqRecebExec})
        Me.mnuModGPDDefRec.Name = "mnuModGPDDefRec"
        Me.mnuModGPDDefRec.Size = New System.Drawing.Size(286, 22)
        Me.mnuModGPDDefRec.Text = "Relatório Defesa/Recurso"
        '
        'mnuGPDEstatReqDiligAtend
        '
        Me.mnuGPDEstatReqDiligAtend.Name = "mnuGPDEstatReqDiligAtend"
        Me.mnuGPDEstatReqDiligAtend.Size = New System.Drawing.Size(285, 22)
        Me.mnuGPDEstatReqDiligAtend.Text = "Estatística Req. com &Diligência Atendida"
        '
        'mnuGPDEstatReqRecebExec
        '
        Me.mnuGPDEstatReqRecebExec.Name = "mnuGPDEstatReqRecebExec"
        Me.mnuGPDEstatReqRecebExec.Size = New System.Drawing.Size(285, 22)
        Me.mnuGPDEstatReqRecebExec.Text = "Estatística Req. &Receb. x Executados"
        '
        'mnuTeltalix
        '
        Me.mnuTeltalix.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuManutencao, Me.mnuCancelaRecolhimentoCNH, Me.mnuExecutarEvento, Me.mnuFaixaSedex, Me.mnuGeraRequerimentoProcMig, Me.mnuInstrucaoAutomatica, Me.mnuReprocessaArqCorreio, Me.mnuSolicitarEventoAutomatico, Me.mnuTestarConsultaAR, Me.mnuTesteRecolhimento, Me.mnuValidaInfracao, Me.mnuTestaRest})
        Me.mnuTeltalix.Name = "mnuTeltalix"
        Me.mnuTeltalix.Size = New System.Drawing.Size(77, 20)
        Me.mnuTeltalix.Text = "TELTALIX"
        '
        'mnuManutencao
        '
        Me.mnuManutencao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuManutAndamentosProcesso, Me.mnuManutCumprimentoCondutor, Me.mnuManutCumprimentoProcesso})
        Me.mnuManutencao.Name = "mnuManutencao"
        Me.mnuManutencao.Size = New System.Drawing.Size(274, 22)
        Me.mnuManutencao.Text = "Manutenção"
        '
        'mnuManutAndamentosProcesso
        '
        Me.mnuManutAndamentosProcesso.Name = "mnuManutAndamentosProcesso"
        Me.mnuManutAndamentosProcesso.Size = New System.Drawing.Size(209, 22)
        Me.mnuManutAndamentosProcesso.Text = "Andamentos do Processo"
        '
        'mnuManutCumprimentoCondutor
        '
        Me.mnuManutCumprimentoCondutor.Name = "mnuManutCumprimentoCondutor"
        Me.mnuManutCumprimentoCondutor.Size = New System.Drawing.Size(209, 22)
        Me.mnuManutCumprimentoCondutor.Text = "Cumprimento Condutor"
        '
        'mnuManutCumprimentoProcesso
        '
        Me.mnuManutCumprimentoProcesso.Name = "mnuManutCumprimentoProcesso"
        Me.mnuManutCumprimentoProcesso.Size = New System.Drawing.Size(209, 22)
        Me.mnuManutCumprimentoProcesso.Text = "Cumprimento Processo"
        '
        'mnuCancelaRecolhimentoCNH
        '
        Me.mnuCancelaRecolhimentoCNH.Name = "mnuCancelaRecolhimentoCNH"
        Me.mnuCancelaRecolhimentoCNH.Size = New System.Drawing.Size(274, 22)
        Me.mnuCancelaRecolhimentoCNH.Text = "Cancela Recolhimento CNH"
        '
        'mnuExecutarEvento
        '
        Me.mnuExecutarEvento.Name = "mnuExecutarEvento"
        Me.mnuExecutarEvento.Size = New System.Drawing.Size(274, 22)
        Me.mnuExecutarEvento.Text = "Executar Evento..."
        '
        'mnuFaixaSedex
        '
        Me.mnuFaixaSedex.Name = "mnuFaixaSedex"
        Me.mnuFaixaSedex.Size = New System.Drawing.Size(274, 22)
        Me.mnuFaixaSedex.Text = "Faixa Sedex"
        '
        'mnuGeraRequerimentoProcMig
        '
        Me.mnuGeraRequerimentoProcMig.Name = "mnuGeraRequerimentoProcMig"
        Me.mnuGeraRequerimentoProcMig.Size = New System.Drawing.Size(274, 22)
        Me.mnuGeraRequerimentoProcMig.Text = "Gera Requerimento Processo Migrado"
        '
        'mnuInstrucaoAutomatica
        '
        Me.mnuInstrucaoAutomatica.Name = "mnuInstrucaoAutomatica"
        Me.mnuInstrucaoAutomatica.Size = New System.Drawing.Size(274, 22)
        Me.mnuInstrucaoAutomatica.Text = "Instrução Automática"
        '
        'mnuReprocessaArqCorreio
        '
        Me.mnuReprocessaArqCorreio.Name = "mnuReprocessaArqCorreio"
        Me.mnuReprocessaArqCorreio.Size = New System.Drawing.Size(274, 22)
        Me.mnuReprocessaArqCorreio.Text = "Reprocessa Arquivo Correios"
        '
        'mnuSolicitarEventoAutomatico
        '
        Me.mnuSolicitarEventoAutomatico.Name = "mnuSolicitarEventoAutomatico"
        Me.mnuSolicitarEventoAutomatico.Size = New System.Drawing.Size(274, 22)
        Me.mnuSolicitarEventoAutomatico.Text = "Solicitar Evento Automático..."
        '
        'mnuTestarConsultaAR
        '
        Me.mnuTestarConsultaAR.Name = "mnuTestarConsultaAR"
        Me.mnuTestarConsultaAR.Size = New System.Drawing.Size(274, 22)
        Me.mnuTestarConsultaAR.Text = "Testar Consulta AR"
        '
        'mnuTesteRecolhimento
        '
        Me.mnuTesteRecolhimento.Name = "mnuTesteRecolhimento"
        Me.mnuTesteRecolhimento.Size = New System.Drawing.Size(274, 22)
        Me.mnuTesteRecolhimento.Text = "Teste Recolhimento"
        '
        'mnuValidaInfracao
        '
        Me.mnuValidaInfracao.Name = "mnuValidaInfracao"
        Me.mnuValidaInfracao.Size = New System.Drawing.Size(274, 22)
        Me.mnuValidaInfracao.Text = "Validação de Infrações"
        '
        'mnuOficioTab
        '
        Me.mnuOficioTab.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOficio})
        Me.mnuOficioTab.Name = "mnuOficioTab"
        Me.mnuOficioTab.Size = New System.Drawing.Size(51, 20)
        Me.mnuOficioTab.Text = "Ofício"
        '
        'mnuOficio
        '
        Me.mnuOficio.Image = CType(resources.GetObject("mnuOficio.Image"), System.Drawing.Image)
        Me.mnuOficio.Name = "mnuOficio"
        Me.mnuOficio.Size = New System.Drawing.Size(106, 22)
        Me.mnuOficio.Text = "Ofício"
        '
        'picLogoGPN
        '
        Me.picLogoGPN.BackColor = System.Drawing.Color.Transparent
        Me.picLogoGPN.Image = CType(resources.GetObject("picLogoGPN.Image"), System.Drawing.Image)
        Me.picLogoGPN.Location = New System.Drawing.Point(306, 204)
        Me.picLogoGPN.Name = "picLogoGPN"
        Me.picLogoGPN.Size = New System.Drawing.Size(97, 98)
        Me.picLogoGPN.TabIndex = 20
        Me.picLogoGPN.TabStop = False
        Me.picLogoGPN.Visible = False
        '
        'mnuTestaRest
        '
        Me.mnuTestaRest.Name = "mnuTestaRest"
        Me.mnuTestaRest.Size = New System.Drawing.Size(274, 22)
        Me.mnuTestaRest.Text = "Testa Rest"
        '
        'mdiPRP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 453)
        Me.Controls.Add(Me.picLogoGPN)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mdiPRP"
        Me.OpcoesMenuAplicacao = Me.MenuStrip1
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.PictureSplash, 0)
        Me.Controls.SetChildIndex(Me.MenuStrip1, 0)
        Me.Controls.SetChildIndex(Me.picLogoGPN, 0)
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picLogoGPN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
