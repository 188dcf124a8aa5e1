' Builds the query for a penalty-process search form from whichever criteria tab is selected,
' validates that tab's fields, and sends the query to a web service one page at a time. Localizar
' drives the flow. It calls ValidaCriterios, opens a service client, asks PreencheCamposED for the
' request object and, when one comes back, queries from offset miContinuacao with page size
' miQtdReg and appends the rows to prLista. Both the validator and the builder branch on
' tabCriterios.SelectedIndex, so an index must mean the same tab in both. The paging state
' miContinuacao and the flag mbPesquisando persist between calls. A new search resets the offset
' and the list, while a "load more" call keeps them and fetches the next page.
Imports System.Text
Imports ZALVORO
Imports ZALVORO.Enums
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports PRILAREN.CMSG
Imports JalsaRia.CFunGen
Imports ZALVORO.GpnCondutorWS

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

    'Retorna a Pesquisa em formato Objeto
    Private Function PreencheCamposED() As processoPenalidadePesquisaED

        ' Errors are not shown to the user here: they are wrapped with the same message and
        ' propagate to Localizar, whose own handler rethrows them again.
        Try

            ' Collects one readable line per criterion actually applied. The text reaches prLista
            ' only when the method runs to its end, not when it returns Nothing early.
            Dim loParamPesquisa As New System.Text.StringBuilder
            Dim loProcPenEd As New processoPenalidadePesquisaED
            Dim laTipoPesquisa As New tipoPesquisaIndividuoEnum

            ' Only fields on the selected tab are read and fields on other tabs are ignored. Tabs
            ' 0 to 3 fill the request directly, while tabs 4 and 5 take the conductor from a user
            ' control.
            Select Case tabCriterios.SelectedIndex
                Case 0 'Processo Penalidade

                    loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_IDENTIFICACAO
                    ' Each assigned value is paired with its ...Specified flag set to True. In
                    ' generated service proxies, a value-type field whose Specified flag stays
                    ' False is not serialized, so the value would be lost.
                    loProcPenEd.abaPesquisaSpecified = True

                    If cmbCodProcPen.Text.Trim() <> "" Then
                        ' Separators are stripped from the code, so "1234/56-7" is sent as
                        ' "1234567", while the summary keeps the typed form.
                        loProcPenEd.codProcessoPenalidade = cmbCodProcPen.Text.Replace("/", "").Replace("-", "")
                        loProcPenEd.codProcessoPenalidadeSpecified = True
                        loParamPesquisa.AppendLine("Código Processo: " & cmbCodProcPen.Text)
                    End If

                    ' The migration range is sent only when both dates are filled. If just one is
                    ' filled, it is dropped here, even though ValidaCriterios passes the pair to
                    ' ValidaDatas.
                    If Not txtDtInicialMigracao.Text.Trim.Equals(String.Empty) AndAlso Not txtDtFinalMigracao.Text.Trim.Equals(String.Empty) Then
                        loProcPenEd.dataInicialMigracao = txtDtInicialMigracao.TextMask
                        loProcPenEd.dataInicialMigracaoSpecified = True
                        loProcPenEd.dataFinalMigracao = txtDtFinalMigracao.TextMask
                        loProcPenEd.dataFinalMigracaoSpecified = True
                        loParamPesquisa.AppendLine("Data Migração: " & txtDtInicialMigracao.TextMask & " - " & txtDtFinalMigracao.TextMask)
                    End If

                    ' The conductor code is read from Tag, while Text is only used for the
                    ' summary. A Tag that CLng cannot convert throws and lands in the Catch.
                    If Not txtCodutor.Tag Is Nothing Then
                        loProcPenEd.codIndivKgid251 = CLng(txtCodutor.Tag)
                        loProcPenEd.codIndivKgid251Specified = True
                        loParamPesquisa.AppendLine("Condutor: " & txtCodutor.Text)
                    End If

                Case 1 'Critério

                    loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_CRITERIOS
                    loProcPenEd.abaPesquisaSpecified = True

                    ' The type and criterion filters are nested inside this check, so they are
                    ' sent only when both instauration dates are present.
                    If Not txtDtInstInicialCRIT.Text.Trim.Equals(String.Empty) AndAlso Not txtDtInstFinalCRIT.Text.Trim.Equals(String.Empty) Then
                        loProcPenEd.dataInicial = txtDtInstInicialCRIT.TextMask
                        loProcPenEd.dataInicialSpecified = True
                        loProcPenEd.dataFinal = txtDtInstFinalCRIT.TextMask
                        loProcPenEd.dataFinalSpecified = True
                        loParamPesquisa.AppendLine("Período de Instauração: " & txtDtInstInicialCRIT.TextMask & " - " & txtDtInstFinalCRIT.TextMask)

                        ' The test is > 0, so the combo's first entry is never sent as a type
                        ' filter.
                        If cboTPP.SelectedIndex > 0 Then
                            loProcPenEd.codTpProcPenl = cboTPP.Value
                            loProcPenEd.codTpProcPenlSpecified = True
                            loParamPesquisa.AppendLine("Tipo Processo: " & cboTPP.Text)
                            ' The origin filter is added only when the type value is 13. For any
                            ' other type, cboOrigem is ignored even if something is selected.
                            If cboTPP.Value = 13 AndAlso cboOrigem.SelectedIndex > 0 Then
                                loProcPenEd.nroIntOrigemAdm = cboOrigem.Value
                                loProcPenEd.nroIntOrigemAdmSpecified = True
                                loParamPesquisa.AppendLine("Origem: " & cboOrigem.Text)
                            End If
                        End If

                        ' The sub-criterion is chosen by the combo's Value rather than its index:
                        ' 0 is status, 1 is situation and 2 is stage/event.
                        If cboCriterio.SelectedIndex > 0 Then
                            Select Case cboCriterio.Value
                                Case 0
                                    loProcPenEd.codGddSituacPenl = cboStatusAtual.Value
                                    loProcPenEd.codGddSituacPenlSpecified = True
                                    loParamPesquisa.AppendLine("Status: " & cboStatusAtual.Text)
                                    ' "Atual" sends indAtualSelecionado and no dates. Otherwise
                                    ' the status date pair is sent, so each request gets one of
                                    ' the two, never both.
                                    If optAtualStatus.Checked Then
                                        loProcPenEd.indAtualSelecionado = True
                                        loProcPenEd.indAtualSelecionadoSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & "Atual")
                                    Else
                                        loProcPenEd.dataInicialCriterio = txtDtStatusInicial.TextMask
                                        loProcPenEd.dataInicialCriterioSpecified = True
                                        loProcPenEd.dataFinalCriterio = txtDtStatusFinal.TextMask
                                        loProcPenEd.dataFinalCriterioSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & txtDtStatusInicial.TextMask & " - " & txtDtStatusFinal.TextMask)
                                    End If
                                    ' Status value 3 adds a cancellation reason and value 9 adds a
                                    ' closure reason. Unlike the other combos, these use >= 0, so
                                    ' the first entry counts as a selection.
                                    If cboStatusAtual.Value = 3 Then
                                        If cboMotCancelamento.SelectedIndex >= 0 Then
                                            loProcPenEd.nroIntMotCancelPenl = cboMotCancelamento.Value
                                            loProcPenEd.nroIntMotCancelPenlSpecified = True
                                            loParamPesquisa.AppendLine("Motivo Cancelamento: " & cboMotCancelamento.Text)
                                        End If
                                    End If
                                    If cboStatusAtual.Value = 9 Then
                                        If cboMotEncerramento.SelectedIndex >= 0 Then
                                            loProcPenEd.nroIntMotEncerrPenl = cboMotEncerramento.Value
                                            loProcPenEd.nroIntMotEncerrPenlSpecified = True
                                            loParamPesquisa.AppendLine("Motivo Encerramento: " & cboMotEncerramento.Text)
                                        End If
                                    End If
                                ' Follows the same Atual-or-period pattern as the status case,
                                ' using the situation fields.
                                Case 1
                                    loProcPenEd.situacaoProcesso = cboSituacaoProcesso.Value
                                    loProcPenEd.situacaoProcessoSpecified = True
                                    loParamPesquisa.AppendLine("Situação: " & cboSituacaoProcesso.Text)
                                    If optAtualSituacao.Checked Then
                                        loProcPenEd.indAtualSelecionado = True
                                        loProcPenEd.indAtualSelecionadoSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & "Atual")
                                    Else
                                        loProcPenEd.dataInicialCriterio = txtDtSituacaoInicial.TextMask
                                        loProcPenEd.dataInicialCriterioSpecified = True
                                        loProcPenEd.dataFinalCriterio = txtDtSituacaoFinal.TextMask
                                        loProcPenEd.dataFinalCriterioSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & txtDtSituacaoInicial.TextMask & " - " & txtDtSituacaoFinal.TextMask)
                                    End If
                                ' Only the event code goes into the request. cboEtapa appears in
                                ' the summary text alone.
                                Case 2
                                    loProcPenEd.codEvento = cboEvento.Value
                                    loProcPenEd.codEventoSpecified = True
                                    loParamPesquisa.AppendLine("Etapa/Evento: " & cboEtapa.Text & " / " & cboEvento.Text)
                                    If optAtualEtapa.Checked Then
                                        loProcPenEd.indAtualSelecionado = True
                                        loProcPenEd.indAtualSelecionadoSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & "Atual")
                                    Else
                                        loProcPenEd.dataInicialCriterio = txtDtEtapaInicial.TextMask
                                        loProcPenEd.dataInicialCriterioSpecified = True
                                        loProcPenEd.dataFinalCriterio = txtDtEtapaFinal.TextMask
                                        loProcPenEd.dataFinalCriterioSpecified = True
                                        loParamPesquisa.AppendLine("Período: " & txtDtEtapaInicial.TextMask & " - " & txtDtEtapaFinal.TextMask)
                                    End If
                            End Select
                        End If
                    End If

                Case 2 'AIT

                    loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_AIT
                    loProcPenEd.abaPesquisaSpecified = True

                    ' The organ code is always sent on this tab, and ValidaCriterios has already
                    ' rejected codes of zero or below.
                    loProcPenEd.codOatKsit521 = prLocalizaOrgao.CodOrgao
                    loProcPenEd.codOatKsit521Specified = True
                    loParamPesquisa.AppendLine("Órgão Autuador: " & prLocalizaOrgao.CodOrgao & " - " & prLocalizaOrgao.NomeOrgao)

                    If txtSerieAIT.Text <> "" Then
                        ' The series is right-aligned to 10 characters with leading spaces, so
                        ' "ABC" becomes seven spaces followed by "ABC". Longer text is not
                        ' truncated, and no Specified flag is set for this field.
                        loProcPenEd.nsuAinfrKsit521 = txtSerieAIT.Text.PadLeft(10, Space(1))
                        loParamPesquisa.AppendLine("Série do Auto: " & txtSerieAIT.Text)
                    End If

                    ' As on the other tabs, the instauration range is added only when both dates
                    ' are filled.
                    If Not txtDtInstInicialAIT.Text.Trim.Equals(String.Empty) AndAlso Not txtDtInstFinalAIT.Text.Trim.Equals(String.Empty) Then
                        loProcPenEd.dataInicial = txtDtInstInicialAIT.TextMask
                        loProcPenEd.dataInicialSpecified = True
                        loProcPenEd.dataFinal = txtDtInstFinalAIT.TextMask
                        loProcPenEd.dataFinalSpecified = True
                        loParamPesquisa.AppendLine("Período de Instauração: " & txtDtInstInicialAIT.TextMask & " - " & txtDtInstFinalAIT.TextMask)
                    End If

                Case 3 'Protocolo

                    loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_PROTOCOLO_DEFESA_RECURSO
                    loProcPenEd.abaPesquisaSpecified = True

                    ' The protocol goes out as the raw Text, while the summary line shows the
                    ' masked form.
                    If txtNroProtocolo.Text.Trim() <> "" Then
                        loProcPenEd.nroProtocoloGpd = txtNroProtocolo.Text
                        loProcPenEd.nroProtocoloGpdSpecified = True
                        loParamPesquisa.AppendLine("Nro Protocolo: " & txtNroProtocolo.TextMask)
                    End If

                ' If ucDocumento cannot locate a conductor, the method returns Nothing and
                ' Localizar performs no search.
                Case 4
                    If ucDocumento.LocalizaCondutor Then
                        loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_CONDUTOR
                        loProcPenEd.abaPesquisaSpecified = True
                        ' The biometrics document type yields a list of conductors, while every
                        ' other type yields the single CondutorED.
                        If ucDocumento.TipoDocumento = enTipoDocumento.CADASTRAMENTO_DE_BIOMETRIA Then
                            ' Exactly one match is required. Any other count, zero included, shows
                            ' the warning and returns Nothing.
                            If ucDocumento.ListaCondutorED.Length = 1 Then
                                loProcPenEd.codIndivKgid251 = ucDocumento.ListaCondutorED(0).codIndiv
                                loProcPenEd.codIndivKgid251Specified = True
                            Else
                                ' Returning Nothing after the warning makes Localizar skip the
                                ' query, leaving the current list and paging counters unchanged.
                                goGeral.FunGen.Aviso("Mais de um condutor encontrado para os critérios informados. Refine sua pesquisa.", Nothing)
                                Return Nothing
                            End If
                        Else
                            loProcPenEd.codIndivKgid251 = ucDocumento.CondutorED.codIndiv
                            loProcPenEd.codIndivKgid251Specified = True
                        End If
                    Else
                        Return Nothing
                    End If
                ' Works like tab 4, except ucInfoPessoais always returns a list, so the
                ' exactly-one rule applies every time.
                Case 5
                    If ucInfoPessoais.LocalizaCondutor Then
                        loProcPenEd.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_CONDUTOR
                        loProcPenEd.abaPesquisaSpecified = True
                        If ucInfoPessoais.ListaCondutorED.Length = 1 Then
                            loProcPenEd.codIndivKgid251 = ucInfoPessoais.ListaCondutorED(0).codIndiv
                            loProcPenEd.codIndivKgid251Specified = True
                        Else
                            goGeral.FunGen.Aviso("Mais de um condutor encontrado para os critérios informados. Refine sua pesquisa.", Nothing)
                            Return Nothing
                        End If
                    Else
                        Return Nothing
                    End If
            End Select
            ' The summary is published only on this success path, just before the request object
            ' is handed to Localizar.
            prLista.BarraCriteriosInfoMsg = loParamPesquisa.ToString
            Return loProcPenEd
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    'Valida Pesquisa Processo Penalidade
    Private Function ValidaCriterios() As Boolean

        ' Returns False after showing a warning. If an exception occurs, TrataErro handles it and
        ' the function ends without a Return, yielding the Boolean default False, so Localizar
        ' stops.
        Try
            Select Case tabCriterios.SelectedIndex
                Case 0 'Proc. Penalidade

                    ' Fails only when the process code, both migration dates and the conductor Tag
                    ' are all empty. Any one of them is enough to pass.
                    If cmbCodProcPen.Text.Trim.Equals(String.Empty) AndAlso _
                        txtDtInicialMigracao.Text.Trim.Equals(String.Empty) AndAlso txtDtFinalMigracao.Text.Trim.Equals(String.Empty) AndAlso _
                        txtCodutor.Tag Is Nothing Then
                        goGeral.FunGen.Aviso("É obrigatório informar no mínino um critério de pesquisa.", Nothing)
                        Return False
                    End If

                    ' A half-filled range still reaches ValidaDatas, which decides whether the
                    ' pair is acceptable.
                    If (Not txtDtInicialMigracao.Text.Trim.Equals(String.Empty) OrElse Not txtDtFinalMigracao.Text.Trim.Equals(String.Empty)) Then
                        If Not ValidaDatas(txtDtInicialMigracao, txtDtFinalMigracao, "Período de Migração", 0) Then Return False
                    End If

                Case 1 'Critério

                    ' This check tests for index -1, whereas the builder ignores index 0. The next
                    ' check then requires the initial instauration date whatever else was chosen.
                    If txtDtInstInicialCRIT.Text.Trim.Equals(String.Empty) AndAlso txtDtInstFinalCRIT.Text.Trim.Equals(String.Empty) AndAlso cboTPP.SelectedIndex = -1 AndAlso cboCriterio.SelectedIndex = -1 Then
                        goGeral.FunGen.Aviso("É obrigatório informar no mínino um critério de pesquisa.", Nothing)
                        Return False
                    End If

                    If txtDtInstInicialCRIT.Text.Trim.Equals(String.Empty) Then
                        ' The label text loses its colon, so a label "Data Inicial:" gives the
                        ' message "Campo Data Inicial é obrigatório.".
                        goGeral.FunGen.Aviso("Campo " & Replace(txtDtInstInicialCRIT.LabelText, ":", "") & " é obrigatório.", Nothing)
                        Return False
                    End If

                    If Not txtDtInstInicialCRIT.Text.Trim.Equals(String.Empty) OrElse Not txtDtInstFinalCRIT.Text.Trim.Equals(String.Empty) Then
                        If Not ValidaDatas(txtDtInstInicialCRIT, txtDtInstFinalCRIT, "Período de Instauração", 0) Then Return False
                    End If

                    ' Mirrors the sub-criterion cases in PreencheCamposED. Each case requires a
                    ' selection, then one of the Atual or Período options, then both dates forming
                    ' a range ValidaDatas accepts.
                    If cboCriterio.SelectedIndex > 0 Then
                        Select Case cboCriterio.Value
                            Case 0
                                If cboStatusAtual.SelectedIndex < 0 Then
                                    goGeral.FunGen.Aviso("Selecione um status.", Nothing)
                                    Return False
                                ElseIf optAtualStatus.Checked = False And optPeriodoStatus.Checked = False Then
                                    goGeral.FunGen.Aviso("Informe Atual ou Período.", Nothing)
                                    Return False
                                ElseIf optPeriodoStatus.Checked Then
                                    ' Under Período both dates are mandatory here, so the builder
                                    ' never sends a half-empty status range.
                                    If txtDtStatusInicial.Text.Trim.Equals(String.Empty) OrElse txtDtStatusFinal.Text.Trim.Equals(String.Empty) Then
                                        goGeral.FunGen.Aviso("Para pesquisar por Período, informe os dois campos data.", Nothing)
                                        Return False
                                    ElseIf Not ValidaDatas(txtDtStatusInicial, txtDtStatusFinal, "Período", 0) Then
                                        Return False
                                    End If
                                End If
                            Case 1
                                ' Applies the same three-step rule as the status case, using the
                                ' situation combo and dates.
                                If cboSituacaoProcesso.SelectedIndex < 0 Then
                                    goGeral.FunGen.Aviso("Selecione uma situação.", Nothing)
                                    Return False
                                ElseIf optAtualSituacao.Checked = False And optPeriodoSituacao.Checked = False Then
                                    goGeral.FunGen.Aviso("Informe Atual ou Período.", Nothing)
                                    Return False
                                ElseIf optPeriodoSituacao.Checked Then
                                    If txtDtSituacaoInicial.Text.Trim.Equals(String.Empty) OrElse txtDtSituacaoFinal.Text.Trim.Equals(String.Empty) Then
                                        goGeral.FunGen.Aviso("Para pesquisar por Período, informe os dois campos data.", Nothing)
                                        Return False
                                    ElseIf Not ValidaDatas(txtDtSituacaoInicial, txtDtSituacaoFinal, "Período", 0) Then
                                        Return False
                                    End If
                                End If
                            Case 2
                                ' Requires both a stage and an event, although only the event is
                                ' sent in the request.
                                If cboEtapa.SelectedIndex < 0 Then
                                    goGeral.FunGen.Aviso("Selecione uma etapa.", Nothing)
                                    Return False
                                ElseIf cboEvento.SelectedIndex < 0 Then
                                    goGeral.FunGen.Aviso("Selecione um evento.", Nothing)
                                    Return False
                                ElseIf optAtualEtapa.Checked = False And optPeriodoEtapa.Checked = False Then
                                    goGeral.FunGen.Aviso("Informe Atual ou Período.", Nothing)
                                    Return False
                                ElseIf optPeriodoEtapa.Checked Then
                                    If txtDtEtapaInicial.Text.Trim.Equals(String.Empty) OrElse txtDtEtapaFinal.Text.Trim.Equals(String.Empty) Then
                                        goGeral.FunGen.Aviso("Para pesquisar por Período, informe os dois campos data.", Nothing)
                                        Return False
                                    ElseIf Not ValidaDatas(txtDtEtapaInicial, txtDtEtapaFinal, "Período", 0) Then
                                        Return False
                                    End If
                                End If
                        End Select
                    End If

                Case 2 'AIT
                    ' The organ is mandatory on this tab, and the builder sends its code
                    ' unconditionally.
                    If prLocalizaOrgao.CodOrgao <= 0 Then
                        goGeral.FunGen.Aviso("Campo Órgão Autuador é obrigatório.", Nothing)
                        Return False
                    End If

                    ' Requires either the series or the initial date. The second Replace turns the
                    ' colon into a period, so a label "Data Inicial:" ends the message as "Data
                    ' Inicial.".
                    If txtSerieAIT.Text.Trim.Equals(String.Empty) AndAlso txtDtInstInicialAIT.Text.Trim.Equals(String.Empty) Then
                        goGeral.FunGen.Aviso("É obrigatório informar o campo " & Replace(txtSerieAIT.LabelText, ":", "") & " ou o campo " & Replace(txtDtInstInicialAIT.LabelText, ":", "."), Nothing)
                        Return False
                    End If

                    ' Whenever either instauration date is filled, the pair goes through
                    ' ValidaDatas.
                    If Not txtDtInstInicialAIT.Text.Trim.Equals(String.Empty) OrElse Not txtDtInstFinalAIT.Text.Trim.Equals(String.Empty) Then
                        If Not ValidaDatas(txtDtInstInicialAIT, txtDtInstFinalAIT, "Período de Instauração", 0) Then Return False
                    End If

                Case 3 'Protocolo

                    ' The protocol number is the only criterion on this tab, so it must be filled.
                    If txtNroProtocolo.Text.Trim.Equals(String.Empty) Then
                        goGeral.FunGen.Aviso("Informe o Número do Protocolo.", Nothing)
                        Return False
                    End If
                ' Tabs 4 and 5 return their user control's own verdict directly and never reach
                ' the final Return True.
                Case 4
                    Return ucDocumento.ValidaCriterios
                Case 5
                    Return ucInfoPessoais.ValidaCriterios
            End Select

            Return True

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Function

    ''' <summary>
    ''' When bMais is False, a new search starts from the first page. When it is True, the next page
    ''' of the previous search is fetched and appended.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)

        ' Declared before the Try so that the Finally block can reach it. It is still Nothing if
        ' validation fails before construction.
        Dim GpnServico As GpnProcessoPenalidadeRNImplClient = Nothing

        Try

            ' Validation failure exits before any client is created, but the Finally block still
            ' runs.
            If Not ValidaCriterios() Then Exit Sub

            ' The client is built from the shared binding and the endpoint named
            ' "GpnProcessoPenalidade". Session data is attached to it before any call is made.
            GpnServico = New GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))

            CGpnGen.gSubSetaDadosSessao(GpnServico)

            Dim processoPenalidadePesquisaED As processoPenalidadePesquisaED

            ' A Nothing result means a conductor could not be located, the match was not unique,
            ' or the user was already warned. In that case the whole search body is skipped.
            processoPenalidadePesquisaED = PreencheCamposED()

            If Not processoPenalidadePesquisaED Is Nothing Then

                ' Flags that a search is running. Both the normal path and the Catch clear the
                ' flag again.
                mbPesquisando = True

                'zera contador de registros inscritos e a lista em uma pesquisa nova
                If bMais = False Then miContinuacao = 0 : prLista.LimpaLista()

                Me.Cursor = Cursors.WaitCursor

                'obtém registros desejados
                Dim oresultadoWS As processoPenalidadePesquisaED = GpnServico.pesquisaProcessoPenalidade(processoPenalidadePesquisaED, New GpnProcessoPenalidadeWS.propriedadesLista With {.primeiro = miContinuacao, .quantidade = miQtdReg})

                ' Guards against a null result, a null list and an empty list, and handles all
                ' three as "no rows".
                If Not oresultadoWS Is Nothing AndAlso Not oresultadoWS.pesquisaProcessoLista Is Nothing AndAlso oresultadoWS.pesquisaProcessoLista.Length > 0 Then

                    'atualiza nro de ocorrências inscritas
                    prLista.AddElemento(oresultadoWS.pesquisaProcessoLista, True)

                    prLista.AjustaColunas()

                    'incrementa contador de registros inscritos em uma pesquisa
                    miContinuacao = miContinuacao + miQtdReg

                    'habilita "carrega mais", se qtd retornada = qtd máx. consultada, e vice-versa
                    prLista.BotaoRodapeEnable = (miQtdReg = oresultadoWS.pesquisaProcessoLista.Length)

                Else

                    ' The "not found" warning appears only for a new search. An empty follow-up
                    ' page stays silent.
                    If Not bMais Then
                        goGeral.FunGen.Aviso("Nenhum processo encontrado.", Nothing)
                    End If

                    prLista.BotaoRodapeEnable = False

                End If

                mbPesquisando = False
                Me.Cursor = Cursors.Default

                ' Refreshes button state only after the flag and cursor have been reset.
                HabilitaBotoes()
            End If

        Catch ex As Exception

            ' Restores the flag and cursor before rethrowing. HabilitaBotoes is not called on this
            ' path.
            mbPesquisando = False
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)

        Finally

            ' Closes the client on every path, including the early exit and exceptions.
            CGpnGen.FechaCliente(GpnServico)

        End Try

    End Sub

End Class
