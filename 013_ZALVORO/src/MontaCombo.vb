' Fills combo controls with reference lists, almost all fetched from WCF service clients and a few
' from a database recordset or a shared domain-table helper. Each service-backed method follows
' the same order: clear the combo, build a client from GetBind and a named endpoint, call
' gSubSetaDadosSessao on it, build a filter ED (usually active rows only) and a one-key sort, call
' the list operation, bind the result with DisplayMember and ValueMember, and close the client in
' Finally. Some lists feed others: the nroIntAgrup value of the agrupador combo filters the local
' combo, and the codEtapa value of the etapa combo can filter events. Most service-backed methods
' treat a Nothing or empty result as an error, while a few just leave the combo empty.
Imports Teltalix.Infra.Servico
Imports Teltalix.Infra.Servico.Cliente
Imports ObveTra
Imports JalsaRia
Imports System.Collections.Generic
Imports System.ServiceModel.Channels

Public Class MontaCombo

#Region "COMBOS DE TIPOS"

    ''' <summary>
    ''' Fills the combo with active types sorted by descricao, optionally narrowed to one type id. A
    ''' Nothing result leaves the combo empty without error, and ValueMember and DisplayMember are
    ''' set only when a list arrived. With bIncluiExtras the two fixed rows are appended afterwards,
    ''' so they appear even when the service returned nothing.
    ''' </summary>
    Public Sub MontaComboTipoOrgao(ByRef oCombo As prCombo, _
                                  Optional ByVal iTipoOrgao As Integer = 0, _
                                  Optional ByVal bIncluiExtras As Boolean = False)

        ' Starts as Nothing so that the Finally block can pass a variable to FechaCliente even
        ' when the constructor itself threw.
        Dim tipoOrgaoRN As GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient = Nothing
        Dim TipoOrgaoLista() As GpnTipoOrgaoOficialWS.tipoOrgaoOficialED
        Dim TipoOrgaoED As GpnTipoOrgaoOficialWS.tipoOrgaoOficialED
        Dim PropLista As GpnTipoOrgaoOficialWS.propriedadesLista

        Try
            oCombo.Clear()
            ' "GpnTipoOrgaoOficial" is the endpoint key passed to GetEndpointAddress, and GetBind
            ' supplies the binding that every client in this class uses.
            tipoOrgaoRN = New GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(GetBind, GetEndpointAddress("GpnTipoOrgaoOficial"))
            ' gSubSetaDadosSessao runs on the client before any request, the same order that every
            ' service-backed method here follows.
            Call gSubSetaDadosSessao(tipoOrgaoRN)
            TipoOrgaoED = New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED With {.indAtivo = "S"}
            ' The ordem array has one element, so the service gets a single sort key: descricao
            ' ascending.
            PropLista = New GpnTipoOrgaoOficialWS.propriedadesLista With {.ordenacao = New GpnTipoOrgaoOficialWS.ordem(0) {}}
            PropLista.ordenacao(0) = New GpnTipoOrgaoOficialWS.ordem With {.propriedade = "descricao", .crescente = True}

            ' Zero or a negative id means no type filter. For example, iTipoOrgao = 3 sends
            ' nroIntTipoOrgaoOficial = 3, while the default 0 returns every active type.
            If iTipoOrgao > 0 Then
                TipoOrgaoED.nroIntTipoOrgaoOficial = iTipoOrgao
                ' In the generated proxy, the Specified flag decides whether the optional value is
                ' serialized at all. Setting only the value would send no filter.
                TipoOrgaoED.nroIntTipoOrgaoOficialSpecified = True
            End If

            TipoOrgaoLista = tipoOrgaoRN.lista(TipoOrgaoED, PropLista)

            If TipoOrgaoLista IsNot Nothing Then
                oCombo.AddItem(TipoOrgaoLista)
                oCombo.ValueMember = "nroIntTipoOrgaoOficial"
                oCombo.DisplayMember = "descricao"
            End If

            If bIncluiExtras = True Then
                ' These rows carry only a descricao and no id, so code that reads the selection
                ' must recognise them by their text. The -1 is passed to prCombo.AddItem as given.
                oCombo.AddItem(New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED With {.descricao = "CFC"}, -1)
                oCombo.AddItem(New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED With {.descricao = "Outros"}, -1)
            End If

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure, so the client is closed even when lista throws.
            FechaCliente(tipoOrgaoRN)
        End Try

    End Sub

    ''' <summary>
    ''' Lists active vara records sorted by descricao, filtered by type id when iTipoOrgao &gt; 0,
    ''' and binds nroIntVara as the value. It adds no blank row, and it leaves the combo empty
    ''' instead of throwing when the service returns Nothing.
    ''' </summary>
    Public Sub MontaComboOrgaoOficial(ByRef oCombo As prCombo, _
                                Optional ByVal iTipoOrgao As Integer = 0)

        Dim orgaoRN As GpnVaraWS.GpnVaraRNImplClient = Nothing
        Dim OrgaoLista() As GpnVaraWS.varaED
        Dim OrgaoED As GpnVaraWS.varaED
        Dim PropLista As GpnVaraWS.propriedadesLista

        Try

            oCombo.Clear()
            orgaoRN = New GpnVaraWS.GpnVaraRNImplClient(GetBind, GetEndpointAddress("GpnVara"))
            Call gSubSetaDadosSessao(orgaoRN)
            OrgaoED = New GpnVaraWS.varaED With {.indAtivo = "S"}
            PropLista = New GpnVaraWS.propriedadesLista With {.ordenacao = New GpnVaraWS.ordem(0) {}}
            PropLista.ordenacao(0) = New GpnVaraWS.ordem With {.propriedade = "descricao", .crescente = True}

            If iTipoOrgao > 0 Then
                OrgaoED.nroIntTipoOrgaoOficial = iTipoOrgao
                OrgaoED.nroIntTipoOrgaoOficialSpecified = True
            End If

            OrgaoLista = orgaoRN.lista(OrgaoED, PropLista)
            If OrgaoLista IsNot Nothing Then
                oCombo.AddItem(OrgaoLista)
                oCombo.ValueMember = "nroIntVara"
                oCombo.DisplayMember = "descricao"
            End If

        Catch ex As Exception
            Throw ex
        Finally
            FechaCliente(orgaoRN)
        End Try

    End Sub

    ''' <summary>
    ''' Lists professionals of the single type in tpProfisLista, sorted by nome and keyed by cpf,
    ''' optionally restricted to one company. A Nothing result leaves the combo empty with no error.
    ''' </summary>
    Public Sub MontaComboDestinatarioOficioCFC(ByRef oCombo As prCombo, _
                                       Optional ByVal sCodEmpresa As String = "")
        Dim DestinoRN As TelvaDor.DetProfissionalRNImplClient = Nothing
        Dim DestinoLista() As TelvaDor.profissionalED
        Dim DestinoED As TelvaDor.profissionalPesqED
        Dim PropLista As TelvaDor.propriedadesLista

        Dim saEmpresa() As String
        Dim lstTipo As List(Of Nullable(Of Short))

        Try
            oCombo.Clear()

            DestinoRN = New TelvaDor.DetProfissionalRNImplClient(GetBind, GetEndpointAddress("DetProfissional"))
            Call gSubSetaDadosSessao(DestinoRN)

            'Somente os interessados do tipo pessoal CFC poderao ser selecionados
            'como destinatários do ofício gerador de Orientação de Infração
            lstTipo = New List(Of Nullable(Of Short))
            lstTipo.Add(5)

            PropLista = New TelvaDor.propriedadesLista With {.ordenacao = New TelvaDor.ordem(0) {}}
            PropLista.ordenacao(0) = New TelvaDor.ordem With {.propriedade = "nome", .crescente = True}
            DestinoED = New TelvaDor.profissionalPesqED With {.tpProfisLista = lstTipo.ToArray}

            ' Only the text before the first hyphen is sent as the company code, so "123-Matriz"
            ' sends codEmpresa "123". A string without a hyphen is sent whole, and an empty string
            ' skips the company filter.
            If sCodEmpresa <> "" Then
                saEmpresa = sCodEmpresa.Split(CChar("-"))
                DestinoED.codEmpresa = saEmpresa(0)
            End If
            DestinoLista = DestinoRN.lista(DestinoED, PropLista)

            'Destinatários
            If DestinoLista IsNot Nothing Then
                oCombo.AddItem(DestinoLista)
                oCombo.ValueMember = "cpf"
                oCombo.DisplayMember = "nome"
            End If
        Catch ex As Exception
            Throw ex
        Finally
            FechaCliente(DestinoRN)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Loads active agrupadores and binds nroIntAgrup as the value, which is the kind of id
    ''' MontaComboLocalEncaminhamento takes as nroIntAgrupador. oCombo is a late-bound Object, so
    ''' Clear, AddItem and the member properties are resolved at run time on whatever control is
    ''' passed.
    ''' </summary>
    Public Sub MontaComboAgrupadorLocalEncam(ByRef oCombo As Object, ByVal bLinhaBranco As Boolean)
        Dim oWSGpn As GpnGpdWS.GpnGpdRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWSGpn = New GpnGpdWS.GpnGpdRNImplClient(GetBind, GetEndpointAddress("GpnGpd"))
            Call gSubSetaDadosSessao(oWSGpn)

            ' Here the active flag is an integer (1) with its Specified flag, not the "S" string
            ' that the other services take in indAtivo.
            Dim oEDAgrupador As New GpnGpdWS.agrupLocalEncamED With {.ativoSpecified = True, .ativo = 1}
            Dim oAgrupadores As GpnGpdWS.agrupLocalEncamED() = oWSGpn.listaAgrupadoresLocalEncam(oEDAgrupador)
            If oAgrupadores IsNot Nothing Then
                ' Empty and Nothing results both throw, so the caller gets either a filled combo
                ' or an exception, never a silently empty one.
                If oAgrupadores.Length > 0 Then

                    '1a linha do combo de agrupador
                    If bLinhaBranco Then
                        oCombo.AddItem(New GpnGpdWS.agrupLocalEncamED)
                    End If

                    oCombo.AddItem(oAgrupadores)
                    oCombo.DisplayMember = "descrAgrup"
                    oCombo.ValueMember = "nroIntAgrup"

                Else
                    Throw New Exception("A consulta de Agrupadores retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Agrupadores retornou nula.")
            End If
        Catch ex As Exception
            ' Wrapping keeps the original message as the new message and the original exception as
            ' InnerException. A caller that catches a specific exception type will therefore only
            ' see System.Exception.
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWSGpn)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the locals of one agrupador, active rows only. nroIntAgrup is always sent with
    ''' Specified True, so 0 asks for the locals of agrupador 0 rather than for all locals.
    ''' </summary>
    Public Sub MontaComboLocalEncaminhamento(ByRef oCombo As Object, ByVal nroIntAgrupador As Integer, ByVal bLinhaBranco As Boolean)
        Dim oWSGpn As GpnGpdWS.GpnGpdRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWSGpn = New GpnGpdWS.GpnGpdRNImplClient(GetBind, GetEndpointAddress("GpnGpd"))
            Call gSubSetaDadosSessao(oWSGpn)

            Dim oEDLocalEncam As New GpnGpdWS.localEncamED With {.ativoSpecified = True, .ativo = 1, .nroIntAgrupSpecified = True, .nroIntAgrup = nroIntAgrupador}
            Dim oLocaisEncam As GpnGpdWS.localEncamED() = oWSGpn.listaLocaisEncaminhamento(oEDLocalEncam)
            If oLocaisEncam IsNot Nothing Then
                If oLocaisEncam.Length > 0 Then

                    '1a linha do combo de local de encaminhamento
                    If bLinhaBranco Then
                        oCombo.AddItem(New GpnGpdWS.localEncamED)
                    End If

                    oCombo.AddItem(oLocaisEncam)
                    oCombo.DisplayMember = "descrLocal"
                    oCombo.ValueMember = "nroIntLocal"
                Else
                    Throw New Exception("A consulta de Locais retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Locais retornou nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWSGpn)
        End Try
    End Sub

    ''' <summary>
    ''' Lists active cancellation motives sorted by descricao and keyed by nroIntMotCancelPenl, with
    ''' an optional blank first row. An empty or Nothing result throws, whereas
    ''' MontarComboMotivoCancelamentoPenalidade fills the same data but stays silent in those cases.
    ''' </summary>
    Public Sub MontaComboMotivoCancelamentoPenalidade(ByRef oCombo As Object, ByVal bLinhaBranco As Boolean)
        Dim oWS As GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWS = New GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnMotivoCancelamentoPenalidade"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnMotivoCancelamentoPenalidadeWS.propriedadesLista
            oPropLista.ordenacao = New GpnMotivoCancelamentoPenalidadeWS.ordem(0) {}
            oPropLista.ordenacao(0) = New GpnMotivoCancelamentoPenalidadeWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oMots As GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED() = _
                oWS.lista(New GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED With {.indAtivo = "S"}, _
                          oPropLista)
            If oMots IsNot Nothing Then
                If oMots.Length > 0 Then

                    '1a linha do combo do motivo
                    If bLinhaBranco Then
                        oCombo.AddItem(New GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED)
                    End If

                    oCombo.AddItem(oMots)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntMotCancelPenl"
                Else
                    Throw New Exception("A pesquisa de motivos de cancelamento de penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de motivos de cancelamento de penalidade retornou um objeto nulo.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' bAtivo adds the indAtivo = "S" filter; with bAtivo False the ED is sent with no field set.
    ''' bTodas picks one of two service operations, listaTodasOrigemMedidaAdm or
    ''' listaOrigemMedidaAdm. Both get the same filter and sort, and the service decides which rows
    ''' each returns.
    ''' </summary>
    Public Sub MontaComboOrigem(ByRef oCombo As Object, ByVal bLinhaBranco As Boolean, ByVal bAtivo As Boolean, ByVal bTodas As Boolean)
        Dim oWS As GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWS = New GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(GetBind, GetEndpointAddress("GpnProcessoPenalidadeManual"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnProcessoPenalidadeManualWS.propriedadesLista
            oPropLista.ordenacao = New GpnProcessoPenalidadeManualWS.ordem(0) {}
            oPropLista.ordenacao(0) = New GpnProcessoPenalidadeManualWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oED = New GpnProcessoPenalidadeManualWS.origemMedidaAdmED
            If bAtivo Then oED.indAtivo = "S"

            Dim oOrigens As GpnProcessoPenalidadeManualWS.origemMedidaAdmED()
            If bTodas Then
                oOrigens = oWS.listaTodasOrigemMedidaAdm(oED, oPropLista)
            Else
                oOrigens = oWS.listaOrigemMedidaAdm(oED, oPropLista)
            End If

            If Not oOrigens Is Nothing Then
                If oOrigens.Length > 0 Then
                    If bLinhaBranco Then oCombo.AddItem(New GpnProcessoPenalidadeManualWS.origemMedidaAdmED)
                    oCombo.AddItem(oOrigens)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntOrigemMedAdm"
                Else
                    Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' Delegates to the shared domain helper with the domain name "GPNSITUACAOPROC". No service
    ''' client is opened, so there is no Finally and nothing to close. The trailing False, False, 1,
    ''' 1 arguments are passed through as they stand.
    ''' </summary>
    Public Sub MontaComboSituacaoProcesso(ByRef oCombo As Object)
        Try
            oCombo.Clear()
            CGpnGen.goGeral.TrataBD.MontaComboDominio2(oCombo, "GPNSITUACAOPROC", False, False, 1, 1)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists active etapas keyed by codEtapa. bSemCodigo switches sort and display together: with
    ''' False it sorts by codEtapa and displays the pattern naming codEtapa and descricao; with True
    ''' it uses descricao for both. The value stays codEtapa either way, which MontaComboListaEvento
    ''' accepts as iCodEtapa.
    ''' </summary>
    Public Sub MontaComboEtapa(ByRef oCombo As Object, ByVal b1aLinhaEmBranco As Boolean,
                               Optional ByVal bSemCodigo As Boolean = False)
        Dim oWSGpn As GpnEtapaWS.GpnEtapaRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWSGpn = New GpnEtapaWS.GpnEtapaRNImplClient(GetBind, GetEndpointAddress("GpnEtapa"))
            Call gSubSetaDadosSessao(oWSGpn)

            Dim PropLista As New GpnEtapaWS.propriedadesLista
            PropLista.ordenacao = New GpnEtapaWS.ordem(0) {}
            ' IIf returns Object, and the chosen string is converted when it is assigned to the
            ' String property.
            PropLista.ordenacao(0) = New GpnEtapaWS.ordem With {.propriedade = IIf(bSemCodigo, "descricao", "codEtapa"), .crescente = True}

            Dim oEtapas As GpnEtapaWS.etapaED() = oWSGpn.lista(New GpnEtapaWS.etapaED With {.indAtivo = "S"},
                                                               PropLista)
            If oEtapas IsNot Nothing Then
                If oEtapas.Length > 0 Then

                    '1a linha do combo do TPP
                    If b1aLinhaEmBranco Then
                        oCombo.AddItem(New GpnEtapaWS.etapaED)
                    End If

                    oCombo.AddItem(oEtapas)
                    ' The string goes to DisplayMember as given and names two properties rather
                    ' than one, so how the text is rendered is up to the control.
                    oCombo.DisplayMember = IIf(bSemCodigo, "descricao", "'codEtapa' - 'descricao'")
                    oCombo.ValueMember = "codEtapa"
                Else
                    Throw New Exception("A consulta de etapas ativas retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de etapas ativas retornou nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWSGpn)
        End Try

    End Sub

    ''' <summary>
    ''' Reads distinct AMP_LEGAL values straight from the INFRACOES table through gdbGpd, without a
    ''' service. It normalizes the numeric values, drops duplicates that appear after normalizing,
    ''' and adds the results right-aligned to the widest value. Items are appended to whatever the
    ''' combo already holds.
    ''' </summary>
    Public Sub MontaComboAmparoLegal(ByRef oCombo As prCombo)
        Try
            Dim maxLen As Integer = 0
            Dim listaAmparo As New List(Of String)
            Dim oRs As PRRecordSet = gdbGpd.OpenPRRecordSet("SELECT DISTINCT AMP_LEGAL FROM INFRACOES")
            oRs.MoveFirst()
            While Not oRs.EOF()
                ' Val reads the leading number, so "012" gives 12 and is stored as "12", while
                ' text such as "Art. 5" gives 0 and is kept as written. IIf evaluates both
                ' branches, so every Fields read runs for each row.
                Dim flegal As String = IIf(Val(oRs.Fields("AMP_LEGAL").Value) = 0, oRs.Fields("AMP_LEGAL").Value, Val(oRs.Fields("AMP_LEGAL").Value))
                ' Normalizing can make distinct database values equal, for example "07" and "7"
                ' both become "7". This check keeps only the first, even though the SQL already
                ' used DISTINCT.
                If Not listaAmparo.Contains(flegal) Then
                    listaAmparo.Add(flegal)
                    If maxLen < flegal.Length Then maxLen = flegal.Length
                End If
                oRs.MoveNext()
            End While
            For Each s As String In listaAmparo
                ' Left-padding to the longest entry right-aligns the values: with maxLen 3, "7"
                ' becomes "  7". The items keep the order in which they were first seen; they are
                ' not sorted.
                oCombo.AddItem(s.PadLeft(maxLen, " "))
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fills from the "GPNTIPOTEXTO" domain through the same helper as MontaComboSituacaoProcesso,
    ''' and sets ValueCol to 1 only after that fill. oCombo is passed ByVal, but because it is a
    ''' reference type, Clear and the fill still act on the caller's control.
    ''' </summary>
    Public Sub MontaComboTipoTexto(oCombo As prCombo)
        Try
            oCombo.Clear()
            CGpnGen.goGeral.TrataBD.MontaComboDominio2(oCombo, "GPNTIPOTEXTO", False, False, 1, 1)
            oCombo.ValueCol = 1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Lists active events, sorted and displayed by code unless bSemCodigo is True, and keyed by
    ''' codEvento. iCodEtapa &gt; 0 narrows them to one etapa, such as a codEtapa value from the
    ''' MontaComboEtapa combo. There is no blank-row option.
    ''' </summary>
    Public Sub MontaComboListaEvento(ByRef oCombo As Object, Optional ByVal iCodEtapa As Integer = 0, Optional ByVal bSemCodigo As Boolean = False)
        Dim oWS As GpnEventoWS.GpnEventoRNImplClient = Nothing
        Dim oEventos() As GpnEventoWS.eventoED
        Dim oED As GpnEventoWS.eventoED
        Dim PropLista As GpnEventoWS.propriedadesLista

        Try
            oCombo.Clear()

            oWS = New GpnEventoWS.GpnEventoRNImplClient(GetBind, GetEndpointAddress("GpnEvento"))
            Call gSubSetaDadosSessao(oWS)

            PropLista = New GpnEventoWS.propriedadesLista
            PropLista.ordenacao = New GpnEventoWS.ordem(0) {}
            PropLista.ordenacao(0) = New GpnEventoWS.ordem With {.propriedade = IIf(bSemCodigo, "descricao", "codEvento"), .crescente = True}

            oED = New GpnEventoWS.eventoED With {.indAtivo = "S"}
            If iCodEtapa > 0 Then
                oED.codEtapa = iCodEtapa
                oED.codEtapaSpecified = True
            End If

            oEventos = oWS.lista(oED, PropLista)
            If oEventos IsNot Nothing Then
                If oEventos.Length > 0 Then
                    oCombo.AddItem(oEventos)
                    oCombo.DisplayMember = IIf(bSemCodigo, "descricao", "'codEvento' - 'descricao'")
                    oCombo.ValueMember = "codEvento"
                Else
                    Throw New Exception("A pesquisa de eventos retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de eventos retornou uma lista nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' bEncManual restricts the active motives to tpEncerramento = 2; with the default False, every
    ''' active motive is returned. Rows are keyed by nroIntMotEncerrPenl.
    ''' </summary>
    Public Sub MontaComboMotEncer(ByRef oCombo As Object, Optional ByVal bEncManual As Boolean = False)
        Dim oWS As GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWS = New GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnMotivoEncerramentoPenalidade"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnMotivoEncerramentoPenalidadeWS.propriedadesLista With {.ordenacao = New GpnMotivoEncerramentoPenalidadeWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnMotivoEncerramentoPenalidadeWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oED = New GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED() With {.indAtivo = "S"}
            If bEncManual Then
                oED.tpEncerramento = 2
                oED.tpEncerramentoSpecified = True
            End If
            Dim oMots = oWS.lista(oED, oPropLista)
            If oMots IsNot Nothing Then
                If oMots.Length > 0 Then
                    oCombo.AddItem(oMots)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntMotEncerrPenl"
                Else
                    Throw New Exception("A pesquisa de motivos de encerramento de penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de motivos de encerramento de penalidade retornou um objeto nulo.")
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

#Region "Inclusões Externas"

    ''' <summary>
    ''' Follows the same flow as the other lists, but the optional blank row is inserted into a List
    ''' at index 0 before a single AddItem call. The combo therefore receives one array whose first
    ''' element is the blank ED.
    ''' </summary>
    Public Sub MontaComboTpDocExt(ByRef oCombo As prCombo, ByVal b1aLinhaEmBranco As Boolean)

        Dim oWS As GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient = Nothing
        Try
            oCombo.Clear()
            oWS = New GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient(GetBind, GetEndpointAddress("GpnTipoDocumentoExterno"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnTipoDocumentoExternoWS.propriedadesLista With {.ordenacao = New GpnTipoDocumentoExternoWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnTipoDocumentoExternoWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oED = New GpnTipoDocumentoExternoWS.tipoDocumentoExternoED() With {.indAtivo = "S"}
            Dim aCombos = oWS.lista(oED, oPropLista)

            If aCombos IsNot Nothing Then
                If aCombos.Length > 0 Then

                    ' The service array is copied into a List so that Insert(0, …) can put the
                    ' blank row in front of the fetched rows.
                    Dim oLista As New List(Of GpnTipoDocumentoExternoWS.tipoDocumentoExternoED)
                    oLista.AddRange(aCombos)
                    If b1aLinhaEmBranco Then oLista.Insert(0, New GpnTipoDocumentoExternoWS.tipoDocumentoExternoED)

                    oCombo.AddItem(oLista.ToArray)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntTpDocExterno"
                Else
                    Throw New Exception("A consulta de tipo de documentos externo ativos retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de tipo de documentos externo ativos retornou nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' The client lives in a Using block, so it is disposed at End Using, also when an exception is
    ''' thrown inside, instead of being passed to FechaCliente.
    ''' </summary>
    Public Sub MontaComboTipoDoc(ByRef oCombo As prCombo, ByVal b1aLinhaEmBranco As Boolean)

        Try
            oCombo.Clear()
            Using oWS As GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient = New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(GetBind, GetEndpointAddress("GpnTipoDocumento"))
                Call gSubSetaDadosSessao(oWS)

                Dim oPropLista = New GpnTipoDocumentoWS.propriedadesLista() With {.ordenacao = New GpnTipoDocumentoWS.ordem(0) {}}
                oPropLista.ordenacao(0) = New GpnTipoDocumentoWS.ordem With {.propriedade = "descricao", .crescente = True}

                Dim oED = New GpnTipoDocumentoWS.tipoDocumentoED() With {.indAtivo = "S"}
                Dim aCombos = oWS.lista(oED, oPropLista)
                If aCombos IsNot Nothing Then
                    If aCombos.Length > 0 Then

                        Dim oLista As New List(Of GpnTipoDocumentoWS.tipoDocumentoED)
                        oLista.AddRange(aCombos)
                        If b1aLinhaEmBranco Then oLista.Insert(0, New GpnTipoDocumentoWS.tipoDocumentoED)

                        oCombo.AddItem(oLista.ToArray)
                        oCombo.DisplayMember = "descricao"
                        oCombo.ValueMember = "nroIntTipoDoc"
                    Else
                        Throw New Exception("A consulta de tipo de documentos ativos retornou uma lista vazia.")
                    End If
                Else
                    Throw New Exception("A consulta de tipo de documentos ativos retornou nula.")
                End If
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


#End Region

#Region "METODOS NOVOS"


    ''' <summary>
    ''' Lists active varas, optionally by type, and fills the optional oEmail combo from the same
    ''' rows. Both combos then share nroIntVara as the value and their indices line up, including
    ''' the blank first row. A non-empty sSiglaSetor sets descSetor and calls listaOrgaosAtivos;
    ''' otherwise lista is used.
    ''' </summary>
    Public Sub MontaComboVara(ByRef oCombo As prCombo, ByVal b1aLinhaEmBranco As Boolean, Optional codTipoOrgao As Integer = 0, Optional ByVal oEmail As prCombo = Nothing, Optional ByVal sSiglaSetor As String = "")
        Dim smsg As String
        Dim oWS As GpnVaraWS.GpnVaraRNImplClient = Nothing
        Try
            oCombo.Clear()
            ' Both combos are cleared before the request, so after a failure neither keeps rows
            ' from an earlier fill.
            If oEmail IsNot Nothing Then oEmail.Clear()
            oWS = New GpnVaraWS.GpnVaraRNImplClient(GetBind, GetEndpointAddress("GpnVara"))
            Call gSubSetaDadosSessao(oWS)
            Dim oPropLista = New GpnVaraWS.propriedadesLista With {.ordenacao = New GpnVaraWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnVaraWS.ordem With {.propriedade = "descricao", .crescente = True}
            Dim oED As GpnVaraWS.varaED = New GpnVaraWS.varaED With {.indAtivo = "S"}

            If codTipoOrgao > 0 Then

                oED.nroIntTipoOrgaoOficial = codTipoOrgao
                oED.nroIntTipoOrgaoOficialSpecified = True

            End If

            Dim oVaras As GpnVaraWS.varaED()
            If sSiglaSetor <> "" Then
                oED.descSetor = sSiglaSetor
                oVaras = oWS.listaOrgaosAtivos(oED, oPropLista)
            Else
                oVaras = oWS.lista(oED, oPropLista)
            End If

            If Not oVaras Is Nothing Then

                If oVaras.Length > 0 Then
                    Dim oLista As New List(Of GpnVaraWS.varaED)
                    oLista.AddRange(oVaras)
                    If b1aLinhaEmBranco Then oLista.Insert(0, New GpnVaraWS.varaED)

                    oCombo.AddItem(oLista.ToArray)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntVara"

                    If Not oEmail Is Nothing Then
                        ' ToArray is called again, which gives a separate array holding the same
                        ' ED objects. oEmail shows each row's emailContato, and row i in both
                        ' combos refers to the same vara.
                        oEmail.AddItem(oLista.ToArray)
                        oEmail.DisplayMember = "emailContato"
                        oEmail.ValueMember = "nroIntVara"
                    End If
                Else


                    ' The sector suffix is added only when a sector filter was sent, giving
                    ' "...não encontrou resultado associado ao seu setor".
                    smsg = "A consulta de órgãos oficiais não encontrou resultado "
                    If sSiglaSetor <> "" Then
                        smsg &= "associado ao seu setor"
                    End If
                    Throw New Exception(smsg)
                End If

            Else

                smsg = "A consulta de órgãos oficiais não encontrou resultado "
                If sSiglaSetor <> "" Then
                    smsg &= "associado ao seu setor"
                End If
                Throw New Exception(smsg)

            End If

        Catch ex As Exception
            Throw ex
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' This overload is chosen when the second argument is a Boolean. It lists active types only,
    ''' with no type-id filter and no extra rows, and a Nothing or empty result throws instead of
    ''' leaving the combo empty.
    ''' </summary>
    Public Sub MontaComboTipoOrgao(ByRef oCombo As prCombo, ByVal b1aLinhaEmBranco As Boolean)

        Dim oWS As GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient = Nothing
        Try
            oCombo.Clear()

            oWS = New GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(GetBind, GetEndpointAddress("GpnTipoOrgaoOficial"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnTipoOrgaoOficialWS.propriedadesLista With {.ordenacao = New GpnTipoOrgaoOficialWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnTipoOrgaoOficialWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oED = New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED() With {.indAtivo = "S"}
            Dim aCombos = oWS.lista(oED, oPropLista)

            If aCombos IsNot Nothing Then
                If aCombos.Length > 0 Then

                    Dim oLista As New List(Of GpnTipoOrgaoOficialWS.tipoOrgaoOficialED)
                    oLista.AddRange(aCombos)
                    If b1aLinhaEmBranco Then oLista.Insert(0, New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED)

                    oCombo.AddItem(oLista.ToArray)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntTipoOrgaoOficial"
                Else
                    Throw New Exception("A consulta de Tipos de Órgãos Oficiais ativas retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Tipos de Órgãos Oficiais ativas retornou nula.")
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same data as MontaComboMotivoCancelamentoPenalidade, using the List-insert style
    ''' for the blank row. When the service returns Nothing or an empty array, nothing is bound and
    ''' no exception is raised, so the combo stays cleared.
    ''' </summary>
    Public Sub MontarComboMotivoCancelamentoPenalidade(oCombo As prCombo, b1aLinhaEmBranco As Boolean)

        Dim oWS As GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient = Nothing
        Try

            oCombo.Clear()

            oWS = New GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnMotivoCancelamentoPenalidade"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnMotivoCancelamentoPenalidadeWS.propriedadesLista With {.ordenacao = New GpnMotivoCancelamentoPenalidadeWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnMotivoCancelamentoPenalidadeWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim oED = New GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED() With {.indAtivo = "S"}
            Dim aCombos = oWS.lista(oED, oPropLista)

            If aCombos IsNot Nothing Then
                If aCombos.Length > 0 Then

                    Dim oLista As New List(Of GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED)
                    oLista.AddRange(aCombos)
                    If b1aLinhaEmBranco Then oLista.Insert(0, New GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED)

                    oCombo.AddItem(oLista.ToArray)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntMotCancelPenl"


                End If
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' Calls the overload below with iTipoInstauracao 0, which sends no instauração filter.
    ''' </summary>
    Public Sub MontaComboTPP(cboTPP As Object)
        MontaComboTPP(cboTPP, 0)
    End Sub

    ''' <summary>
    ''' Sends no indAtivo filter, so inactive types come back too and are marked in their text. A
    ''' blank first row is always added, and there is no parameter to turn it off.
    ''' </summary>
    Public Sub MontaComboTPP(cboTPP As Object, iTipoInstauracao As Integer)

        Dim oWS As GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient = Nothing
        Try
            cboTPP.Clear()
            oWS = New GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnTipoProcessoPenalidade"))
            Call gSubSetaDadosSessao(oWS)

            Dim oPropLista = New GpnTipoProcessoPenalidadeWS.propriedadesLista With {.ordenacao = New GpnTipoProcessoPenalidadeWS.ordem(0) {}}
            oPropLista.ordenacao(0) = New GpnTipoProcessoPenalidadeWS.ordem With {.propriedade = "descricao", .crescente = True}

            Dim ED As New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            If iTipoInstauracao > 0 Then
                ED.tpInstauracao = iTipoInstauracao
                ED.tpInstauracaoSpecified = True
            End If
            Dim oTPPs = oWS.lista(ED, oPropLista)
            If oTPPs IsNot Nothing Then
                For Each oTPP As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In oTPPs
                    ' For example, an inactive row with descricao "Suspensão" is shown as
                    ' "Suspensão (INATIVO)". Only the objects received from the service are
                    ' changed, and Trim lets a padded flag such as "N " count as inactive.
                    If oTPP.indAtivo.Trim = "N" Then oTPP.descricao &= " (INATIVO)"
                Next

                If oTPPs.Length > 0 Then
                    ' The empty first row (blank text) goes in before the service rows, with the
                    ' list already bound, so a sorted combo keeps it above them also under Mono,
                    ' which sorts an item inserted later by its type name. It is not added when the
                    ' result is empty or Nothing, because an exception is thrown first.
                    cboTPP.DisplayMember = "descricao"
                    cboTPP.ValueMember = "codTpProcPenl"
                    cboTPP.AddItem(New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED With {.descricao = ""})
                    cboTPP.AddItem(oTPPs)
                Else
                    Throw New Exception("A pesquisa de tipo processo penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de tipo processo penalidade retornou um objeto nulo.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

#End Region

End Class
