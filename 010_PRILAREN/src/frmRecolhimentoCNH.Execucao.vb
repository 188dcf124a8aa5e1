' Builds the input for executing a CNH recall homologation, picks where the requirement is
' forwarded, and opens another module's recall screen, all from the form's controls and the
' mRecExecED record. montaExecucao runs defineRecolhimento and validaExecucao first, then packs
' named string fields made by montaCampo into a PRGPDLIB.DADOSSERVICOED collection whose contents
' depend on mIndRecolhe and miTipoRecolhe. encaminha gathers flags about the CNH and process into
' a recParamEncamED, queries two web services, and can forward the requirement with the returned
' internal key. The shown methods read mIndRecolhe, miTipoRecolhe and mRecExecED but never assign
' them.
Imports JalsaRia
Imports ZALVORO

Partial Public Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the field collection for the service call, or Nothing when validation fails, so
    ''' callers must test for Nothing before using it.
    ''' </summary>
    Private Function montaExecucao() As Object
        Dim oEntrada As Object
        Try
            ' defineRecolhimento runs before validation, so validaExecucao sees whatever state it
            ' prepares.
            defineRecolhimento()
            If Not validaExecucao() Then
                Return Nothing
            End If
            oEntrada = Nothing
            'SETA AS VARIAVEIS DE ENTRADA
            oEntrada = CreateObject("PRGPDLIB.DADOSSERVICOED")
            ' The empty collection comes from the transaction component's NewCollection and is
            ' stored in the entry's campos property before any field is added.
            Dim m As Object = CreateObject("ObveTra.CMfTransacao")
            oEntrada.campos = m.NewCollection
            If Not (oEntrada Is Nothing) Then
                oEntrada.campos.Add(montaCampo("HOMOLOGACAO-RESULT", prResultado.Value(2)))
                oEntrada.campos.Add(montaCampo("IND-RECOLHE", mIndRecolhe))
                If Not mRecExecED.recCnhED Is Nothing Then
                    ' The individual code and the observation and archive fields are sent only
                    ' when the record has recCnhED; an empty observation is left out entirely.
                    oEntrada.campos.Add(montaCampo("COD-INDIV", CStr(mRecExecED.recCnhED.codIndivKgid251)))
                    If prObservacao.Text <> String.Empty Then
                        oEntrada.campos.Add(montaCampo("OBSERVACAO", prObservacao.Text))
                    End If
                    If Not mRecExecED.recArquivado Is Nothing Then
                        'recolhimento foi reaproveitado de um que não gerou número de formulário, definir isso para evitar msg de sem AR no SGPA
                        oEntrada.campos.Add(montaCampo("IND-POSSUI-ARQUIVAMENTO", "1"))
                        ' REC-ARQUIVADA carries the internal number of the reused archived recall
                        ' record.
                        oEntrada.campos.Add(montaCampo("REC-ARQUIVADA", CStr(mRecExecED.recArquivado.nroIntRecRecolhimentoCnh)))
                    Else
                        oEntrada.campos.Add(montaCampo("IND-POSSUI-ARQUIVAMENTO", "0"))
                    End If
                End If
                If Not (mRecExecED.cnhRecolhidaArq3ED Is Nothing) Then
                    oEntrada.campos.Add(montaCampo("SEQ-RECOLH", CStr(mRecExecED.cnhRecolhidaArq3ED.seqRecolh)))
                    ' IND-TROCA-POSSE is "0" when the stored recall date differs from the date on
                    ' screen, and "1" when they match.
                    If mRecExecED.cnhRecolhidaArq3ED.samdRec <> prDataRecolheHomolog.SAMD Then
                        oEntrada.campos.Add(montaCampo("IND-TROCA-POSSE", "0"))
                    Else
                        oEntrada.campos.Add(montaCampo("IND-TROCA-POSSE", "1"))
                    End If
                Else
                    ' With no previous recall record, SEQ-RECOLH is still sent, but as an empty
                    ' string.
                    oEntrada.campos.Add(montaCampo("SEQ-RECOLH", ""))
                End If
                If chkCnhDanificada.Checked Then
                    oEntrada.campos.Add(montaCampo("IND-DANIFICADA", "1"))
                Else
                    ' The damaged flag uses "1" for checked and "2" for unchecked, not "0".
                    oEntrada.campos.Add(montaCampo("IND-DANIFICADA", "2"))
                End If
                oEntrada.campos.Add(montaCampo("TIPO-DOCTO", miTipoRecolhe))
                ' Codes "1" and "3" take document data from the screen; code "3" skips the receipt
                ' date and current holder.
                If mIndRecolhe = "1" Or mIndRecolhe = "3" Then
                    If mIndRecolhe <> "3" Then
                        oEntrada.campos.Add(montaCampo("SAMD-RECTO", prDataRecolheHomolog.SAMD))
                        oEntrada.campos.Add(montaCampo("POSSE-ATUAL", Trim(prCboPosse.Text)))
                    End If
                    ' Type 1 sends the CNH form number and issue date; any other type sends the
                    ' document's date, issuing body and number, plus the form number from its own
                    ' field.
                    If miTipoRecolhe = 1 Then
                        oEntrada.campos.Add(montaCampo("NRO-FORM-CNH", Trim(prNroDocHomolog.Text)))
                        oEntrada.campos.Add(montaCampo("SAMD-EMISSAO", prDtDocHomolog.SAMD))
                    Else
                        oEntrada.campos.Add(montaCampo("SAMD-DOCTO", prDtDocHomolog.SAMD))
                        oEntrada.campos.Add(montaCampo("ORGAO-DOCTO", Trim(prOrgDocHomolog.Text)))
                        oEntrada.campos.Add(montaCampo("NRO-DOCTO", Trim(prNroDocHomolog.Text)))
                        oEntrada.campos.Add(montaCampo("NRO-FORM-CNH", Trim(prNroFormCnhIdent.Text)))
                    End If
                Else
                    oEntrada.campos.Add(montaCampo("POSSE-ATUAL", Trim(prCboPosse.Text)))
                    ' For code "2" the document data come from the loaded record, not the screen;
                    ' other codes outside "1" and "3" send only POSSE-ATUAL.
                    If mIndRecolhe = "2" Then
                        oEntrada.campos.Add(montaCampo("NRO-FORM-CNH", Trim(prNroFormCnhIdent.Text)))
                        'CNHs Novas não podem ser recolhidas por suspensão, e quando OUTROS ele só seleciona se for Vencida
                        If miTipoRecolhe = 1 Then
                            oEntrada.campos.Add(montaCampo("SAMD-EMISSAO", CStr(mRecExecED.recCnhED.cnhSamdEmissao)))
                        Else
                            oEntrada.campos.Add(montaCampo("SAMD-DOCTO", CStr(mRecExecED.samdDocRecolhe)))
                            oEntrada.campos.Add(montaCampo("ORGAO-DOCTO", mRecExecED.orgaoDocRecolhe))
                            oEntrada.campos.Add(montaCampo("NRO-DOCTO", mRecExecED.nroDocRecolhe))
                        End If
                        ' The receipt date falls back in order: the screen date if positive, then
                        ' the protocol receipt date if specified and positive, then the protocol
                        ' opening date.
                        If prDataRecolheHomolog.SAMD > 0 Then
                            oEntrada.campos.Add(montaCampo("SAMD-RECTO", prDataRecolheHomolog.SAMD))
                        ElseIf mRecExecED.samdRecolheProtocoloSpecified And mRecExecED.samdRecolheProtocolo > 0 Then
                            oEntrada.campos.Add(montaCampo("SAMD-RECTO", CStr(mRecExecED.samdRecolheProtocolo)))
                        Else
                            oEntrada.campos.Add(montaCampo("SAMD-RECTO", CStr(mRecExecED.samdAbertProtocolo)))
                        End If
                    End If
                End If
            End If
            Return oEntrada
        Catch ex As Exception
            ' The exception is rewrapped with the same message, and the original is kept as
            ' InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' When bEncaminha is False, the panel is still filled with parameters and the service's
    ''' answer, but nothing is forwarded.
    ''' </summary>
    Private Sub encaminha(ByVal bEncaminha As Boolean)

        Dim oParametro As New ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED
        Dim oEncaminhamento As ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED
        Dim iCodServ As Integer
        Dim dtFimVal As Date
        Dim dtValCh As Date

        ' The service code is looked up at the start but is used only in the final forwarding
        ' call.
        iCodServ = goGPDLib.BuscaCodServico("REC-CNH")
        dtValCh = JalsaRia.CFunGen.ForData(CStr(mRecExecED.recCnhED.cnhSamdValidade))
        'Testei isso pra validar se a validade da CNH é maior que a data de hoje (para poder enviar para vistoria)
        dtFimVal = dtValCh.AddDays(30)
        ' The CNH counts as expired only once the validity plus 30 days is before today: validity
        ' 20 days ago gives a limit 10 days ahead (not expired), 40 days ago gives 10 days past
        ' (expired).
        oParametro.cnhVencida = (dtFimVal.Date < Date.Now.Date)
        ' Each ...Specified flag is set to True so the web-service proxy serializes the value; a
        ' flag left False means the field is not sent.
        oParametro.cnhVencidaSpecified = True
        oParametro.cnhDanificada = chkCnhDanificada.Checked
        oParametro.cnhDanificadaSpecified = True

        'Homologação de recolhimento por Apreensão, Destruição ou Furto/Roubo
        If mIndRecolhe = "1" Or mIndRecolhe = "3" Then
            'Definir se CNH informada no recolhimento é a mais atual
            oParametro.ultimaViaEmitida = (CInt(If(miTipoRecolhe = 1, prNroDocHomolog.Text, prNroFormCnhIdent.Text)) = mRecExecED.recCnhED.cnhNroForm)
            ' CInt on non-numeric text throws, and encaminha has no handler, so the exception
            ' reaches its caller.
            oParametro.ultimaViaEmitidaSpecified = True
        Else
            'Apreensão
            If mIndRecolhe = "2" Then
                'Definir se CNH informada No Recolhimento é igual a ultima via emitida
                'Tipo de recolhimento Apreensão homologado pela TNA
                oParametro.ultimaViaEmitida = (mRecExecED.cnhNroForm.Equals(mRecExecED.recCnhED.cnhNroForm))
                oParametro.ultimaViaEmitidaSpecified = True
            Else
                'Outros
                If mIndRecolhe = "5" Then
                    ' Code "5" always reports a non-latest copy; any other code leaves
                    ' ultimaViaEmitida unspecified.
                    oParametro.ultimaViaEmitida = False
                    oParametro.ultimaViaEmitidaSpecified = True
                End If
            End If
        End If
        'Definir se processo está bloqueado
        oParametro.processoBloqueado = (If(mRecExecED.recCnhED.indRecolhe = 2, True, False))
        ' processoBloqueado is True only when the record's indRecolhe equals 2.
        oParametro.processoBloqueadoSpecified = True
        ' Each client is disposed at End Using; session data is set on it before the service call.
        Using gpnIni = New ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(gpnIni)
            Dim oProcesso As New ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
            oProcesso.codIndivKgid251 = mRecExecED.recCnhED.codIndivKgid251
            oProcesso.codIndivKgid251Specified = True
            Dim processos() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED = gpnIni.consultaSePossuiProcessoAtivoNoGpn(oProcesso)
            If Not (processos Is Nothing) Then
                ' A Nothing result and an empty array both give processoAtivoGPN = False.
                oParametro.processoAtivoGPN = If(processos.Length > 0, True, False)
            Else
                oParametro.processoAtivoGPN = False
            End If
            oParametro.processoAtivoGPNSpecified = True
        End Using
        ' The panel is filled first with the request parameters, then again with the service's
        ' answer.
        montaPainelEncaminhamento(oParametro)

        Using gpnIni = New ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("HabRecRecolhimentoCnh"))
            CGpnGen.gSubSetaDadosSessao(gpnIni)
            oEncaminhamento = gpnIni.obtemChaveInternaEncaminhamentoAutomatico(oParametro)
        End Using
        montaPainelEncaminhamento(oEncaminhamento)

        If bEncaminha Then
            ' If the service returns Nothing, no forwarding happens and no message is shown.
            If Not oEncaminhamento Is Nothing Then
                If moGpdReq.EncaminhaAutomatico(mlNroReq, oEncaminhamento.chaveInterna, iCodServ) Then
                    Dim stString As New System.Text.StringBuilder
                    stString.Append("Requerimento homologado.")
                    stString.AppendLine()
                    stString.Append("Encaminhado para ")
                    ' Only the key "ENCAMCOFRE" is reported as Cofre; any other returned key is
                    ' reported as Fragmentação.
                    If oEncaminhamento.chaveInterna.Equals("ENCAMCOFRE") Then
                        stString.Append("Cofre.")
                    Else
                        stString.Append("Fragmentação.")
                    End If
                    goGeral.FunGen.Aviso(stString.ToString, Nothing)
                Else
                    goGeral.FunGen.Aviso("Requerimento não encaminhado.", Nothing)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no recCnhED is loaded; otherwise it passes the individual code, name and
    ''' CNH number to the PRAGIDPROCESSO module.
    ''' </summary>
    Private Sub abreRelhimentoHAB()
        Try

            Cursor = Cursors.WaitCursor
            If Not mRecExecED.recCnhED Is Nothing Then
                If Not goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing Then
                    goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWRecolhimentoCNH(mRecExecED.recCnhED.codIndivKgid251, mRecExecED.recCnhED.nome, "", mRecExecED.recCnhED.cnhNumero, "")
                Else
                    goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
                End If
            End If
            ' The cursor is reset on both the normal and the exception path, so a failure does not
            ' leave the wait cursor showing.
            Cursor = Cursors.Default
        Catch EX As Exception
            Cursor = Cursors.Default
            Throw New Exception(EX.Message, EX)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps a name and value into a PRGPDLIB.CAMPOED; a Nothing value becomes an empty string, and
    ''' numeric arguments arrive already converted to String.
    ''' </summary>
    Private Function montaCampo(ByVal sNomeCampo As String, ByVal sValor As String) As Object
        Dim oCampo As Object
        oCampo = Nothing
        oCampo = CreateObject("PRGPDLIB.CAMPOED")
        oCampo.nome = sNomeCampo
        If Not (sValor Is Nothing) Then
            oCampo.valor = sValor
        Else
            oCampo.valor = ""
        End If
        Return oCampo
    End Function

End Class
