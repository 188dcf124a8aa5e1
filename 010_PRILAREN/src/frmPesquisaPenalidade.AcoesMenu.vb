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
    ''' The actions of the list's menu: Novo registers a case by hand; every other item acts on the
    ''' selected case, whose row is read again after an action that changes it.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Select Case texto
                Case "btnRodape"
                    Localizar(True)
                    Return
                Case "btnNovo"
                    NovoProcessoManual()
                    Return
            End Select

            Dim oProcesso As pesquisaProcessoED = TryCast(prLista.ItemEDSelecionado, pesquisaProcessoED)
            If oProcesso Is Nothing Then Return

            Select Case texto
                Case "btnHistorico"
                    goGeral.ShowForm(New frmHistoricoPenalidade(oProcesso))
                Case "btnDetalhes"
                    goGeral.ShowForm(New frmDetalhesProcesso(oProcesso))
                Case "btnEditar"
                    EditarProcessoManual(oProcesso)
                Case "btnConsultaProcesso"
                    Dim oPenalidade As New frmPenalidade
                    oPenalidade.CarregaForm(oProcesso, True)
                Case "btnDocumento"
                    Dim oDocumentos As New frmListaDocumentos
                    oDocumentos.CarregaForm(oProcesso)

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
                Case "btnExecutarJulg"
                    ExecutarJulgamento(oProcesso, Nothing)
                Case "btnEditarJulg"
                    ' The motive chosen goes with the case's active judgment to its alteration.
                    Dim oJulgamento As GpnJulgamentoWS.julgamentoED = If(JulgamentoAtivo(oProcesso), New GpnJulgamentoWS.julgamentoED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True})
                    If (New frmSelMotAltJulg).CarregaForm(oJulgamento) Then ExecutarJulgamento(oProcesso, oJulgamento)
                Case "btnReveliaJulg", "btnConfDefer", "btnJulgImpRel"
                    ExecutaJulgamento(oProcesso, texto)
                Case "btnDetalhesJulg"
                    DetalharJulgamento(oProcesso)

                Case "btnCancelarProc"
                    If (New frmCancelarProcessoPenalidadeManual).CarregaForm(oProcesso) Then AtualizaRegistroLinhaSelecionada()
                Case "btnEncerrar"
                    Dim oPainel As New ucEncerramentoProcesso(Nothing)
                    Dim oDialogo As New frmPainelProcesso
                    oDialogo.CarregaForm("Encerrar Processo " & oProcesso.codigoProcessoFormatado, oPainel,
                        Function()
                            Dim oEncerramento As GpnEventoWS.encerramentoProcessoPenalidadeED = oPainel.RecuperarEncerramento(oProcesso.codProcessoPenalidade)
                            If oEncerramento Is Nothing Then Return False
                            ExecutaEvento(oProcesso, GpnEventoWS.codigoEventoEnum.ENCERRAMENTO_MANUAL_DE_PROCESSO, oEncerramento.observacao, oEncerramento)
                            Return True
                        End Function)

                Case "btnEncRecDefesa"
                    EncaminharRequerimento(oProcesso, enCodEvento.PROTOCOLO_DEFESA, "Defesa")
                Case "btnEncRecRecurso1"
                    EncaminharRequerimento(oProcesso, enCodEvento.PROTOCOLO_RECURSO_JARI, "Recurso 1ª Instância")
                Case "btnEncRecRecurso2"
                    EncaminharRequerimento(oProcesso, enCodEvento.PROTOCOLO_RECURSO_CETRAN, "Recurso 2ª Instância")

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

                Case Else
                    ' An item that records an event of the case (moEventos): a cancellation asks its
                    ' motive, the others a confirmation.
                    If moEventos.ContainsKey(texto) Then
                        If texto.Contains("Cancela") Then
                            Dim sMotivo As String = (New frmObsCancelaNotificacao).CarregaForm()
                            If sMotivo <> "" Then ExecutaEvento(oProcesso, moEventos(texto), sMotivo, Nothing)
                        ElseIf MsgBox(TituloItem(texto) & ": confirma para o processo " & oProcesso.codigoProcessoFormatado & "?", vbDefaultButton2 Or vbYesNo Or vbQuestion) = vbYes Then
                            ExecutaEvento(oProcesso, moEventos(texto), "", Nothing)
                        End If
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
    ''' current stage (4 JARI, 5 CETRAN). With oJulgamento (Editar: it carries the motive chosen)
    ''' the judgment is altered instead.
    ''' </summary>
    Private Sub ExecutarJulgamento(ByVal oProcesso As pesquisaProcessoED, ByVal oJulgamento As GpnJulgamentoWS.julgamentoED)
        If goGPDLib Is Nothing Then
            goGeral.FunGen.Aviso("Módulo PRGPDLIB não carregado!", Nothing)
            Return
        End If
        Dim iCodServ As Integer = goGPDLib.BuscaCodServico(oProcesso.tipoServicoGpd)
        If (New frmExecRecurso).CarregaForm(oProcesso.nroRequerimentoGpd, iCodServ, IIf(oProcesso.codEtapaAtual = enCodEtapa.RECURSO_CETRAN, 2, 1), oProcesso, oJulgamento) Then AtualizaRegistroLinhaSelecionada()
    End Sub

    ''' <summary>
    ''' The judgment's actions the judgments' service carries out by itself, once confirmed: the
    ''' judgment by default of a defence (Revelia), the confirmation of a granted one (Confirma
    ''' Deferimento), and the judgment's report (Imprimir Relatório Julgamento: the service makes
    ''' it a document of the case, which the case's documents then list). Each acts on the case's
    ''' active judgment, or, with none, on a new one of the case.
    ''' </summary>
    Private Sub ExecutaJulgamento(ByVal oProcesso As pesquisaProcessoED, ByVal sItem As String)
        If MsgBox(TituloItem(sItem) & ": confirma para o processo " & oProcesso.codigoProcessoFormatado & "?", vbDefaultButton2 Or vbYesNo Or vbQuestion) <> vbYes Then Return
        Dim oJulgamento As GpnJulgamentoWS.julgamentoED = If(JulgamentoAtivo(oProcesso), New GpnJulgamentoWS.julgamentoED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True})
        oJulgamento.processoPenalidadeED = New GpnJulgamentoWS.processoPenalidadeED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True}
        Me.Cursor = Cursors.WaitCursor
        Using oServico As New GpnJulgamentoWS.GpnJulgamentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnJulgamento"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Select Case sItem
                Case "btnReveliaJulg"
                    oServico.executaJulgamentoReveliaManual(oJulgamento)
                Case "btnConfDefer"
                    oServico.confirmaDeferimento(oJulgamento)
                Case "btnJulgImpRel"
                    oServico.geraDocJulgamento(oJulgamento)
            End Select
        End Using
        Me.Cursor = Cursors.Default
        goGeral.FunGen.Aviso("Operação realizada com sucesso.", Nothing)
        AtualizaRegistroLinhaSelecionada()
        If sItem = "btnJulgImpRel" Then
            Dim oDocumentos As New frmListaDocumentos
            oDocumentos.CarregaForm(oProcesso)
        End If
    End Sub

    ''' <summary>
    ''' Shows, read-only, the active judgment of the case's current stage: of the defence, or of the
    ''' appeal at stage 4 (JARI) or 5 (CETRAN).
    ''' </summary>
    Private Sub DetalharJulgamento(ByVal oProcesso As pesquisaProcessoED)
        Dim oCaso As GpnProcessoPenalidadeWS.processoPenalidadeED
        Me.Cursor = Cursors.WaitCursor
        Dim oJulgamento As GpnJulgamentoWS.julgamentoED = JulgamentoAtivo(oProcesso)
        Using oCasos As New GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oCasos)
            oCaso = oCasos.consultaSimples(New GpnProcessoPenalidadeWS.processoPenalidadeED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True})
        End Using
        Me.Cursor = Cursors.Default
        If oJulgamento Is Nothing Then
            goGeral.FunGen.Aviso("Nenhum julgamento encontrado para o processo.", Nothing)
            Return
        End If
        ' The details' panel takes the judgment as the case's details give it.
        Dim oDetalhe As New GpnDetalhesProcessoPenalidadeWS.julgamentoED
        ClonarObjeto(oDetalhe, oJulgamento)
        Dim oDialogo As New frmPainelProcesso
        oDialogo.CarregaForm("Julgamento do Processo " & oProcesso.codigoProcessoFormatado, New ucJulgamento(oDetalhe, oCaso))
    End Sub

    ''' <summary>
    ''' The active judgment of the case's current stage: of the defence, or of the appeal at stage 4
    ''' (JARI) or 5 (CETRAN); Nothing when it has none.
    ''' </summary>
    Private Function JulgamentoAtivo(ByVal oProcesso As pesquisaProcessoED) As GpnJulgamentoWS.julgamentoED
        Dim oFiltro As New GpnJulgamentoWS.julgamentoED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True}
        Using oServico As New GpnJulgamentoWS.GpnJulgamentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnJulgamento"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Select Case oProcesso.codEtapaAtual
                Case enCodEtapa.RECURSO_JARI
                    Return oServico.consultaJulgamentoRecurso1InstanciaAtivo(oFiltro)
                Case enCodEtapa.RECURSO_CETRAN
                    Return oServico.consultaJulgamentoRecurso2InstanciaAtivo(oFiltro)
                Case Else
                    Return oServico.consultaJulgamentoDefesaAtivo(oFiltro)
            End Select
        End Using
    End Function

    ''' <summary>
    ''' Forwards (PRAGPDREQ's Encaminhar2) the case's GPD request of the defence (event 201 of its
    ''' history) or of an appeal (401 JARI, 501 CETRAN), by the protocol the history gives it.
    ''' </summary>
    Private Sub EncaminharRequerimento(ByVal oProcesso As pesquisaProcessoED, ByVal iEvento As Integer, ByVal sRequerimento As String)
        If goGpdReq Is Nothing Then
            goGeral.FunGen.Aviso("Módulo PRAGPDREQ não carregado!", Nothing)
            Return
        End If
        Dim aHistorico() As historicoProcessoED
        Using oServico As New GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            aHistorico = oServico.listaHistoricoProcesso(New GpnProcessoPenalidadeWS.processoPenalidadeED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True})
        End Using
        Dim oRequerimento As historicoProcessoED = Nothing
        If aHistorico IsNot Nothing Then
            For Each oHistorico As historicoProcessoED In aHistorico
                If oHistorico.eventoED IsNot Nothing AndAlso oHistorico.eventoED.codEvento = iEvento AndAlso oHistorico.nroProtocoloGPDSpecified Then oRequerimento = oHistorico
            Next
        End If
        If oRequerimento Is Nothing Then
            goGeral.FunGen.Aviso("O processo não possui requerimento de " & sRequerimento & ".", Nothing)
        ElseIf goGpdReq.Encaminhar2(oRequerimento.nroProtocoloGPD) Then
            AtualizaRegistroLinhaSelecionada()
        End If
    End Sub

    ''' <summary>
    ''' The items that record an event of the case through the events' service: the cancellations
    ''' of the personal notice and of the early request; the postal notice's new emission
    ''' (solicitação), re-emission (emissão) and cancellation at each stage; the closure's
    ''' confirmation and the reactivation.
    ''' </summary>
    Private Shared ReadOnly moEventos As New Generic.Dictionary(Of String, GpnEventoWS.codigoEventoEnum) From {
        {"btnCancelaInstauracao", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_PESSOAL_DE_INSTAURACAO},
        {"btnCancelaImposicao", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_PESSOAL_DE_IMPOSICAO},
        {"btnReqAntecipadoCancelaJARI", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_REQUERIMENTO_ANTECIPACAO_JARI},
        {"btnReqAntecipadoCancelaCETRAN", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_REQUERIMENTO_ANTECIPACAO_CETRAN},
        {"btnNotPostalEmissaoInstauracao", GpnEventoWS.codigoEventoEnum.SOLICITACAO_NOTIFICACAO_POSTAL_INSTAURACAO},
        {"btnNotPostalReemissaoInstauracao", GpnEventoWS.codigoEventoEnum.EMISSAO_NOTIFICACAO_POSTAL_INSTAURACAO},
        {"btnNotPostalCancelarInstauracao", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_POSTAL_DE_INSTAURACAO},
        {"btnNotPostalEmissaoImposicao", GpnEventoWS.codigoEventoEnum.SOLICITACAO_NOTIFICACAO_POSTAL_IMPOSICAO},
        {"btnNotPostalReemissaoImposicao", GpnEventoWS.codigoEventoEnum.EMISSAO_NOTIFICACAO_POSTAL_IMPOSICAO},
        {"btnNotPostalCancelarImposicao", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_POSTAL_DE_IMPOSICAO},
        {"btnNotPostalEmissaoJARI", GpnEventoWS.codigoEventoEnum.SOLICITACAO_NOTIFICACAO_RECURSO_JARI},
        {"btnNotPostalReemissaoJARI", GpnEventoWS.codigoEventoEnum.EMISSAO_NOTIFICACAO_RECURSO_JARI},
        {"btnNotPostalCancelarJARI", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_DE_RECURSO_JARI},
        {"btnNotPostalEmissaoCETRAN", GpnEventoWS.codigoEventoEnum.SOLICITACAO_DE_NOTIFICACAO_DE_RECURSO_CETRAN},
        {"btnNotPostalReemissaoCETRAN", GpnEventoWS.codigoEventoEnum.EMISSAO_DE_NOTIFICACAO_POSTAL_DE_RECURSO_CETRAN},
        {"btnNotPostalCancelarCETRAN", GpnEventoWS.codigoEventoEnum.CANCELAMENTO_NOTIFICACAO_DE_RECURSO_CETRAN},
        {"btnConfEncer", GpnEventoWS.codigoEventoEnum.CONFIRMACAO_ENCERRAMENTO},
        {"btnReativar", GpnEventoWS.codigoEventoEnum.REATIVACAO_DE_PROCESSO}}

    ''' <summary>
    ''' Records the event eEvento of the case through the events' service, as Liberar/Antecipar
    ''' Cumprimento Pena do: with the motive typed and, for a manual closure, the closure.
    ''' </summary>
    Private Sub ExecutaEvento(ByVal oProcesso As pesquisaProcessoED, ByVal eEvento As GpnEventoWS.codigoEventoEnum, ByVal sMotivo As String, ByVal oEncerramento As GpnEventoWS.encerramentoProcessoPenalidadeED)
        EnviaOperacao(New GpnEventoWS.operacaoED With {
            .codigoEventoEnum = eEvento, .codigoEventoEnumSpecified = True,
            .codProcesso = oProcesso.codProcessoPenalidade, .codProcessoSpecified = True,
            .processoPenalidadeED = New GpnEventoWS.processoPenalidadeED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True},
            .andamentoProcessoED = New GpnEventoWS.andamentoProcessoED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True, .observacao = sMotivo},
            .encerramentoProcessoPenalidadeED = oEncerramento}, "Operação realizada com sucesso.")
        AtualizaRegistroLinhaSelecionada()
    End Sub

    ''' <summary>
    ''' Records a manual case (the record its panel gave) as the event eEvento: its inclusion or its
    ''' alteration.
    ''' </summary>
    Private Sub ExecutaProcessoManual(ByVal eEvento As GpnEventoWS.codigoEventoEnum, ByVal oManual As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED, ByVal sSucesso As String)
        Dim oOperacao As New GpnEventoWS.operacaoED With {.codigoEventoEnum = eEvento, .codigoEventoEnumSpecified = True,
                                                          .processoPenalidadeManualED = New GpnEventoWS.processoPenalidadeManualED}
        ClonarObjeto(oOperacao.processoPenalidadeManualED, oManual)
        If oManual.codProcessoPenalidadeSpecified Then
            oOperacao.codProcesso = oManual.codProcessoPenalidade
            oOperacao.codProcessoSpecified = True
        End If
        EnviaOperacao(oOperacao, sSucesso)
    End Sub

    Private Sub EnviaOperacao(ByVal oOperacao As GpnEventoWS.operacaoED, ByVal sSucesso As String)
        Me.Cursor = Cursors.WaitCursor
        Using oEvento As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
            CGpnGen.gSubSetaDadosSessao(oEvento)
            oEvento.executaOperacao(oOperacao)
        End Using
        Me.Cursor = Cursors.Default
        goGeral.FunGen.Aviso(sSucesso, Nothing)
    End Sub

    ''' <summary>The caption of the item after its menus' ("Notificação Postal > Instauração > Cancelar").</summary>
    Private Function TituloItem(ByVal sItem As String) As String
        Dim oItem As JalsaRia.CItemMenu = prLista.ItemMenu(sItem)
        Dim sTitulo As String = oItem.Titulo
        Do While oItem.ItemMenuPai <> ""
            oItem = prLista.ItemMenu(oItem.ItemMenuPai)
            sTitulo = oItem.Titulo & " > " & sTitulo
        Loop
        Return sTitulo
    End Function

    ''' <summary>
    ''' The panel that takes the record of a manual case of type iTipo (those of
    ''' ICadastroProcessoManual that take input: the administrative measures 12, 13 and 17, the
    ''' cassação 23, the serious accident 25): a new one of type oTipo, or the stored oManual.
    ''' Nothing for a type no panel records.
    ''' </summary>
    Private Function PainelManual(ByVal iTipo As Integer, ByVal oCondutor As GpnCondutorWS.condutorGpnED, ByVal oTipo As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal oManual As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ICadastroProcessoManual
        Select Case iTipo
            Case 12, 13, 17
                Return If(oManual Is Nothing, New ucAdministrativa(oCondutor, oTipo), New ucAdministrativa(oCondutor, oManual))
            Case 23
                Return If(oManual Is Nothing, New ucCassacaoManual(oCondutor, oTipo), New ucCassacaoManual(oCondutor, oManual))
            Case 25
                Return If(oManual Is Nothing, New ucAcidenteGrave(oCondutor, oTipo), New ucAcidenteGrave(oCondutor, oManual))
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Novo: registers a case by hand for the driver the screen lists, else for the one the operator
    ''' picks. Its type (one of those instaurated by hand) chooses the panel its record is typed in;
    ''' OK records it as the case's inclusion, and the driver's cases are listed.
    ''' </summary>
    Private Sub NovoProcessoManual()
        Dim oCondutor As GpnCondutorWS.condutorGpnED = moCondutor
        If oCondutor Is Nothing AndAlso mlCodIndiv > 0 Then
            oCondutor = CGpnGen.PesquisaCondutor(New GpnCondutorWS.condutorGpnED With {.codIndiv = mlCodIndiv, .codIndivSpecified = True, .tipoConsulta = GpnCondutorWS.tipoPesquisaIndividuoEnum.COD_INDIV, .tipoConsultaSpecified = True}, True)
        ElseIf oCondutor Is Nothing Then
            Dim oPesquisa As New frmPesquisaCondutor
            oPesquisa.CarregaForm(True, True)
            oCondutor = oPesquisa.CondutorSelecionado
        End If
        If oCondutor Is Nothing Then Return

        Dim oTela As New Panel With {.Size = New Size(690, 640)}
        Dim cboTipo As New JalsaRia.prCombo With {.LabelText = "Tipo Processo Penalidade:", .LeftControl = 140, .Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}
        Dim oPainel As ICadastroProcessoManual = Nothing
        oTela.Controls.Add(cboTipo)
        CGpnGen.goMontaCombo.MontaComboTPP(cboTipo, Enums.enTipoInstauracao.MANUAL)
        AddHandler cboTipo.SelectedIndexChanged,
            Sub()
                Try
                    If oPainel IsNot Nothing Then oTela.Controls.Remove(CType(oPainel, Control))
                    oPainel = Nothing
                    If cboTipo.SelectedIndex <= 0 Then Return
                    oPainel = PainelManual(CInt(cboTipo.Value), oCondutor, cboTipo.SelectedItem, Nothing)
                    If oPainel Is Nothing Then
                        goGeral.FunGen.Aviso("O tipo " & cboTipo.Text & " não tem cadastro manual.", Nothing)
                        Return
                    End If
                    CType(oPainel, Control).Dock = DockStyle.Fill
                    oTela.Controls.Add(CType(oPainel, Control))
                    CType(oPainel, Control).BringToFront()
                Catch ex As Exception
                    JalsaRia.CFunGen.TrataErro(ex)
                End Try
            End Sub
        Dim oDialogo As New frmPainelProcesso
        If oDialogo.CarregaForm("Novo Processo Penalidade - " & oCondutor.nome, oTela,
            Function()
                If oPainel Is Nothing Then
                    goGeral.FunGen.Aviso("Campo Tipo Processo Penalidade deve ser informado.", Nothing)
                    Return False
                End If
                Dim oManual As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED = oPainel.RecuperarProcessoManual()
                If oManual Is Nothing Then Return False
                ExecutaProcessoManual(GpnEventoWS.codigoEventoEnum.INCLUSAO_PROCESSO, oManual, "Processo Penalidade incluído com sucesso.")
                Return True
            End Function) Then
            txtCodutor.Text = oCondutor.nome
            LocalizarCond(CInt(oCondutor.codIndiv))
        End If
    End Sub

    ''' <summary>
    ''' Editar: the record of the selected case, when it is a manual one, in the panel of its type;
    ''' OK records what was altered as the case's alteration.
    ''' </summary>
    Private Sub EditarProcessoManual(ByVal oProcesso As pesquisaProcessoED)
        Dim oManual As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        Using oServico As New GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            oManual = oServico.consultaPorCodProcessoPenalidade(New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED With {.codProcessoPenalidade = oProcesso.codProcessoPenalidade, .codProcessoPenalidadeSpecified = True})
        End Using
        If oManual Is Nothing Then
            goGeral.FunGen.Aviso("Não foi possível obter o Processo Penalidade Manual.", Nothing)
            Return
        End If
        Dim oCondutor As GpnCondutorWS.condutorGpnED = CGpnGen.PesquisaCondutor(New GpnCondutorWS.condutorGpnED With {.codIndiv = oProcesso.codIndiv, .codIndivSpecified = True, .tipoConsulta = GpnCondutorWS.tipoPesquisaIndividuoEnum.COD_INDIV, .tipoConsultaSpecified = True}, True)
        If oCondutor Is Nothing Then Return
        Dim oPainel As ICadastroProcessoManual = PainelManual(oProcesso.codTipoProcessoPenalidade, oCondutor, Nothing, oManual)
        If oPainel Is Nothing Then
            goGeral.FunGen.Aviso("O tipo " & oProcesso.tipoProcessoFormatado & " não tem cadastro manual.", Nothing)
            Return
        End If
        Dim oDialogo As New frmPainelProcesso
        If oDialogo.CarregaForm("Editar Processo Penalidade " & oProcesso.codigoProcessoFormatado, CType(oPainel, Control),
            Function()
                ' Nothing: nothing altered, or the panel refused what was typed (it tells which).
                Dim oAlterado As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED = oPainel.RecuperarProcessoManual(True)
                If oAlterado Is Nothing Then Return False
                ExecutaProcessoManual(GpnEventoWS.codigoEventoEnum.ALTERACAO_PROCESSO_MANUAL, oAlterado, "Processo Penalidade alterado com sucesso.")
                Return True
            End Function) Then AtualizaRegistroLinhaSelecionada()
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
    ''' The items of the list's menu act on the selected case (Novo alone doesn't): each is enabled
    ''' only while a case is selected. The sub-items the service decides on are set when their menu
    ''' opens (prLista_AntesAbrirSubMenu); the one this screen has no action for stays disabled.
    ''' </summary>
    Private Sub HabilitaBotoes()
        Dim bSelecionado As Boolean = TypeOf prLista.ItemEDSelecionado Is pesquisaProcessoED
        For Each sItem As String In New String() {"btnDetalhes", "btnEditar", "btnHistorico", "btnEmiNotPessoal", "btnJulgamento", "btnPenalidade", "btnConsultaProcesso",
                                                  "btnBeneficioPrevidenciario", "btnInformacoesMedicas", "btnVerificarProntuario", "btnEmailOrgao",
                                                  "btnEmailCFC", "btnCancelarProc", "btnReqAntecipado", "btnNotEdital", "btnCumprimentoPena",
                                                  "btnLibCumprPena", "btnAntCumprPena", "btnTermoCiencia", "btnEncerra", "btnReativar",
                                                  "btnRequerimento", "btnNotificacaoPostal", "btnDocumento"}
            prLista.ItemMenu(sItem).Enabled = bSelecionado
        Next
        ' No file of the module tells what the certificate of the sentence served is made of.
        prLista.ItemMenu("btnEmissaoCertifReab").Enabled = False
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
                                                                            prLista.ItemMenu("btnNotEdital"), prLista.ItemMenu("btnTermoCiencia"),
                                                                            prLista.ItemMenu("btnNovo"), prLista.ItemMenu("btnDetalhes"),
                                                                            prLista.ItemMenu("btnEditar"), prLista.ItemMenu("btnEncerra"),
                                                                            prLista.ItemMenu("btnReativar"), prLista.ItemMenu("btnRequerimento"),
                                                                            prLista.ItemMenu("btnNotificacaoPostal"), prLista.ItemMenu("btnDocumento")}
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
        For Each sItem As String In New String() {"btnNovo", "btnEditar", "btnEmiNotPessoal", "btnJulgamento", "btnEncerra", "btnReativar", "btnCancelarProc", "btnReqAntecipado",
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
