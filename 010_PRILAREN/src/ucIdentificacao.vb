' Builds a read-only identification panel for one penalty process. The constructor first copies
' header fields from the passed process object, then asks the manual-process service for origin UF
' and observation. Depending on the automatic flag and the process type code, it fills the
' infraction list (with an optional points summary) or the linked-process list from further web
' services. Each service client is created with the shared binding and endpoint helper and given
' session data before its call. Only after all data is loaded does it call EsconderCampos and then
' PosicionarControles, because the layout depends on which fields ended up visible.
Imports JalsaRia

Public Class ucIdentificacao

#Region "Construtor"
    ''' <summary>
    ''' The caller provides the process object, a process code used only for the points query, two
    ''' flags that decide which sections appear, and the situation text that is shown as given. Any
    ''' exception is rethrown wrapped, keeping the original message and inner exception.
    ''' </summary>
    Public Sub New(ByVal oProcPenED As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED, ByVal nroIntProcPen As Long, ByVal mostraQuadroCrit As Boolean, ByVal ehAutomatico As Boolean, ByVal situacaoProcesso As String)

        InitializeComponent()

        Try

            ' The Using block disposes the client when the header section finishes, even if the
            ' call fails.
            Using oGpnProcPenWS As New ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnProcPenWS)

            Dim oProcPenManED As New ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            ' With no process object, every header field stays empty, and EsconderCampos later
            ' hides the empty ones.
            If Not oProcPenED Is Nothing Then
                prCodigo.Text = oProcPenED.codigoProcessoFormatado
                prSituacao.Text = situacaoProcesso
                prStatusAtual.Text = goTrataBD.DescrDominio("GPNSITUACAOPENL", oProcPenED.codGddSituacPenl)
                prTipoProcessoPenalidade.Text = oProcPenED.tipoProcessoPenalidadeED.descricao
                prFato.Text = goTrataBD.DescrDominio("GPNFATO", oProcPenED.codGddFato)
                prNomeCondutor.Text = oProcPenED.individuoKgid251ED.k251Nome
                ' Type 1 shows the register with its UF, for example "PGU: " and "12345 - SP".
                ' Type 2 shows only the register under "CNH: ". Any other value leaves the field
                ' empty.
                If oProcPenED.tpCnhTpRegKgid251 = 1 Then
                    prCNH.LabelText = "PGU: "
                    prCNH.Text = oProcPenED.cnhRegistroKgid251 & " - " & oProcPenED.individuoKgid251ED.k251UfPgu
                ElseIf oProcPenED.tpCnhTpRegKgid251 = 2 Then
                    prCNH.LabelText = "CNH: "
                    prCNH.Text = oProcPenED.cnhRegistroKgid251
                End If
                ' The date is used only when its Specified flag is set. Otherwise both migration
                ' fields are hidden.
                If oProcPenED.dthMigracaoSpecified() Then
                    prDataMigracao.Text = oProcPenED.dthMigracao.ToString("dd/MM/yyyy")
                    If prDataMigracao.Text <> String.Empty Then
                        ' The custom format splits the 12 digits with literal separators, so
                        ' 123456789012 becomes "P1234/5678901-2".
                        prNumProcessoSSD.Text = String.Format("P{0}", oProcPenED.nroRequerimentoGpd.ToString("0000\/0000000\-0"))
                    End If
                Else
                    prDataMigracao.Visible = False
                    prNumProcessoSSD.Visible = False
                End If

                ' The Specified flags must be set so the filter fields are sent with the request.
                ' Without them, the service would not receive the process code or situation.
                oProcPenManED.codProcessoPenalidade = oProcPenED.codProcessoPenalidade
                oProcPenManED.codProcessoPenalidadeSpecified = True
                oProcPenManED.tpSituacao = 1
                oProcPenManED.tpSituacaoSpecified = True
                ' The request object is replaced by the response, which may be Nothing when no
                ' manual record matches.
                oProcPenManED = oGpnProcPenWS.consultaPorCodProcessoPenalidadeAndTpSituacao(oProcPenManED)
                If Not oProcPenManED Is Nothing Then
                    ' In VB, comparing with "" also treats Nothing as empty, so a missing UF hides
                    ' the field instead of throwing.
                    If oProcPenManED.ufOrigem <> "" Then
                        prUFOrigem.Text = oProcPenManED.ufOrigem
                    Else
                        prUFOrigem.Visible = False
                    End If
                    If oProcPenManED.observacao <> "" Then
                        prObservacao.Text = oProcPenManED.observacao
                    Else
                        prObservacao.Visible = False
                    End If
                Else
                    prUFOrigem.Visible = False
                    prObservacao.Visible = False
                End If
            End If
            End Using

            'Verifica se veio de um origem automática e não é ITED
            If ehAutomatico = True And oProcPenED.codTpProcPenl <> 25 Then 'ITED
                ' Details stay disabled until at least one infraction row has been added further
                ' down.
                prLstInfracoes.ItemMenu("btnDetalhes").Enabled = False
                ' When the criteria panel is not wanted, the list's criteria option and all four
                ' point fields with their label are hidden, and no points query is made.
                If mostraQuadroCrit = False Then
                    prLstInfracoes.TemCriterios = False
                    prPontosBaixado.Visible = False
                    prPontosSuspenso.Visible = False
                    prPontosTotal.Visible = False
                    prPontosValidos.Visible = False
                    lblPontuacao.Visible = False
                Else
                    Using oGpnControleInfrWS As New ZALVORO.GpnControleInfracaoWS.GpnControleInfracaoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnControleInfracao"))
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnControleInfrWS)
                        Dim oControleInfracaoED As New ZALVORO.GpnControleInfracaoWS.controleInfracaoED
                        oControleInfracaoED.codProcessoPenalidade = nroIntProcPen
                        oControleInfracaoED.codProcessoPenalidadeSpecified = True
                        ' The query uses nroIntProcPen from the caller, not the code on the
                        ' process object. If no record comes back, the point fields keep their
                        ' current text.
                        oControleInfracaoED = oGpnControleInfrWS.consultaPorCodProcessoPenalidadeComPontuacao(oControleInfracaoED)
                        If Not oControleInfracaoED Is Nothing Then
                            prPontosTotal.Text = CInt(oControleInfracaoED.qtdPontosTotal)
                            prPontosValidos.Text = CInt(oControleInfracaoED.qtdPontosValidos)
                            prPontosSuspenso.Text = CInt(oControleInfracaoED.qtdPontosSuspensos)
                            prPontosBaixado.Text = CInt(oControleInfracaoED.qtdPontosBaixados)
                        End If
                    End Using
                End If
                Using oGpnDocArmWS As New ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                    ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnDocArmWS)
                    Dim oProcPen As New ZALVORO.GpnDocumentoArmazenadoWS.processoPenalidadeED
                    oProcPen.codProcessoPenalidade = oProcPenED.codProcessoPenalidade
                    oProcPen.codProcessoPenalidadeSpecified = True
                    ' Each returned infraction becomes one row, and idx is both the array index
                    ' and the row index.
                    Dim arr As ZALVORO.GpnDocumentoArmazenadoWS.rgpnInfracaoED() = oGpnDocArmWS.listaRGPNInfracaoEDPorCodProcessoPenalidade(oProcPen)
                    Dim boTpRenova As Boolean = False
                    If Not arr Is Nothing Then
                        If arr.Length > 0 Then
                            For idx As Integer = 0 To arr.Length - 1
                                ' A zero date or time is skipped, so that cell stays blank.
                                If arr(idx).data <> 0 Then
                                    prLstInfracoes.AdicionaRegistro("data", idx, CFunGen.ForData(arr(idx).data))
                                End If
                                If arr(idx).hora <> 0 Then
                                    ' The time is stored as a number in HHmmss form. For example,
                                    ' 93015 is padded to "093015", becomes "09:3015" after the
                                    ' colon is inserted, and is cut to "09:30".
                                    prLstInfracoes.AdicionaRegistro("hora", idx, arr(idx).hora.ToString.PadLeft(6, "0"c).Insert(2, ":").Substring(0, 5))
                                End If
                                prLstInfracoes.AdicionaRegistro("oat", idx, arr(idx).codOat.ToString & " - " & arr(idx).orgaoFiscalizador)
                                prLstInfracoes.AdicionaRegistro("nsuAinfr", idx, arr(idx).nsuAinfr)
                                prLstInfracoes.AdicionaRegistro("infracao", idx, arr(idx).codInfr.ToString & " - " & arr(idx).descricao)
                                prLstInfracoes.AdicionaRegistro("artigo", idx, arr(idx).artigoCtb)
                                prLstInfracoes.AdicionaRegistro("localInfracao", idx, arr(idx).local)
                                ' Situation, responsible type and cancellation motive are stored
                                ' as codes and shown through their domain descriptions.
                                prLstInfracoes.AdicionaRegistro("situacaoAIT", idx, goTrataBD.DescrDominio("SITSITUACAOAUTO", arr(idx).indSit))
                                prLstInfracoes.AdicionaRegistro("tipoResp", idx, goTrataBD.DescrDominio("SITINFRESPONSAVEL", arr(idx).tipoRespons))
                                prLstInfracoes.AdicionaRegistro("placa", idx, arr(idx).placaVeic)
                                prLstInfracoes.AdicionaRegistro("uf", idx, arr(idx).ufLocal)
                                prLstInfracoes.AdicionaRegistro("marca", idx, arr(idx).marcaVeic)
                                ' Points and reuse are filled only for process type codes 9, 14,
                                ' 20, 21 and 27. For any other type, both columns are hidden.
                                If oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 9 Or oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 14 Or
                                   oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 20 Or oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 21 Or
                                   oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 27 Then
                                    prLstInfracoes.AdicionaRegistro("pontos", idx, arr(idx).pontuacao.ToString)
                                    ' The comparison ignores case: "S" shows "Sim", "N" shows
                                    ' "Não", and any other value shows an empty cell.
                                    If arr(idx).indReutilizada.ToUpper = "S" Then
                                        prLstInfracoes.AdicionaRegistro("reutilizacao", idx, "Sim")
                                    ElseIf arr(idx).indReutilizada.ToUpper = "N" Then
                                        prLstInfracoes.AdicionaRegistro("reutilizacao", idx, "Não")
                                    Else
                                        prLstInfracoes.AdicionaRegistro("reutilizacao", idx, "")
                                    End If
                                Else
                                    prLstInfracoes.AdicionaRegistro("pontos", idx, "")
                                    prLstInfracoes.Colunas("pontos").Visible = False
                                    prLstInfracoes.Colunas("reutilizacao").Visible = False
                                End If
                                If arr(idx).codGddMotCancInfr > 0 Then
                                    prLstInfracoes.AdicionaRegistro("motCancInfracao", idx, goTrataBD.DescrDominio("GPNMOTCANCINFRACAO", arr(idx).codGddMotCancInfr))
                                End If
                                ' Motive code 11 is the only one that gets a reactivation limit.
                                ' An unset date keeps the default year 1 and is shown as
                                ' "Indeterminada".
                                If arr(idx).codGddMotCancInfr = 11 Then
                                    If arr(idx).dthLimReativacao.Year > 1 Then
                                        prLstInfracoes.AdicionaRegistro("dthLimiteReativacao", idx, arr(idx).dthLimReativacao.ToShortDateString)
                                        ' Any single row with motive 11 is enough to keep the
                                        ' limit column visible after the loop.
                                        boTpRenova = True
                                    Else
                                        prLstInfracoes.AdicionaRegistro("dthLimiteReativacao", idx, "Indeterminada")
                                        boTpRenova = True
                                    End If
                                End If
                                ' Storing the raw record in the row lets PrLista1_MenuClick cast
                                ' the selected item back and read its codOat and nsuAinfr.
                                prLstInfracoes.ItemED(idx) = arr(idx)
                                prLstInfracoes.AjustaColunas()
                            Next
                            ' Details are re-enabled only when the grid actually holds rows.
                            prLstInfracoes.ItemMenu("btnDetalhes").Enabled = prLstInfracoes.DgvListaNroRegistros > 0
                        End If
                    End If

                    ' The limit column is hidden when no row had motive 11, including when the
                    ' service returned no rows.
                    If boTpRenova = False Then
                        prLstInfracoes.Colunas("dthLimiteReativacao").Visible = False
                    End If
                End Using
            Else
                ' In this branch, the infraction list is removed from the control collection and
                ' the panel shrinks to a smaller fixed size. The field still exists, so
                ' EsconderCampos and PosicionarControles can still ask it for its item count.
                lblPontuacao.Visible = False
                lblListaInfracoes.Visible = False
                prPontosBaixado.Visible = False
                prPontosSuspenso.Visible = False
                prPontosTotal.Visible = False
                prPontosValidos.Visible = False
                Me.Controls.RemoveByKey("prLstInfracoes")
                Me.Size = New Point(520, 280)
            End If

            ' Type code 22 is the only case that loads linked processes. For every other type,
            ' that list and its label are hidden.
            If oProcPenED.tipoProcessoPenalidadeED.codTpProcPenl = 22 Then
                Using oGpnProcPenalidadeWS As New ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnProcPenalidadeWS)
                Dim oProcPenFiltroED As New ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
                prListaProcVinculados.SetTrataBD(goGeral.TrataBD)
                oProcPenFiltroED.codProcessoPenalidade = oProcPenED.codProcessoPenalidade
                oProcPenFiltroED.codProcessoPenalidadeSpecified = True
                oProcPenFiltroED.codIndivKgid251 = oProcPenED.codIndivKgid251
                oProcPenFiltroED.codIndivKgid251Specified = True

                ' The filter carries both the process code and the individual code, each with its
                ' Specified flag set.
                Dim vetProcVinculado As ZALVORO.GpnProcessoPenalidadeWS.rgpnProcVincCassacaoED() = oGpnProcPenalidadeWS.listaDetalhesProcVinculadosCassacao(oProcPenFiltroED)

                If Not vetProcVinculado Is Nothing Then
                    Dim texto As String
                    For idx As Integer = 0 To vetProcVinculado.Length - 1
                        prListaProcVinculados.AddElemento(vetProcVinculado(idx), True)
                        ' The text starts with the service prefix when a service code exists, then
                        ' adds the formatted request number and any non-empty Cliente, Setor and
                        ' Local parts. For example, with no service code, number "123" and sector
                        ' "ABC", the text is "123 Setor: ABC".
                        If vetProcVinculado(idx).codServ > 0 Then
                            texto = ZALVORO.CGpnGen.BuscaPrefixoServico(CInt(vetProcVinculado(idx).codServ))
                        Else
                            texto = String.Empty
                        End If

                        texto = texto & vetProcVinculado(idx).nroRequerimentoFormatado

                        If vetProcVinculado(idx).clientePosse <> "" Then
                            texto = texto & " Cliente: " & vetProcVinculado(idx).clientePosse
                        End If

                        If vetProcVinculado(idx).setorPosse <> "" Then
                            texto = texto & " Setor: " & vetProcVinculado(idx).setorPosse
                        End If

                        If vetProcVinculado(idx).descrLocal <> "" Then
                            texto = texto & " Local: " & vetProcVinculado(idx).descrLocal
                        End If

                        prListaProcVinculados.Item("posseReq", idx) = texto
                    Next
                End If
                End Using
                ' These fixed positions apply only until PosicionarControles runs, which moves
                ' both lists again whenever they have items.
                prLstInfracoes.Height = 170
                lblListaProcessos.Location = New Point(lblListaProcessos.Location.X, 550)
                prListaProcVinculados.Location = New Point(prListaProcVinculados.Location.X, 560)
            Else
                prListaProcVinculados.Visible = False
                lblListaProcessos.Visible = False
            End If

            ' EsconderCampos must run before PosicionarControles, since positioning stacks only
            ' the controls that are visible.
            EsconderCampos()
            PosicionarControles()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' This handler receives the key of the clicked menu item. For "btnDetalhes" with a row
    ''' selected, it opens the infraction details in the PRASitInf module. Errors are handled here
    ''' through CFunGen.TrataErro and are not propagated to the list.
    ''' </summary>
    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles prLstInfracoes.MenuClick
        Try
            If texto.Equals("btnDetalhes") Then
                If Not prLstInfracoes.ItemEDSelecionado Is Nothing Then
                    ' If the module cannot be loaded, the user sees a warning and nothing opens.
                    If Not goGeral.PegaAutoModulo("PRASitInf") Is Nothing Then
                        Dim obj As ZALVORO.GpnDocumentoArmazenadoWS.rgpnInfracaoED
                        obj = DirectCast(prLstInfracoes.ItemEDSelecionado, ZALVORO.GpnDocumentoArmazenadoWS.rgpnInfracaoED)
                        goGeral.PegaAutoModulo("PRASitInf").CEspecifica.CreateCSitInf.CarregaAutoDetalhes(obj.codOat, obj.nsuAinfr, False)
                    Else
                        goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRASitInf")
                    End If
                End If
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Visibility is driven by content: every prTextBox in GroupBox1 with blank trimmed text is
    ''' hidden, and every one with text is shown, even if the constructor hid it earlier. Other
    ''' control types keep their state.
    ''' </summary>
    Private Sub EsconderCampos()
        Try
            For Each _ctrl As Control In GroupBox1.Controls
                If TypeOf _ctrl Is prTextBox Then
                    Dim _ctrlTmp As prTextBox = DirectCast(_ctrl, prTextBox)

                    If _ctrlTmp.Text.Trim = String.Empty Then
                        _ctrlTmp.Visible = False
                    Else
                        _ctrlTmp.Visible = True
                    End If
                End If
            Next

            ' An empty list is hidden together with its label, whichever branch of the constructor
            ' left it empty.
            If prLstInfracoes.ContaItens() = 0 Then
                lblListaInfracoes.Visible = False
                prLstInfracoes.Visible = False
            End If

            If prListaProcVinculados.ContaItens() = 0 Then
                lblListaProcessos.Visible = False
                prListaProcVinculados.Visible = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Visible GroupBox1 controls are stacked in collection order at x = 16. The first goes at y =
    ''' 11, and each later one starts at the bottom of the previous one. For example, a first
    ''' control 20 high puts the next at y = 31.
    ''' </summary>
    Private Sub PosicionarControles()
        Try
            Dim _ctrlAnterior As Control

            '-- Posicionar campos Groupbox
            For Each _ctrl As Control In GroupBox1.Controls
                If _ctrl.Visible = True Then
                    Dim y As Integer
                    If _ctrlAnterior Is Nothing Then
                        y = 11
                    Else
                        y = _ctrlAnterior.Location.Y + _ctrlAnterior.Height
                    End If
                    _ctrl.Location = New Point(16, y)
                    _ctrlAnterior = _ctrl
                End If
            Next

            Dim top As Integer

            ' The group box ends 6 pixels below its last stacked control, and the lists start 6
            ' pixels below the box.
            GroupBox1.Height = _ctrlAnterior.Location.Y + _ctrlAnterior.Height + 6
            top = GroupBox1.Location.Y + GroupBox1.Height + 6

            'ITEM.POSICIONAR CONTROLES LISTA INFRAÇÔES
            If prLstInfracoes.ContaItens() > 0 Then
                ' Each non-empty list is placed directly under its label, and top advances so the
                ' next section follows with a 6-pixel gap.
                lblListaInfracoes.Location = New Point(0, top)
                prLstInfracoes.Location = New Point(prLstInfracoes.Location.X, lblListaInfracoes.Location.Y + lblListaInfracoes.Height)
                top = prLstInfracoes.Location.Y + prLstInfracoes.Height + 6
            End If

            'ITEM.POSICIONAR CONTROLES LISTA PROCESSOS VINCULADOS
            If prListaProcVinculados.ContaItens() > 0 Then
                lblListaProcessos.Location = New Point(0, top)
                prListaProcVinculados.Location = New Point(prListaProcVinculados.Location.X, lblListaProcessos.Location.Y + lblListaProcessos.Height)
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Menu clicks on the linked-process list are received but do nothing.
    ''' </summary>
    Private Sub prListaProcVinculados_MenuClick(ByRef texto As String) Handles prListaProcVinculados.MenuClick
    End Sub
#End Region

End Class
