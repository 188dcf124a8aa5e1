Imports ZALVORO
Imports ZALVORO.Enums
Imports ZALVORO.GpnProcessoPenalidadeWS

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

#Region " Eventos do formulário e da lista "

    ''' <summary>
    ''' The case-code field gets the focus the first time the form is activated.
    ''' </summary>
    Private Sub frmPesquisaPenalidade_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            If Not mFocoCod Then
                mFocoCod = True
                If tabCriterios IsNot Nothing AndAlso tabCriterios.SelectedIndex = 0 Then cmbCodProcPen.Focus()
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboTPP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTPP.SelectedIndexChanged
        Try
            AjustaControlesOrigem()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        Try
            If Not mbPesquisando Then HabilitaBotoes()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The actions of the list's menu on the selected case. After an action that changes the case,
    ''' its row is read again.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            If texto = "btnRodape" Then
                Localizar(True)
                Return
            End If

            Dim oProcesso As pesquisaProcessoED = TryCast(prLista.ItemEDSelecionado, pesquisaProcessoED)
            If oProcesso Is Nothing Then Return

            Select Case texto
                Case "btnHistorico"
                    goGeral.ShowForm(New frmHistoricoPenalidade(oProcesso))
                Case "btnConsultaProcesso"
                    goGeral.ShowForm(New frmDetalhesProcesso(oProcesso))

                Case "btnEmissao"
                    EmitirNotificacaoPessoal(enTipoEmissaoNotificacaoPessoal.EMISSAO)
                Case "btn2ViaInstauracao"
                    EmitirNotificacaoPessoal(enTipoEmissaoNotificacaoPessoal.SEGUNDA_VIA_INSTAURACAO)
                Case "btn2ViaImposicao"
                    EmitirNotificacaoPessoal(enTipoEmissaoNotificacaoPessoal.SEGUNDA_VIA_IMPOSICAO)

                Case "btnTermoCienciaEmi"
                    EmitirTermoCiencia(enEmissao.EMISSAO)
                Case "btnTermoCienciaReemi"
                    EmitirTermoCiencia(enEmissao.REEMISSAO)
                Case "btnTermoCienciaCancela"
                    If (New frmObsTermoCiencia).CarregarForm(oProcesso, "C", enEmissao.CANCELAR) Then AtualizaRegistroLinhaSelecionada()

                Case "btnEmissaoReqAntecipacao"
                    EmitirRequerimentoAntecipado(enTipoEmissaoRequerimentoAntecipacao.EMISSAO)
                Case "btnReqAntecipacao2Jari"
                    EmitirRequerimentoAntecipado(enTipoEmissaoRequerimentoAntecipacao.SEGUNDA_VIA_JARI)
                Case "btnReqAntecipacao2CETRAN"
                    EmitirRequerimentoAntecipado(enTipoEmissaoRequerimentoAntecipacao.SEGUNDA_VIA_CETRAN)

                Case "btnVerificarProntuario"
                    VerificarProntuario(oProcesso.codProcessoPenalidade)

                Case "btnCancJulg"
                    If (New frmCancelarJulgamento).CarregaForm(frmCancelarJulgamento.enumTela.enTelaCancelaJulg, oProcesso) Then AtualizaRegistroLinhaSelecionada()
                Case "btnCancJulgRevelia"
                    If (New frmCancelarJulgamento).CarregaForm(frmCancelarJulgamento.enumTela.enTelaCancelaJulgRevelia, oProcesso) Then AtualizaRegistroLinhaSelecionada()
                Case "btnEditarJulg"
                    Dim oJulgamento As New GpnJulgamentoWS.julgamentoED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True}
                    If (New frmSelMotAltJulg).CarregaForm(oJulgamento) Then ExecutarJulgamento(oProcesso)
                Case "btnExecutarJulg", "btnReveliaJulg", "btnConfDefer", "btnDetalhesJulg"
                    ExecutarJulgamento(oProcesso)

                Case "btnCancelarProc"
                    If (New frmCancelarProcessoPenalidadeManual).CarregaForm(oProcesso) Then AtualizaRegistroLinhaSelecionada()

                Case "btnLibCumprPena"
                    If (New frmLiberarCumprimentoPena).CarregarForm(oProcesso, "LIB") Then AtualizaRegistroLinhaSelecionada()
                Case "btnAntCumprPena"
                    If (New frmLiberarCumprimentoPena).CarregarForm(oProcesso, "ANT") Then AtualizaRegistroLinhaSelecionada()

                Case "btnNotEditalInstauracao", "btnNotEditalImposicao", "btnNotEditalJARI", "btnNotEditalCETRAN", "btnNotEditalComCump"
                    If moNotEdital.ContainsKey(texto) Then AbrirDocumentoArmazenado(CInt(moNotEdital(texto)))

                Case "btnInformacoesMedicas"
                    If goGeral.PegaAutoModulo("PRAGIDEXAME") IsNot Nothing Then
                        goGeral.PegaAutoModulo("PRAGIDEXAME").CEspecifica.fSHOWInformacoesMedicas(oProcesso.codIndiv, 0, oProcesso.nomeIndividuo)
                    Else
                        goGeral.FunGen.Aviso("Automodulo PRAGIDEXAME não carregado.", Nothing)
                    End If

                Case "btnEmailOrgao", "btnEmailCFC"
                    ' The letters' module writes and sends the e-mail of the case.
                    If goGeral.PegaAutoModulo("PRAGPNOFI") IsNot Nothing Then
                        goGeral.PegaAutoModulo("PRAGPNOFI").CEspecifica.fCarregaEmail(IIf(texto = "btnEmailCFC", "CFC", "ORGAOORIGEM"), oProcesso)
                    Else
                        goGeral.FunGen.Aviso("Módulo PRAGPNOFI não carregado!", Nothing)
                    End If
            End Select
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Suporte "

    ''' <summary>
    ''' Judges the defence or appeal of the case: its GPD request, in the instance of the case's
    ''' current stage (4 JARI, 5 CETRAN).
    ''' </summary>
    Private Sub ExecutarJulgamento(ByVal oProcesso As pesquisaProcessoED)
        If goGPDLib Is Nothing Then
            goGeral.FunGen.Aviso("Módulo PRGPDLIB não carregado!", Nothing)
            Return
        End If
        Dim iCodServ As Integer = goGPDLib.BuscaCodServico(oProcesso.tipoServicoGpd)
        If (New frmExecRecurso).CarregaForm(oProcesso.nroRequerimentoGpd, iCodServ, IIf(oProcesso.codEtapaAtual = 5, 2, 1), oProcesso) Then AtualizaRegistroLinhaSelecionada()
    End Sub

    ''' <summary>
    ''' Lists the cases of driver codIndiv, whose name the driver field shows.
    ''' </summary>
    Private Sub LocalizarCond(ByVal codIndiv As Integer)
        Try
            txtCodutor.Tag = codIndiv
            If moCondutor IsNot Nothing Then txtCodutor.Text = moCondutor.nome

            mbPesquisando = True
            Me.Cursor = Cursors.WaitCursor
            prLista.LimpaLista()
            Using oServico As New GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                CGpnGen.gSubSetaDadosSessao(oServico)
                Dim oPesquisa As New processoPenalidadePesquisaED With {.codIndivKgid251 = codIndiv, .codIndivKgid251Specified = True,
                                                                      .abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_CONDUTOR, .abaPesquisaSpecified = True}
                Dim oResultado As processoPenalidadePesquisaED = oServico.pesquisaProcessoPorCondutor(oPesquisa, New GpnProcessoPenalidadeWS.propriedadesLista)
                If oResultado IsNot Nothing AndAlso oResultado.pesquisaProcessoLista IsNot Nothing AndAlso oResultado.pesquisaProcessoLista.Length > 0 Then
                    prLista.AddElemento(oResultado.pesquisaProcessoLista, True)
                    prLista.AjustaColunas()
                ElseIf Not mbForcarAbertura Then
                    goGeral.FunGen.Aviso("Nenhum processo encontrado.", Nothing)
                End If
            End Using
            prLista.BotaoRodapeEnable = False
            mbPesquisando = False
            Me.Cursor = Cursors.Default
            HabilitaBotoes()
        Catch ex As Exception
            mbPesquisando = False
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The items of the list's menu act on the selected case: each is enabled only while a case
    ''' is selected. The sub-items the service decides on are set when their menu opens
    ''' (prLista_AntesAbrirSubMenu); those this screen has no action for stay disabled.
    ''' </summary>
    Private Sub HabilitaBotoes()
        Dim bSelecionado As Boolean = TypeOf prLista.ItemEDSelecionado Is pesquisaProcessoED
        For Each sItem As String In New String() {"btnHistorico", "btnEmiNotPessoal", "btnJulgamento", "btnPenalidade", "btnConsultaProcesso",
                                                  "btnBeneficioPrevidenciario", "btnInformacoesMedicas", "btnVerificarProntuario", "btnEmailOrgao",
                                                  "btnEmailCFC", "btnCancelarProc", "btnReqAntecipado", "btnNotEdital", "btnCumprimentoPena",
                                                  "btnLibCumprPena", "btnAntCumprPena", "btnTermoCiencia"}
            prLista.ItemMenu(sItem).Enabled = bSelecionado
        Next
        For Each sItem As String In New String() {"btnEncerra", "btnReativar", "btnRequerimento", "btnNotificacaoPostal", "btnEmissaoCertifReab", "btnDocumento"}
            prLista.ItemMenu(sItem).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Each item is offered only with the permission its action asks: listing cases (GPN
    ''' PROCESSO L), and for some items their own.
    ''' </summary>
    Private Sub AjustaPermissoesBotoes()
        Dim bProcesso As Boolean = goGeral.PossuiPerm("GPN", "PROCESSO", "L")
        For Each oItem As JalsaRia.CItemMenu In New JalsaRia.CItemMenu() {prLista.ItemMenu("btnHistorico"), prLista.ItemMenu("btnEmiNotPessoal"),
                                                                            prLista.ItemMenu("btnJulgamento"), prLista.ItemMenu("btnPenalidade"),
                                                                            prLista.ItemMenu("btnCancelarProc"), prLista.ItemMenu("btnReqAntecipado"),
                                                                            prLista.ItemMenu("btnNotEdital"), prLista.ItemMenu("btnTermoCiencia")}
            oItem.TemPermissao = bProcesso
        Next
        prLista.ItemMenu("btnCumprimentoPena").TemPermissao = bProcesso AndAlso goGeral.PossuiPerm("GPN", "CUMPRI-CONDUTOR", "L")
        prLista.ItemMenu("btnVerificarProntuario").TemPermissao = goGeral.PossuiPerm("GPN", "PROCESSO", "ECF")
        prLista.ItemMenu("btnInformacoesMedicas").TemPermissao = goGeral.PossuiPerm("GID", "INF-MED", "C")
        prLista.ItemMenu("btnEmailOrgao").TemPermissao = goGeral.PossuiPerm("GPN", "OFICIO", "I")
        prLista.ItemMenu("btnEmailCFC").TemPermissao = goGeral.PossuiPerm("GPN", "OFICIO", "I")
    End Sub

    ''' <summary>
    ''' An operator of the state's attorney office (sector PGE) only consults: history and details.
    ''' </summary>
    Private Sub AjustaTelaPGE()
        If Not String.Equals(CStr(goGeral.MTM.Setor), "PGE", StringComparison.OrdinalIgnoreCase) Then Return
        For Each sItem As String In New String() {"btnEmiNotPessoal", "btnJulgamento", "btnEncerra", "btnReativar", "btnCancelarProc", "btnReqAntecipado",
                                                  "btnRequerimento", "btnNotificacaoPostal", "btnCumprimentoPena", "btnEmissaoCertifReab",
                                                  "btnTermoCiencia", "btnBeneficioPrevidenciario"}
            prLista.ItemMenu(sItem).TemPermissao = False
        Next
    End Sub

    ''' <summary>
    ''' The origin of the administrative measure is a criterion of case type 13 only: shown then
    ''' (filled on first use) and hidden and cleared for any other type.
    ''' </summary>
    Private Sub AjustaControlesOrigem()
        If cboTPP.SelectedIndex > 0 AndAlso cboTPP.Value = 13 Then
            If cboOrigem.ItensCount = 0 Then CGpnGen.goMontaCombo.MontaComboOrigem(cboOrigem, True, True, False)
            cboOrigem.Visible = True
            cboOrigem.Enabled = True
        Else
            cboOrigem.SelectedIndex = -1
            cboOrigem.Visible = False
            cboOrigem.Enabled = False
        End If
    End Sub

#End Region

End Class
