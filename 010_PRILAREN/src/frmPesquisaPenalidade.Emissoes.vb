' Issues the documents a penalty process needs, based on the row selected in the search grid
' prLista: the personal notification, the awareness term and the early-hearing request. It also
' lets the user pick a conductor for the search. Each emitter reads the selected
' pesquisaProcessoED and asks a GPN web service client for a PDF, which comes back as Base64, is
' written under CGpnGen.PastaTemp, and is then printed or opened. On a first emission the user is
' asked whether the conductor signed, and only a Yes records an event or confirmation on the
' server. Every client is built with CGpnGen.GetBind and a named endpoint, receives session data
' through gSubSetaDadosSessao before its first call, and is closed in a Finally block.
Imports JalsaRia.CFunGen
Imports JalsaRia.CBancoDeDados
Imports JalsaRia.TipoCampo
Imports JalsaRia.Enums
Imports ZALVORO
Imports ZALVORO.Enums
Imports JalsaRia
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports ZALVORO.GpnEventoWS

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VERIFICA SE O CONDUTOR LOCALIZADO ESTÁ INTEGRADO AO MTRANS
    ''' A PARTIR DI ID DO INFRATOR INFORMADO PELA DBT500
    ''' </summary>
    ''' <param name="lCodProcessoPenalidade"></param>
    ''' <remarks></remarks>
    Private Sub VerificarProntuario(ByVal lCodProcessoPenalidade As Long)

        ' Any failure while opening the verification form is rethrown as a new Exception with the
        ' same message and the original as InnerException, so the caller's handler decides how to
        ' report it.
        Try

            Dim lNovoAgenteFrom As New frmVerificarProntuario

            ' Carregaform receives both the process code passed in and the whole selected grid
            ' record, so a row must be selected in prLista before this is called.
            lNovoAgenteFrom.Carregaform(lCodProcessoPenalidade _
                                         , prLista.ItemEDSelecionado)

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try
    End Sub

    ''' <summary>
    ''' IMPRIME A NOTIFICAÇÃO PESSOAL DE ENDEREÇO OU DE IMPOSSIBILIDADE DE ENTREGA
    ''' </summary>
    ''' <param name="enTipoEmissao"></param>
    ''' <remarks></remarks>
    Private Sub EmitirNotificacaoPessoal(ByVal enTipoEmissao As Enums.enTipoEmissaoNotificacaoPessoal)
        ' Both clients start as Nothing because the Finally block closes both of them; the event
        ' client is only built once the user confirms the signature.
        Dim lGpnProcessoPenalidadeRNImplClient As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Dim lGpnEventoRNClient As GpnEventoWS.GpnEventoRNImplClient = Nothing
        Try

            ' The penalty-process client produces all three kinds of notification PDF, and it gets
            ' the session data before any call is made on it.
            lGpnProcessoPenalidadeRNImplClient = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            gSubSetaDadosSessao(lGpnProcessoPenalidadeRNImplClient)

            Dim lProcessoPenalidadeED As New GpnProcessoPenalidadeWS.processoPenalidadeED

            Dim lPdfED As GpnProcessoPenalidadeWS.pdfED = Nothing
            Dim lArquivoTemp As String = ""

            Dim lEvento As GpnEventoWS.codigoEventoEnum

            ' The selected grid record supplies the process code and the next event code, which
            ' decides the event recorded if the conductor signs.
            With CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED)

                lProcessoPenalidadeED.codProcessoPenalidade = .codProcessoPenalidade
                lProcessoPenalidadeED.codProcessoPenalidadeSpecified = True

                ' Next-event codes 103, 104, 105 and 107 select the instauração notification
                ' event, and 303, 304, 305, 307 and 638 select the imposição one. Example: a row
                ' whose codEventoProximo is 305 records GERACAO_NOTIFICACAO_PESSOAL_IMPOSICAO if
                ' the signature is confirmed.
                If .codEventoProximo.Equals(103) Or .codEventoProximo.Equals(104) _
                    Or .codEventoProximo.Equals(105) Or .codEventoProximo.Equals(107) Then

                    lEvento = GpnEventoWS.codigoEventoEnum.GERACAO_NOTIFICACAO_PESSOAL_INSTAURACAO

                ElseIf .codEventoProximo.Equals(303) Or .codEventoProximo.Equals(304) _
                 Or .codEventoProximo.Equals(305) Or .codEventoProximo.Equals(307) _
                 Or .codEventoProximo.Equals(638) Then

                    lEvento = GpnEventoWS.codigoEventoEnum.GERACAO_NOTIFICACAO_PESSOAL_IMPOSICAO


                Else

                    ' Any other next event blocks only the first emission, and the warning shows
                    ' the current and next event codes. Second copies go ahead with lEvento unset,
                    ' which is never read because only Emissao sends the event. The Exit Sub still
                    ' runs the Finally block.
                    If enTipoEmissao = enTipoEmissaoNotificacaoPessoal.Emissao Then
                        goGeral.FunGen.Aviso("O processo não está apto para emissão da notificação." & vbNewLine & "(Evento atual: " & _
                                             .codEventoAtual & " - " & _
                                             "Próximo evento: " & .codEventoProximo & ")")
                        Exit Sub
                    End If
                End If

            End With

            ' Each case keeps the wait cursor only around the blocking service call. It then
            ' builds a temp name from a prefix, the process code and a 14-digit ddMMyyyyHHmmss
            ' timestamp; for example, process 4512 gives ~Emissao4512_, then the timestamp, then
            ' .pdf.
            Select Case enTipoEmissao

                Case Enums.enTipoEmissaoNotificacaoPessoal.Emissao
                    Cursor = Cursors.WaitCursor
                    lPdfED = lGpnProcessoPenalidadeRNImplClient.executaEmissao(lProcessoPenalidadeED)
                    Cursor = Cursors.Default
                    lArquivoTemp = "~Emissao" & lProcessoPenalidadeED.codProcessoPenalidade & "_" & _
                                                            Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"


                Case Enums.enTipoEmissaoNotificacaoPessoal.SEGUNDA_VIA_INSTAURACAO
                    Cursor = Cursors.WaitCursor
                    lPdfED = lGpnProcessoPenalidadeRNImplClient.executaSegundaViaInstauracao(lProcessoPenalidadeED)
                    Cursor = Cursors.Default
                    lArquivoTemp = "~SegundaViaInstauracao" & lProcessoPenalidadeED.codProcessoPenalidade & "_" & _
                                                            Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"

                Case Enums.enTipoEmissaoNotificacaoPessoal.SEGUNDA_VIA_IMPOSICAO
                    Cursor = Cursors.WaitCursor
                    lPdfED = lGpnProcessoPenalidadeRNImplClient.executaSegundaViaImposicao(lProcessoPenalidadeED)
                    Cursor = Cursors.Default
                    lArquivoTemp = "~SegundaViaImposicao" & lProcessoPenalidadeED.codProcessoPenalidade & "_" & _
                                                            Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"

            End Select

            ' A Nothing result and an empty Base64 string raise separate errors. VB string
            ' comparison with "" also treats a Nothing pdfBase64 as empty, so that case gives the
            ' empty-file message.
            If lPdfED IsNot Nothing Then
                If Not lPdfED.pdfBase64 = "" Then
                    ' The first emission is written to disk and sent straight to the printer, but
                    ' only if the Base64 conversion succeeds. Second copies go through
                    ' AbrirArquivo instead, which is given the Base64 text itself along with the
                    ' file name and full path.
                    If enTipoEmissao = enTipoEmissaoNotificacaoPessoal.Emissao Then
                        If ConvertFileFromBase64(lPdfED.pdfBase64, CGpnGen.PastaTemp & lArquivoTemp) Then
                            ImprimirArquivo(CGpnGen.PastaTemp & lArquivoTemp, ipFalso, False)
                        End If
                    Else
                        AbrirArquivo(lPdfED.pdfBase64, lArquivoTemp, CGpnGen.PastaTemp & lArquivoTemp, ipFalso)
                    End If


                    'Caso selecione a opçao "Emissao" é habilitado um aviso informando que
                    'o condutor assinou o termo de notificação pessoal.
                    If enTipoEmissao = enTipoEmissaoNotificacaoPessoal.Emissao Then
                        ' vbDefaultButton2 makes No the default button, so pressing Enter records
                        ' nothing. Only a Yes sets the delivery form and sends the event chosen
                        ' above.
                        If MsgBox("Condutor assinou a notificação?", vbDefaultButton2 Or vbYesNo Or vbQuestion) = vbYes Then
                            lProcessoPenalidadeED.forma = Enums.enFormaEntregaNotificacao.ImpDiario ' PORMOTIVO DE CONDUTOR NAO FORNECER O ENDERECO
                            lProcessoPenalidadeED.formaSpecified = True

                            ' The event client is created here, so it exists only when there is
                            ' something to record on the server.
                            lGpnEventoRNClient = New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                            gSubSetaDadosSessao(lGpnEventoRNClient)

                            Dim lOperacaoGenED As New GpnEventoWS.operacaoED

                            ' The operation carries the event picked from codEventoProximo and the
                            ' process code. Each field has its Specified flag set so the
                            ' serialized request includes the value-type field.
                            lOperacaoGenED.codigoEventoEnum = lEvento
                            lOperacaoGenED.codigoEventoEnumSpecified = True
                            lOperacaoGenED.codProcesso = lProcessoPenalidadeED.codProcessoPenalidade
                            lOperacaoGenED.codProcessoSpecified = True

                            ' The event service declares its own processoPenalidadeED type, so a
                            ' new instance is filled from the local record, including the forma
                            ' just set.
                            lOperacaoGenED.processoPenalidadeED = New GpnEventoWS.processoPenalidadeED

                            With lOperacaoGenED

                                ClonarObjeto(.processoPenalidadeED, lProcessoPenalidadeED)

                                Cursor = Cursors.WaitCursor
                                ' executaOperacao returns the updated operation, which replaces
                                ' the local one. Its processoPenalidadeED is then copied back into
                                ' the local record before the grid row is reloaded.
                                lOperacaoGenED = lGpnEventoRNClient.executaOperacao(lOperacaoGenED)
                                Cursor = Cursors.Default

                                ClonarObjeto(lProcessoPenalidadeED, lOperacaoGenED.processoPenalidadeED)

                                'Atualiza o objeto ed no registro da grid de pesquisa
                                AtualizaRegistroLinhaSelecionada()

                            End With

                        End If
                    End If

                Else
                    Throw New Exception("A consulta de documentos retornou um arquivo vazio.")
                End If

            Else
                Throw New Exception("A consulta de documentos retornou um objeto nulo.")
            End If

        Catch ex As Exception
            ' The cursor is reset here because a failing service call leaves the wait cursor
            ' showing. The error is rewrapped with its message and the original as InnerException.
            Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        Finally
            ' FechaCliente runs for both clients on every path, including the early Exit Sub, even
            ' when the event client is still Nothing.
            CGpnGen.FechaCliente(lGpnProcessoPenalidadeRNImplClient)
            CGpnGen.FechaCliente(lGpnEventoRNClient)
        End Try
    End Sub

    ''' <summary>
    ''' GERA O TERMO DE CIENCIA. CASO ESTEJA IMPRIMINDO, APENAS ABRE O PDF, CASO ESTEJA
    ''' VERIFICANDO O PRONTUARIO DO CONDUTOR FAZ TODOS OS PROCEDIMENTOS NECESSARIOS.
    ''' </summary>
    ''' <param name="enTipoEmissao"></param>
    ''' <remarks></remarks>
    Private Sub EmitirTermoCiencia(ByVal enTipoEmissao As Enums.enEmissao)
        ' The document client serves both emission types. The penalty-process client is only
        ' created after a confirmed signature on a first emission.
        Dim lGpnDocumentoArmazenadoRNImplClient As GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient = Nothing
        Dim lGpnProcessoPenalidadeRNImplClient As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Try

            lGpnDocumentoArmazenadoRNImplClient = New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
            gSubSetaDadosSessao(lGpnDocumentoArmazenadoRNImplClient)

            Dim lPdfED As GpnDocumentoArmazenadoWS.pdfED = Nothing
            Dim lArquivoTemp As String = ""

            Dim lAndamentoProcessoED As New GpnDocumentoArmazenadoWS.andamentoProcessoED

            ' The event code sent for the document depends on the row. A process of type 25 or a
            ' Farol instauração uses 180 to emit and 182 to reemit; any other row uses 380 and
            ' 382. Example: reemitting a type-25 row sends 182 and writes ~Reemissao, the code and
            ' the timestamp.
            With CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED)

                Select Case enTipoEmissao

                    Case Enums.enEmissao.Emissao

                        ' IIf evaluates both branches and returns Object, which is converted on
                        ' assignment to codEvento; both branches here are constants.
                        lAndamentoProcessoED.codEvento = IIf(.codTipoProcessoPenalidade = 25 OrElse .tipoInstauracao = GpnProcessoPenalidadeWS.tipoInstauracaoProcessoEnum.Farol, 180, 380)
                        lAndamentoProcessoED.codEventoSpecified = True
                        lAndamentoProcessoED.codProcessoPenalidade = .codProcessoPenalidade
                        lAndamentoProcessoED.codProcessoPenalidadeSpecified = True
                        'Chame o método que gerar o documento
                        Cursor = Cursors.WaitCursor
                        ' The second argument is passed as True, and the wait cursor spans only
                        ' this blocking call.
                        lPdfED = lGpnDocumentoArmazenadoRNImplClient.geraDocumentoNaoArmazenado(lAndamentoProcessoED, True)
                        Cursor = Cursors.Default

                        lArquivoTemp = "~Emissao" & .codProcessoPenalidade & "_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"

                    Case Enums.enEmissao.REEMISSAO

                        lAndamentoProcessoED.codEvento = IIf(.codTipoProcessoPenalidade = 25 OrElse .tipoInstauracao = GpnProcessoPenalidadeWS.tipoInstauracaoProcessoEnum.Farol, 182, 382)
                        lAndamentoProcessoED.codEventoSpecified = True
                        lAndamentoProcessoED.codProcessoPenalidade = .codProcessoPenalidade
                        lAndamentoProcessoED.codProcessoPenalidadeSpecified = True
                        'Chame o método que gerar o documento
                        Cursor = Cursors.WaitCursor
                        lPdfED = lGpnDocumentoArmazenadoRNImplClient.geraDocumentoNaoArmazenado(lAndamentoProcessoED, True)
                        Cursor = Cursors.Default

                        lArquivoTemp = "~Reemissao" & .codProcessoPenalidade & "_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"

                End Select

            End With

            If lPdfED IsNot Nothing Then
                If Not lPdfED.pdfBase64 = "" Then

                    'Realiza a conversao e imprime
                    If ConvertFileFromBase64(lPdfED.pdfBase64, CGpnGen.PastaTemp & lArquivoTemp) Then
                        ImprimirArquivo(CGpnGen.PastaTemp & lArquivoTemp, ipFalso, False)
                    End If

                    'Caso selecione a opçao "Emissao" é habilitado um aviso informando que
                    'o condutor assinou o termo de ciencia.
                    If enTipoEmissao = enEmissao.Emissao Then
                        ' Only a first emission asks about the signature, with No as the default
                        ' button. A Yes sends confirmaTermoCiencia with just the process code, and
                        ' this flow does not reload the grid row afterwards.
                        If MsgBox("Condutor assinou o Termo de Ciência?", vbDefaultButton2 Or vbYesNo Or vbQuestion) = vbYes Then
                            lGpnProcessoPenalidadeRNImplClient = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                            gSubSetaDadosSessao(lGpnProcessoPenalidadeRNImplClient)

                            Dim lProcessoPenalidadeED As New GpnProcessoPenalidadeWS.processoPenalidadeED

                            lProcessoPenalidadeED.codProcessoPenalidade = prLista.ItemEDSelecionado.codProcessoPenalidade

                            lProcessoPenalidadeED.codProcessoPenalidadeSpecified = True
                            Cursor = Cursors.WaitCursor
                            lGpnProcessoPenalidadeRNImplClient.confirmaTermoCiencia(lProcessoPenalidadeED)
                            Cursor = Cursors.Default

                        End If
                    End If

                Else
                    Throw New Exception("A consulta de documentos retornou um arquivo vazio.")
                End If

            Else
                Throw New Exception("A consulta de documentos retornou um objeto nulo.")
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        Finally
            ' Both clients are closed on every path, the second one even when it was never created
            ' and is still Nothing.
            CGpnGen.FechaCliente(lGpnDocumentoArmazenadoRNImplClient)
            CGpnGen.FechaCliente(lGpnProcessoPenalidadeRNImplClient)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the conductor search form and copies the chosen conductor into txtCodutor, with the
    ''' name in Text and codIndiv in Tag. No selection clears both. Errors are reported with
    ''' TrataErro because an event handler has no caller to rethrow to.
    ''' </summary>
    Private Sub btnPesqCondutor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesqCondutor.Click
        Try

            Dim lNovoCondutorForm As New frmPesquisaCondutor
            lNovoCondutorForm.CarregaForm(True, True)

            Dim lCondutor As GpnCondutorWS.condutorGpnED = lNovoCondutorForm.CondutorSelecionado

            If lCondutor IsNot Nothing Then
                txtCodutor.Text = lCondutor.nome
                txtCodutor.Tag = lCondutor.codIndiv '  BUSCA DO VIEW
            Else
                txtCodutor.Text = ""
                txtCodutor.Tag = Nothing
            End If

        Catch ex As Exception
            goGeral.FunGen.TrataErro(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Re-reads the selected process from the server by its code, passing mbListaCondutor through
    ''' to ConsultaProcesso, then replaces the grid row in place and refits the columns. If the
    ''' query returns Nothing, the row keeps its old data. Errors are rewrapped for the emitting
    ''' method that called it.
    ''' </summary>
    Private Sub AtualizaRegistroLinhaSelecionada()
        Try

            Dim lProcessoPenalidadeED As pesquisaProcessoED = Nothing

            Me.Cursor = Cursors.WaitCursor
            lProcessoPenalidadeED = ConsultaProcesso(CType(prLista.ItemEDSelecionado, pesquisaProcessoED).codProcessoPenalidade, enTipoConsultaProcesso.CodigoProcesso, mbListaCondutor)
            Me.Cursor = Cursors.Default

            If lProcessoPenalidadeED IsNot Nothing Then
                prLista.AtualizaElemento(lProcessoPenalidadeED, prLista.LinhaSelecionada, True)
                prLista.AjustaColunas()

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps Tag in step with Text: once the box is emptied, by the user or by code, the stored
    ''' conductor code is dropped, so Tag never holds a code for a blank field.
    ''' </summary>
    Private Sub txtCodutor_TextChanged() Handles txtCodutor.TextChanged

        Try

            If txtCodutor.Text = "" Then
                txtCodutor.Tag = Nothing
            End If

        Catch ex As Exception
            goGeral.FunGen.TrataErro(ex)
        End Try

    End Sub


    ''' <summary>
    ''' GERA O REQUERIMENTO DE ANTECIPCAO DE DEFESA. CASO ESTEJA IMPRIMINDO, APENAS ABRE O PDF, CASO ESTEJA
    ''' VERIFICANDO O PRONTUARIO DO CONDUTOR FAZ TODOS OS PROCEDIMENTOS NECESSARIOS.
    ''' </summary>
    ''' <param name="eTipoEmissaoReq"></param>
    ''' <remarks></remarks>
    Private Sub EmitirRequerimentoAntecipado(ByVal eTipoEmissaoReq As Enums.enTipoEmissaoRequerimentoAntecipacao)
        ' Two records are built from the selected row. A processoPenalidadeED is used for the
        ' penalty-process calls, and an andamentoProcessoED is later sent with the event
        ' registration.
        Dim lGpnProcessoPenalidadeRNImplClient As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Dim lGpnEventoRNClientMain As GpnEventoWS.GpnEventoRNImplClient = Nothing
        Try
            lGpnProcessoPenalidadeRNImplClient = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            gSubSetaDadosSessao(lGpnProcessoPenalidadeRNImplClient)

            Dim lPdfED As GpnProcessoPenalidadeWS.pdfED = Nothing
            Dim lArquivoTemp As String = ""

            Dim lProcessoPenalidadeED As New GpnProcessoPenalidadeWS.processoPenalidadeED

            Dim lAndamentoProcessoED As New GpnDocumentoArmazenadoWS.andamentoProcessoED
            With CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED)

                lProcessoPenalidadeED.codProcessoPenalidade = .codProcessoPenalidade
                lProcessoPenalidadeED.codProcessoPenalidadeSpecified = True

                lAndamentoProcessoED.codProcessoPenalidade = .codProcessoPenalidade
                lAndamentoProcessoED.codProcessoPenalidadeSpecified = True

                ' The step of the next event picks the file name and event code, and only steps 4
                ' and 5 set them. Example: step 5 for process 4512 gives
                ' ~4512_Requerimento_de_Antecipacao_CETRAN_, the timestamp and .pdf, with event
                ' 524.
                If .codEtapaProximoEvento = 4 Then 'JARI
                    lArquivoTemp = "~" & .codProcessoPenalidade & "_Requerimento_de_Antecipacao_JARI_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
                    lAndamentoProcessoED.codEvento = 424
                ElseIf .codEtapaProximoEvento = 5 Then 'CETRAN
                    lArquivoTemp = "~" & .codProcessoPenalidade & "_Requerimento_de_Antecipacao_CETRAN_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
                    lAndamentoProcessoED.codEvento = 524
                End If
                lAndamentoProcessoED.codEventoSpecified = True

            End With


            If eTipoEmissaoReq = Enums.enTipoEmissaoRequerimentoAntecipacao.EMISSAO Then
                ' When detranlogado is set, the process is read with consultaSimples to get
                ' dthInstauracao, which is handed to the date form. The chosen date goes into both
                ' records. Cancelling leaves before any PDF is generated, and Finally still closes
                ' the client.
                If goGeral.MTM.detranlogado Then

                    Dim lProcessoPenalidadeED_ As New GpnProcessoPenalidadeWS.processoPenalidadeED
                    lProcessoPenalidadeED_.codProcessoPenalidade = lAndamentoProcessoED.codProcessoPenalidade
                    lProcessoPenalidadeED_.codProcessoPenalidadeSpecified = True
                    lProcessoPenalidadeED_ = lGpnProcessoPenalidadeRNImplClient.consultaSimples(lProcessoPenalidadeED_)
                    Dim frmReqAntecipacao As New frmDataReqAntecipacao
                    If frmReqAntecipacao.CarrregaForm(lProcessoPenalidadeED_.dthInstauracao) Then
                        lAndamentoProcessoED.dthEvento = frmReqAntecipacao.Data
                        lAndamentoProcessoED.dthEventoSpecified = True
                        lProcessoPenalidadeED.dthEvento = frmReqAntecipacao.Data
                        lProcessoPenalidadeED.dthEventoSpecified = True
                    Else
                        Exit Sub
                    End If
                End If
                ' Without detranlogado no event date is sent, since dthEventoSpecified stays False
                ' on both records.
                lPdfED = lGpnProcessoPenalidadeRNImplClient.executaEmissaoRequerimentoAntecipado(lProcessoPenalidadeED)
            ElseIf eTipoEmissaoReq = Enums.enTipoEmissaoRequerimentoAntecipacao.SEGUNDA_VIA_JARI Then
                ' Second copies replace the file name with a _Segunda_Via_ name. For them, JARI or
                ' CETRAN comes from the caller's enum, not from codEtapaProximoEvento.
                lArquivoTemp = "~" & CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade & "_Requerimento_de_Antecipacao_JARI_Segunda_Via_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
                lPdfED = lGpnProcessoPenalidadeRNImplClient.executa2ViaRequerimentoAntecipadoJari(lProcessoPenalidadeED)
            ElseIf eTipoEmissaoReq = Enums.enTipoEmissaoRequerimentoAntecipacao.SEGUNDA_VIA_CETRAN Then
                'Emissão da requerimento de antecipação da segunda via do CETRAN. 
                lArquivoTemp = "~" & CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade & "_Requerimento_de_Antecipacao_CETRAN_Segunda_Via_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
                lPdfED = lGpnProcessoPenalidadeRNImplClient.executa2ViaRequerimentoAntecipadoCetran(lProcessoPenalidadeED)
            End If

            ' A Nothing result and an empty or Nothing pdfBase64 raise separate errors, each
            ' wrapped again by the Catch below.
            If lPdfED IsNot Nothing Then
                If lPdfED.pdfBase64 <> "" Then
                    ' The first emission is printed only when the conversion succeeds. Second
                    ' copies are opened through AbrirArquivo, here passed True as the last
                    ' argument, where the other emitters pass ipFalso.
                    If eTipoEmissaoReq = Enums.enTipoEmissaoRequerimentoAntecipacao.EMISSAO Then
                        'Realiza a conversao e imprime
                        If ConvertFileFromBase64(lPdfED.pdfBase64, CGpnGen.PastaTemp & lArquivoTemp) Then
                            ImprimirArquivo(CGpnGen.PastaTemp & lArquivoTemp, ipFalso, False)
                        End If
                    Else
                        AbrirArquivo(lPdfED.pdfBase64, lArquivoTemp, CGpnGen.PastaTemp & lArquivoTemp, True)
                    End If

                    If eTipoEmissaoReq = Enums.enTipoEmissaoRequerimentoAntecipacao.EMISSAO Then
                        ' Only a first emission asks about the signature, with No as the default.
                        ' A Yes records REQUERIMENTO_DE_ANTECIPACAO_JARI using the
                        ' andamentoProcessoED built above, which carries the 424 or 524 code and
                        ' any chosen date.
                        If MsgBox("Condutor assinou o requerimento?", vbDefaultButton2 Or vbYesNo Or vbQuestion) = vbYes Then
                            lGpnEventoRNClientMain = New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                            gSubSetaDadosSessao(lGpnEventoRNClientMain)

                            Dim lOperacaoGenED As New GpnEventoWS.operacaoED()
                            lOperacaoGenED.codigoEventoEnum = GpnEventoWS.codigoEventoEnum.REQUERIMENTO_DE_ANTECIPACAO_JARI
                            lOperacaoGenED.codigoEventoEnumSpecified = True
                            ' The event service has its own andamentoProcessoED type, so a new one
                            ' is filled from the document-service record before the call. The
                            ' returned one is copied back afterwards.
                            lOperacaoGenED.andamentoProcessoED = New GpnEventoWS.andamentoProcessoED()

                            With lOperacaoGenED

                                ClonarObjeto(.andamentoProcessoED, lAndamentoProcessoED)

                                Cursor = Cursors.WaitCursor
                                lOperacaoGenED = lGpnEventoRNClientMain.executaOperacao(lOperacaoGenED)
                                Cursor = Cursors.Default

                                ClonarObjeto(lAndamentoProcessoED, lOperacaoGenED.andamentoProcessoED)

                            End With

                        End If
                    End If

                    ' Here the grid row is reloaded after every successful PDF, whether or not a
                    ' signature was recorded, unlike the notification flow.
                    AtualizaRegistroLinhaSelecionada()

                Else
                    Throw New Exception("A consulta de documentos retornou um arquivo vazio.")
                End If

            Else
                Throw New Exception("A consulta de documentos retornou um objeto nulo.")
            End If

        Catch ex As Exception

            ' The cursor is reset in case a service call failed while the wait cursor was showing,
            ' and the error is rewrapped with the original as InnerException.
            Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)

        Finally
            ' Both clients are closed on every path, including the cancelled date choice, even
            ' when the event client is still Nothing.
            CGpnGen.FechaCliente(lGpnProcessoPenalidadeRNImplClient)
            CGpnGen.FechaCliente(lGpnEventoRNClientMain)
        End Try

    End Sub


End Class
