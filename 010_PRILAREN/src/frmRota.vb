''' <summary>
''' Lets the user create, or only view, a route that sends a source penalty-process event to a
''' destination event when a given result occurs. CarregaForm stores the function code, route and
''' source event in fields and fills the header labels. In mode "I" it loads the result domain and
''' the destination events from the service; in any other mode it shows the existing route read-only
''' via MontaTela. On OK, ValidaTela checks both combos, then the route is inserted and reloaded
''' through the route service. mbOK is read after ShowForm returns, and only then is the reloaded
''' route written back to the caller.
''' </summary>
Public Class frmRota

    ''' <summary>
    ''' Becomes True only after both the insert and the reload succeed; it is both the return value
    ''' and the condition for writing the route back.
    ''' </summary>
    Dim mbOK As Boolean = False
    ''' <summary>
    ''' Only "I" enables editing; any other value opens the form read-only.
    ''' </summary>
    Dim msFuncao As String = ""
    Dim moRotaED As ZALVORO.GpnRotaWS.rotaED
    ''' <summary>
    ''' Source event: its codTpProcPenl filters the destination list and its nroIntTpProcEve becomes
    ''' the route origin.
    ''' </summary>
    Dim moTppeED As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED

    ''' <summary>
    ''' oRotaED is ByRef, so the caller receives the reloaded route. On cancel or read-only opening
    ''' it keeps its passed value and False is returned. Outside "I", oRotaED must already carry its
    ''' result code and destination event, because MontaTela reads them.
    ''' </summary>
    Public Function CarregaForm(ByRef oRotaED As ZALVORO.GpnRotaWS.rotaED, _
                                ByVal oTppeED As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED, _
                                ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao
            moRotaED = oRotaED
            moTppeED = oTppeED

            'Carrega informações do evento origem.
            prTpProcPenalidade.Text = oTppeED.tipoProcessoPenalidadeED.codTpProcPenl & " - " & oTppeED.tipoProcessoPenalidadeED.descricao
            prEvento.Text = oTppeED.codEvento & " - " & oTppeED.eventoED.descricao
            prEtapa.Text = oTppeED.eventoED.codEtapa & " - " & oTppeED.eventoED.etapaED.descricao
            prEventoOrigem.Text = prEvento.Text

            'Monta a tela dependendo do tipo de open (inclui, altera, exclui, consulta).
            If msFuncao = "I" Then
                'Carregando homônimo do resultado do evento.
                goGeral.TrataBD.MontaComboDominio(cboResultado, "GPNRESULTOPER", True)

                'Carrega eventos destino para a rota.
                PopulaComboEventoDestino()
                goGeral.ShowForm(Me)
            Else
                ' With the OK button read-only, mbOK cannot become True, so these modes always
                ' return False.
                cboResultado.ReadOnly = True
                cboEventoDestino.ReadOnly = True
                prOk.ReadOnly = True

                MontaTela()
                goGeral.ShowForm(Me, False)
                Me.WindowState = FormWindowState.Normal
            End If


            ' The route is only replaced when the insert succeeded, so a cancelled dialog leaves
            ' the caller's object untouched.
            If mbOK Then
                oRotaED = moRotaED
            End If

            Return mbOK
        Catch ex As Exception
            ' Rewraps the exception with the same message and keeps the original as the inner
            ' exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Lists the active events of the same penalty-process type, sorted by stage code and then
    ''' event code. A null or empty list raises an error, which CarregaForm rethrows before the form
    ''' is shown.
    ''' </summary>
    Private Sub PopulaComboEventoDestino()
        Dim oClient As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient = Nothing
        Try
            oClient = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidadeEvento"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oClient)

            'Monta o dto.
            Dim oED As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED
            oED.codTpProcPenl = moTppeED.codTpProcPenl
            ' The Specified flag marks the value as set; without it the XML serializer omits
            ' codTpProcPenl from the request.
            oED.codTpProcPenlSpecified = True
            oED.indAtivo = "S"

            'Monta os critérios de consulta.
            Dim oProps As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista

            'Adicionando opções de ordenação.
            ReDim oProps.ordenacao(1)
            oProps.ordenacao(0) = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.ordem
            oProps.ordenacao(0).propriedade = "eventoED.codEtapa"
            oProps.ordenacao(0).crescente = True
            oProps.ordenacao(1) = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.ordem
            oProps.ordenacao(1).propriedade = "codEvento"
            oProps.ordenacao(1).crescente = True

            Dim oEDs As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED() = oClient.lista(oED, oProps)
            If oEDs IsNot Nothing Then
                If oEDs.Length > 0 Then
                    cboEventoDestino.AddItem(oEDs)
                    cboEventoDestino.DisplayMember = "'eventoED.codEtapa'-'eventoED.etapaED.descricao' / 'codEvento'-'eventoED.descricao'"
                    ' The value column holds nroIntTpProcEve, which the OK handler converts with
                    ' CInt and stores as the route destination.
                    cboEventoDestino.ValueMember = "nroIntTpProcEve"
                Else
                    Throw New Exception("A consulta de eventos para o tipo processo penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de eventos para o tipo processo penalidade retornou nula.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' Runs even when the call fails; oClient can still be Nothing if its constructor
            ' threw.
            ZALVORO.CGpnGen.FechaCliente(oClient)
        End Try
    End Sub

    ''' <summary>
    ''' Each combo gets one item built as display text, then ColDelim, then the code. ValueCol = 1
    ''' makes Value return the code rather than the text.
    ''' </summary>
    Private Sub MontaTela()
        Try
            cboResultado.Clear()
            cboResultado.AddItem(moRotaED.codGddResultOper & " - " & goGeral.TrataBD.DescrDominio("GPNRESULTOPER", moRotaED.codGddResultOper) & cboResultado.ColDelim & moRotaED.codGddResultOper)
            cboResultado.SelectedIndex = 0
            cboResultado.ValueCol = 1

            With moRotaED.tipoProcessoPenalidadeEventoDestinoED.eventoED
                cboEventoDestino.AddItem(.codEtapa & " - " & .etapaED.descricao & _
                                         "  /  " & _
                                         .codEvento & " - " & .descricao & _
                                         cboEventoDestino.ColDelim & _
                                         moRotaED.tipoProcessoPenalidadeEventoDestinoED.nroIntTpProcEve)
            End With
            cboEventoDestino.SelectedIndex = 0
            cboEventoDestino.ValueCol = 1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first empty combo, shows a warning tied to that control and returns False.
    ''' </summary>
    Private Function ValidaTela() As Boolean
        Try
            If cboResultado.Text = "" Then
                goGeral.FunGen.Aviso("Resultado Origem deve ser informado.", cboResultado)
                Return False
            End If

            If cboEventoDestino.Text = "" Then
                goGeral.FunGen.Aviso("Evento Destino deve ser informado.", cboEventoDestino)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim oClient As ZALVORO.GpnRotaWS.GpnRotaRNImplClient = Nothing
        Try
            If ValidaTela() Then
                'Montando novo dto.
                moRotaED = New ZALVORO.GpnRotaWS.rotaED
                With moRotaED
                    .nroIntTpProcEveOrig = moTppeED.nroIntTpProcEve
                    .nroIntTpProcEveOrigSpecified = True
                    ' CShort and CInt throw on non-numeric values. The Catch below handles that
                    ' and the form stays open.
                    .codGddResultOper = CShort(cboResultado.Value)
                    .codGddResultOperSpecified = True
                    .nroIntTpProcEveDest = CInt(cboEventoDestino.Value)
                    .nroIntTpProcEveDestSpecified = True
                End With

                oClient = New ZALVORO.GpnRotaWS.GpnRotaRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnRota"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oClient)
                moRotaED = oClient.inclui(moRotaED)
                ' The result of inclui is reloaded with consultaSimples, and that reloaded record
                ' is what CarregaForm returns to the caller.
                moRotaED = oClient.consultaSimples(moRotaED)

                goGeral.FunGen.Aviso("Rota criada com sucesso.")
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors here are reported, not rethrown, so mbOK stays False and the user can retry.
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oClient)
        End Try
    End Sub

End Class
