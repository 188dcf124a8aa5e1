' A form that shows the history of one penalty process, built from the search record passed to its
' constructor. The constructor fills the header fields, then loads the process events and the
' linked processes from the penalty web service. While the process events are loaded, specific
' event codes trigger a further lookup that fills the defence and the first and second appeal
' lists. Only after those lists are filled does the constructor build the information bars and
' remove any tab whose list is empty or whose viewing conditions are not met.
Imports JalsaRia.CFunGen
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnProcessoPenalidadeWS
Public Class frmHistoricoPenalidade

    ''' <summary>
    ''' Search record held for the form's lifetime; both loading methods read its process code and
    ''' type from here, so it must be set before they run.
    ''' </summary>
    Dim moPpED As pesquisaProcessoED = Nothing
    Public Sub New(ByVal oPpED As pesquisaProcessoED)
        MyBase.New()

        'This call is required by the Windows Form Designer.

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try

            moPpED = oPpED
            With moPpED
                txtProcPenal.Text = .codigoProcessoFormatado
                txtCodutor.Text = .nomeIndividuo
                txtCNH.Text = .cnh
                txtCateg.Text = .cnhCategoriaAtual
                prTxtTipo.Text = .tipoProcessoFormatado
                ' The status code is turned into a description through a domain lookup and then
                ' joined with the situation text, giving "description / situation".
                prTxtSituacao.Text = goTrataBD.DescrDominio("GPNSITUACAOPENL", .statusProcesso) & " / " & .situacaoProcesso
                ' The migration date box is shown only when the service marked the date as
                ' present; the top info bar later includes it only when this text is non-empty.
                If .dthMigracaoSpecified = True Then
                    txtDataMig.Visible = True
                    txtDataMig.Text = .dthMigracao
                End If
            End With

            ' The loading calls must stay before the info bars and tab checks below, because they
            ' fill the defence and appeal lists and the requirement text boxes those steps read.
            Call MontaAbaProcesso()
            Call MontaAbaProcessosVinculados()

            'Barra de Informações Superior
            Dim sInfo As New System.Text.StringBuilder
            Dim sInfoDefRec As New System.Text.StringBuilder

            sInfo.Append(txtProcPenal.LabelText)
            sInfo.Append(Space(1))
            sInfo.Append(txtProcPenal.TextMask)
            sInfo.Append(Space(5))

            ' Appending a StringBuilder copies its contents at that moment, so the defence and
            ' appeal bar starts with only the process label and number, without the type, status
            ' and licence parts added later.
            sInfoDefRec.Append(sInfo)

            sInfo.Append("Tipo de processo:")
            sInfo.Append(Space(1))
            ' Keeps only the text after the first hyphen; for "X - Y" this gives "Y". With no
            ' hyphen, IndexOf returns -1, the start becomes 0 and the whole text is kept.
            sInfo.AppendLine(Trim(prTxtTipo.Text.Substring(prTxtTipo.Text.IndexOf("-") + 1)))

            If txtDataMig.Text <> "" Then
                sInfo.Append(txtDataMig.LabelText)
                sInfo.Append(Space(1))
                sInfo.Append(txtDataMig.Text)
                sInfo.Append(Space(5))
            End If
            sInfo.Append(prTxtSituacao.LabelText)
            sInfo.Append(Space(1))
            sInfo.AppendLine(prTxtSituacao.Text)

            sInfo.Append(txtCodutor.LabelText)

            sInfoDefRec.Append(txtCodutor.LabelText)

            sInfo.Append(Space(1))
            sInfoDefRec.Append(Space(1))

            sInfo.Append(txtCodutor.Text)
            sInfoDefRec.Append(txtCodutor.Text)

            sInfo.Append(Space(5))

            sInfo.Append(txtCNH.LabelText)
            sInfo.Append(Space(1))
            sInfo.Append(txtCNH.Text)
            sInfo.Append(Space(5))

            sInfo.Append(txtCateg.LabelText)
            sInfo.Append(Space(1))
            sInfo.Append(txtCateg.Text)

            prlProcesso.BarraCriteriosInfoMsg = sInfo.ToString

            'Inicio Defesa e 1 Recurso
            If prlDefesa.ContaItens = 0 Or Not (goGeral.MTM.teltalixlogado Or
                    goGeral.MTM.detranlogado Or
                    goGeral.MTM.cliente.ToString.Contains("FENVIBEX")) Then
                ' A tab is removed when its list has no rows or when none of the three login or
                ' client conditions holds; otherwise its print title and info bar are set.
                tabGeral.TabPages.RemoveByKey("tabDefesa")
            Else
                prlDefesa.CabecalhoTituloImpressao = "Histórico de Defesa"
                prlDefesa.BarraCriteriosInfoMsg = "Requerimento de Defesa: " & txtReqDefesa.Text & vbCrLf & sInfoDefRec.ToString
            End If

            If prlRecurso1.ContaItens = 0 Or Not (goGeral.MTM.teltalixlogado Or
                    goGeral.MTM.detranlogado Or
                    goGeral.MTM.cliente.ToString.Contains("FENVIBEX")) Then
                tabGeral.TabPages.RemoveByKey("tabRecurso1")
            Else
                ' Types 22 and 24 get the CDD wording in the print title and tab caption; every
                ' other type keeps the SDD wording.
                If moPpED.codTipoProcessoPenalidade = 22 Or moPpED.codTipoProcessoPenalidade = 24 Then
                    prlRecurso1.CabecalhoTituloImpressao = "Histórico de Recurso CDD 1ª Instância"
                    tabRecurso1.Text = "Recurso CDD 1ª Instância"
                Else
                    prlRecurso1.CabecalhoTituloImpressao = "Histórico de Recurso SDD 1ª Instância"
                End If
                prlRecurso1.BarraCriteriosInfoMsg = "Requerimento de Recurso: " & txtReqRecurso1.Text & vbCrLf & sInfoDefRec.ToString
            End If

            If prlRecurso2.ContaItens = 0 Or Not (goGeral.MTM.teltalixlogado Or
                    goGeral.MTM.detranlogado Or
                    goGeral.MTM.cliente.ToString.Contains("FENVIBEX")) Then
                tabGeral.TabPages.RemoveByKey("tabRecurso2")
            Else
                If moPpED.codTipoProcessoPenalidade = 22 Or moPpED.codTipoProcessoPenalidade = 24 Then
                    prlRecurso2.CabecalhoTituloImpressao = "Histórico de Recurso CDD 2ª Instância"
                    tabRecurso2.Text = "Recurso CDD 2ª Instância"
                Else
                    prlRecurso2.CabecalhoTituloImpressao = "Histórico de Recurso SDD 2ª Instância"
                End If
                prlRecurso2.BarraCriteriosInfoMsg = "Requerimento de Recurso: " & txtReqRecurso2.Text & vbCrLf & sInfoDefRec.ToString
            End If

        Catch exc As Exception
            ' Any failure is rethrown as a new exception with the same message and the original
            ' kept as the inner exception. The other methods do the same.
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
    Private Sub MontaAbaProcesso()
        Try
            ' Cleared first so a repeated call does not stack rows on earlier ones.
            prlProcesso.LimpaLista()

            ' A new service client is created for each call and closed in the Finally block, so it
            ' is released even when the history request fails.
            Dim diCTX As New GpnProcessoPenalidadeRNImplClient(CType(GetBind, System.ServiceModel.Channels.Binding), GetEndpointAddress("GpnProcessoPenalidade"))
            gSubSetaDadosSessao(diCTX)
            Dim poProcessoPenalidadeED As New processoPenalidadeED
            With poProcessoPenalidadeED
                .codProcessoPenalidade = moPpED.codProcessoPenalidade
                .codProcessoPenalidadeSpecified = True
            End With
            Dim oAndamentosEDArray() As historicoProcessoED = Nothing
            Try
                oAndamentosEDArray = diCTX.listaHistoricoProcesso(poProcessoPenalidadeED)
            Finally
                FechaCliente(diCTX)
            End Try

            If Not oAndamentosEDArray Is Nothing Then
                If oAndamentosEDArray.Length > 0 Then
                    ' After the events are added, the loop reads them back from the list rather
                    ' than from the array, so it walks the rows in the order the list holds them.
                    prlProcesso.AddElemento(oAndamentosEDArray, True)
                    ' buscar historico de defesa ou recurso; (CEF ="201")
                    Dim liUltLinha As Integer = 0
                    While liUltLinha < prlProcesso.ContaItens
                        Dim loHist As historicoProcessoED = prlProcesso.ItemED(liUltLinha)

                        ' Each of the three requirement events needs a protocol number before its
                        ' list is filled. If the same event code appears more than once, the later
                        ' row clears and refills the list and overwrites the text box.
                        If loHist.eventoED.codEvento = 201 Then    ' requerimento de defesa
                            If loHist.nroProtocoloGPDSpecified Then
                                Call MontaAbaDefesaRecurso(Automodulo.goGpdReq.LocalizarHistoricos2(loHist.nroProtocoloGPD), prlDefesa)
                                If moPpED.codTipoProcessoPenalidade = 22 Or moPpED.codTipoProcessoPenalidade = 24 Then
                                    ' The custom numeric format fills digits from the right, so
                                    ' 123456789012 becomes "1234/5678901-2", placed after the
                                    ' formatted prefix.
                                    txtReqDefesa.Text = AutoFormata4("PCD") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                Else
                                    txtReqDefesa.Text = AutoFormata4("PSD") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                End If
                            End If
                        ElseIf loHist.eventoED.codEvento = 401 Then     ' requerimento de recurso 1instancia
                            If loHist.nroProtocoloGPDSpecified Then
                                Call MontaAbaDefesaRecurso(Automodulo.goGpdReq.LocalizarHistoricos2(loHist.nroProtocoloGPD), prlRecurso1)
                                If moPpED.codTipoProcessoPenalidade = 22 Or moPpED.codTipoProcessoPenalidade = 24 Then
                                    ' For types 22 and 24 the label's "SDD" is replaced with
                                    ' "CDD", and the "PCR" prefix is used instead of "PSR".
                                    txtReqRecurso1.LabelText = txtReqRecurso1.LabelText.Replace("SDD", "CDD")
                                    txtReqRecurso1.Text = AutoFormata4("PCR") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                Else
                                    txtReqRecurso1.Text = AutoFormata4("PSR") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                End If
                            End If
                        ElseIf loHist.eventoED.codEvento = 501 Then     ' requerimento de recurso 2instancia
                            If loHist.nroProtocoloGPDSpecified Then
                                Call MontaAbaDefesaRecurso(Automodulo.goGpdReq.LocalizarHistoricos2(loHist.nroProtocoloGPD), prlRecurso2)
                                If moPpED.codTipoProcessoPenalidade = 22 Or moPpED.codTipoProcessoPenalidade = 24 Then
                                    txtReqRecurso2.LabelText = txtReqRecurso2.LabelText.Replace("SDD", "CDD")
                                    txtReqRecurso2.Text = AutoFormata4("PCR") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                Else
                                    txtReqRecurso2.Text = AutoFormata4("PSR") & loHist.nroProtocoloGPD.ToString("0000/0000000-0")
                                End If
                            End If

                        End If
                        liUltLinha += 1
                    End While
                    prlProcesso.AjustaColunas()
                End If
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try

    End Sub
    ''' <summary>
    ''' The history object is late-bound, so its members are resolved at run time. The target list
    ''' is cleared even when nothing is found, which leaves it empty and lets the constructor remove
    ''' its tab.
    ''' </summary>
    Private Sub MontaAbaDefesaRecurso(ByVal oHistPesqED As Object, ByRef oLista As JalsaRia.prLista)
        Try
            oLista.LimpaLista()
            Dim loItemPesqED As Object = Nothing
            If Not oHistPesqED Is Nothing Then
                Dim i As Integer = 0
                Dim liUltLinha As Integer = 0
                ' Column index 0 to 8 is the first dimension and the row is the second, because
                ' ReDim Preserve can only grow the last dimension. The array starts with nine
                ' fields and one row.
                Dim Matriz(8, liUltLinha) As String
                ' The collection is read from index 1 through Count. With an empty collection the
                ' array keeps its single unfilled row and is still passed to the list.
                For i = 1 To oHistPesqED.lista.Count
                    loItemPesqED = oHistPesqED.lista.Item(i)

                    ReDim Preserve Matriz(8, liUltLinha)
                    Matriz(0, liUltLinha) = ForData(loItemPesqED.samdEncam)
                    Matriz(1, liUltLinha) = ForData(loItemPesqED.samdTrans) & " - " & ForHora(loItemPesqED.hmsTrans, False)

                    Matriz(2, liUltLinha) = goGPDLib.BuscaEncaminhamento2(loItemPesqED.nroIntEncam)
                    Matriz(3, liUltLinha) = Automodulo.goGpdReq.BuscaDestino(loItemPesqED) 'Busca destino da defesa

                    ' A zero remittance or diligence number is shown as blank rather than "0".
                    Matriz(4, liUltLinha) = IIf(loItemPesqED.nroRemessa = 0, "", loItemPesqED.nroRemessa)
                    Matriz(5, liUltLinha) = IIf(loItemPesqED.nroIntDilig = 0, "", loItemPesqED.nroIntDilig)
                    Matriz(6, liUltLinha) = loItemPesqED.txtHist 'Nro de protocolo com ano
                    Matriz(7, liUltLinha) = loItemPesqED.seqEncam
                    ' The sort key joins both dates, the time padded to six digits and the
                    ' sequence padded to four. For example, a time of 93015 becomes "093015" and a
                    ' sequence of 7 becomes "0007", so comparing the keys as text matches their
                    ' numeric order.
                    Matriz(8, liUltLinha) = loItemPesqED.samdEncam & loItemPesqED.samdTrans & Format(loItemPesqED.hmsTrans, "000000") & Format(loItemPesqED.seqEncam, "0000") 'coluna oculta para ordenação

                    liUltLinha += 1
                Next
                oLista.AddElemento(Matriz, False)
                oLista.AjustaColunas()
                ' The rows are sorted on the key column, which the list finds by the name
                ' "ordenacao".
                oLista.OrdenarColuna(oLista.Colunas.IndexOf("ordenacao"), False)
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try

    End Sub

    Private Sub MontaAbaProcessosVinculados()
        Try
            'implementado apenas para processo de Cassação de CNH
            If moPpED.codTipoProcessoPenalidade = 22 Then
                Dim diCTX As New GpnProcessoPenalidadeRNImplClient(CType(GetBind, System.ServiceModel.Channels.Binding), GetEndpointAddress("GpnProcessoPenalidade"))
                gSubSetaDadosSessao(diCTX)

                Dim poProcessoPenalidadeED As New processoPenalidadeED

                ' The list's database helper is set before any rows are added.
                prListaProcVinculados.SetTrataBD(Modulo.goGeral.TrataBD)

                With poProcessoPenalidadeED
                    .codProcessoPenalidade = moPpED.codProcessoPenalidade
                    .codProcessoPenalidadeSpecified = True
                End With

                Dim oVinculados As rgpnProcVincCassacaoED() = Nothing
                Try
                    oVinculados = diCTX.listaDetalhesProcVinculadosCassacao(poProcessoPenalidadeED)
                Finally
                    FechaCliente(diCTX)
                End Try

                If Not oVinculados Is Nothing Then
                    If Not oVinculados Is Nothing Then
                        Dim posse As String = String.Empty
                        For cont As Integer = 0 To oVinculados.Length - 1
                            posse = String.Empty
                            ' Each record is added as a row. The "posseReq" cell is then
                            ' overwritten by row index cont, which assumes rows were appended in
                            ' array order starting at zero.
                            prListaProcVinculados.AddElemento(oVinculados(cont), True)
                            If oVinculados(cont).codServ > 0 Then
                                ' A service code above zero adds its prefix first. The requirement
                                ' number follows, and client, sector and local parts are added
                                ' only when present, for example "prefix+number Cliente: A Setor:
                                ' B".
                                Dim strPrefix As String = BuscaPrefixoServico(oVinculados(cont).codServ)
                                posse = strPrefix
                            End If
                            posse += oVinculados(cont).nroRequerimentoFormatado
                            If oVinculados(cont).clientePosse <> "" Then
                                posse += " Cliente: " & oVinculados(cont).clientePosse
                            End If
                            If oVinculados(cont).setorPosse <> "" Then
                                posse += " Setor: " & oVinculados(cont).setorPosse
                            End If
                            If oVinculados(cont).descrLocal <> "" Then
                                posse += " Local: " & oVinculados(cont).descrLocal
                            End If
                            prListaProcVinculados.Item("posseReq", cont) = posse
                        Next
                    End If
                End If
            Else
                ' For any other process type the linked list is hidden and its tab removed, with
                ' no service call.
                prListaProcVinculados.Visible = False
                tabGeral.TabPages.RemoveByKey("tabProcVinculados")
            End If


        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try

    End Sub


End Class
