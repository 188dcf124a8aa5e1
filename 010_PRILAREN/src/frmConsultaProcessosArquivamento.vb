' Searches penalty processes for archiving through a web service, lists them on the form and can
' export the same search to a semicolon-separated file opened in Excel. The constructor sets the
' archiving menu permission, loads the process-type checklist and adapts columns and filters to
' the user's sector, where "CPM" gets a different layout from every other sector. The search
' button and the export both call Localizar, which gets criteria from PreencheCriterios (guarded
' by ValidarCriterios) and pages through the service. Changing the instauration type reloads the
' type checklist, and changing the grouping reloads the local combo. The Excel type is resolved
' once in the constructor and reused by each export.
Imports JalsaRia.CFunGen
Imports ZALVORO.CGpnGen
Imports ZALVORO.MontaCombo
Imports ZALVORO.GpnTipoProcessoPenalidadeWS
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports System.IO

Public Class frmConsultaProcessosArquivamento
    ''' <summary>
    ''' Excel COM type looked up by ProgID; stays Nothing when Excel is not registered, and then
    ''' CopiarExcell silently does nothing.
    ''' </summary>
    Private AppExcell As Type

    Public Sub New()

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            'Método para definir as permissões para acessas os do formulário.
            prListaArquivamento.ItemMenu("btnArquivamento").TemPermissao = goGeral.PossuiPerm("GPD", "REQ-ARQ-CS", "I", Nothing)

            'Método para montar a combo de tipo de rocesso para arquivamento.
            Try
                ' Has its own Try so a failure loading the types is reported but the rest of the
                ' form setup still runs.
                MontaChkBoxTiposProcesso()
            Catch Exc As Exception
                TrataErro(Exc)
            End Try

            ' The CPM sector hides the requerimento columns, fixes the instauration type to
            ' "Manual", uses the origin filter instead of grouping/local and loses the Excel menu;
            ' other sectors hide the origin filter and fill the grouping combo, while the local
            ' combo is filled later by AtualizaComboLocais.
            If goGeral.MTM.setor.ToString.Equals("CPM") Then
                prListaArquivamento.Colunas("clmReqDef").Visible = False
                prListaArquivamento.Colunas("clmReqJARI").Visible = False
                prListaArquivamento.Colunas("clmReqCETRAN").Visible = False
                prListaArquivamento.Colunas("clmReqSDD").Visible = False
                prListaArquivamento.Colunas("PosseUltimoRequerimento").Visible = False
                prListaArquivamento.Colunas("OrigemMedAdm").Visible = True
                cmbTipoInstauracao.Text = "Manual"
                cmbTipoInstauracao.Enabled = False
                cmbTipoInstauracao.ReadOnly = True
                goMontaCombo.MontaComboOrigem(cboOrigem, True, True, False)
                prCmbAgrupador.Visible = False
                prCmbAgrupador.Enabled = False
                prCmbLocal.Visible = False
                prCmbLocal.Enabled = False
                prListaArquivamento.ItemMenu("mnuCopiarExcell").Enabled = False
                prListaArquivamento.ItemMenu("mnuCopiarExcell").Visible = False
            Else
                cboOrigem.Visible = False
                goMontaCombo.MontaComboAgrupadorLocalEncam(prCmbAgrupador, True)
            End If

            ' GetTypeFromProgID returns Nothing rather than throwing when the ProgID is not
            ' registered.
            AppExcell = Type.GetTypeFromProgID("Excel.Application")

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#Region "BotaoLocalizar"
    ''' <summary>
    ''' The list is cleared before searching, so a failed validation or an empty result leaves it
    ''' empty.
    ''' </summary>
    Private Sub prListaArquivamento_BotaoLocalizarEnvia() Handles prListaArquivamento.BotaoLocalizarEnvia
        Try
            If prListaArquivamento.ContaItens > 0 Then
                prListaArquivamento.LimpaLista()
            End If
            Me.Cursor = Cursors.WaitCursor
            ' Nothing here means validation failed or nothing was found; the user has already been
            ' warned in both cases.
            Dim aProcessoED As processoArquivamentoED() = Localizar()

            If Not aProcessoED Is Nothing Then
                prListaArquivamento.InfoStatus = ""
                ' DoEvents lets the status text repaint before the potentially long AddElemento
                ' call blocks the UI thread.
                Application.DoEvents()

                prListaArquivamento.InfoStatus = "Aguarde! Atualizando a Lista!"
                Application.DoEvents()

                prListaArquivamento.SelecaoDesabilitada = True
                prListaArquivamento.TotalizacaoAtiva = False

                prListaArquivamento.AddElemento(aProcessoED, False)

                prListaArquivamento.AjustaColunas()

                prListaArquivamento.InfoStatus = ""
            End If
            Me.Cursor = Cursors.Default
        Catch Exc As Exception
            ' Localizar rethrows its errors, so the cursor must be restored here as well.
            Me.Cursor = Cursors.Default
            TrataErro(Exc)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the search criteria from the filter controls; returns Nothing when validation fails
    ''' or an error occurs (after reporting it).
    ''' </summary>
    Private Function PreencheCriterios() As processoArquivamentoED
        Try

            If ValidarCriterios() = False Then Return Nothing

            Dim tmpProcesso As New processoArquivamentoED

            ' Checked types take precedence: when any are checked the instauration type is not
            ' sent. Example: types with codes 3 and 7 checked give listaCodTpProcPenl = {3, 7} and
            ' tpInstauracao left unspecified.
            If chkLBTiposProcesso.CheckedItems.Count > 0 Then
                Dim aTpProc(chkLBTiposProcesso.CheckedItems.Count - 1) As Integer?
                Dim i As Integer = 0
                For Each tpProc As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In chkLBTiposProcesso.CheckedItems
                    aTpProc(i) = tpProc.codTpProcPenl
                    i += 1
                Next
                tmpProcesso.listaCodTpProcPenl = aTpProc
            ElseIf cmbTipoInstauracao.Value > 0 Then
                tmpProcesso.tpInstauracao = cmbTipoInstauracao.Value
                tmpProcesso.tpInstauracaoSpecified = True
            End If

            ' Starts as an empty array and grows by one slot per checked box; with 705 and 799
            ' checked the result is {ARQUIVAMENTO_PROCESSO, FIM_FLUXO_PROCESSO}. ValidarCriterios
            ' guarantees at least one entry.
            Dim eventos() As Nullable(Of codigoEventoEnum) = New Nullable(Of codigoEventoEnum)() {}

            If chkEvento705.Checked Then
                ReDim Preserve eventos(UBound(eventos) + 1)
                eventos(UBound(eventos)) = codigoEventoEnum.ARQUIVAMENTO_PROCESSO
            End If

            If chkEvento706.Checked Then
                ReDim Preserve eventos(UBound(eventos) + 1)
                eventos(UBound(eventos)) = codigoEventoEnum.DEVOLUCAO_CNH
            End If

            If chkEvento799.Checked Then
                ReDim Preserve eventos(UBound(eventos) + 1)
                eventos(UBound(eventos)) = codigoEventoEnum.FIM_FLUXO_PROCESSO
            End If

            tmpProcesso.codEventos = eventos

            ' The end date is only read when a start date is filled; an end date alone is ignored.
            If Not prDthInicio.Text.Trim = String.Empty Then
                tmpProcesso.dataInicial = ForData(prDthInicio.SAMD)
                ' The Specified flags tell the generated proxy to serialize the matching
                ' value-type field; without them the value is not sent.
                tmpProcesso.dataInicialSpecified = True

                If Not prDthFim.Text.Trim = String.Empty Then
                    tmpProcesso.dataFinal = ForData(prDthFim.SAMD)
                    tmpProcesso.dataFinalSpecified = True
                End If
            End If

            ' A value of zero or less means no selection, so no filter is sent.
            If prCmbLocal.Value > 0 Then
                tmpProcesso.nroIntLocalSpecified = True
                tmpProcesso.nroIntLocal = prCmbLocal.Value
            End If

            If prCmbAgrupador.Value > 0 Then
                tmpProcesso.nroIntAgrupSpecified = True
                tmpProcesso.nroIntAgrup = prCmbAgrupador.Value
            End If

            ' Index 0 is never sent as a filter; only later entries restrict by origin.
            If cboOrigem.SelectedIndex > 0 Then
                tmpProcesso.nroIntOrigemMedAdmSpecified = True
                tmpProcesso.nroIntOrigemMedAdm = cboOrigem.Value
            End If

            Return tmpProcesso

        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the archiving search and returns every matching process, or Nothing after warning the
    ''' user when validation fails or no process is found.
    ''' </summary>
    Private Function Localizar() As processoArquivamentoED()
        Try
            ' cria uma instancia do fw de PEnalidades
            Dim tmpWS_Processo As New GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))

            ' subscreve o header do WS com dados da sessão
            gSubSetaDadosSessao(tmpWS_Processo)

            ' le critérios
            Dim aCriterios As processoArquivamentoED = PreencheCriterios()
            ' Validation already warned the user, so this returns without the "no process"
            ' message.
            If aCriterios Is Nothing Then Return Nothing

            Dim Resultado As processoArquivamentoED()
            ' Upper bound -1 gives a zero-length array, so the Length check below works when
            ' nothing is added.
            Dim aProcessos(-1) As processoArquivamentoED

            Dim mais As Boolean = True

            Dim intPrimItem As Integer = 0
            Const qtdeItensPorPassada As Integer = 100

            prListaArquivamento.InfoStatus = "Aguarde! Executando consulta!"
            Application.DoEvents()

            'Caso seja necessario ha a varredura dos itens.
            While mais

                Dim tmpProp As New ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista
                tmpProp.primeiro = intPrimItem
                tmpProp.quantidade = qtdeItensPorPassada

                ' Pages of 100 starting at intPrimItem. With 250 matches the calls start at 0, 100
                ' and 200; the last returns 50, which is less than 100 and ends the loop.
                Resultado = tmpWS_Processo.listaProcessoArquivamento(aCriterios, tmpProp)

                If Not Resultado Is Nothing Then
                    For Each proc As processoArquivamentoED In Resultado

                        ReDim Preserve aProcessos(UBound(aProcessos) + 1)
                        aProcessos(UBound(aProcessos)) = proc

                    Next
                    intPrimItem += Resultado.Length
                    ' A full page always triggers another call; with exactly 200 matches a third
                    ' call returns fewer than 100 (or Nothing) and stops.
                    mais = Resultado.Length = qtdeItensPorPassada
                Else
                    mais = False
                End If

            End While

            If Not aProcessos Is Nothing Then
                If aProcessos.Length > 0 Then
                    Return aProcessos
                Else
                    goGeral.FunGen.Aviso("Nenhum processo encontrado.", Nothing)
                    Return Nothing
                End If
            Else
                goGeral.FunGen.Aviso("Nenhum processo encontrado.", Nothing)
                Return Nothing
            End If

        Catch ex As Exception
            ' Wraps and rethrows so the calling handler reports the error and restores the cursor.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Requires at least one situation (event) checkbox; warns the user and returns False
    ''' otherwise.
    ''' </summary>
    Private Function ValidarCriterios() As Boolean
        Try

            If chkEvento705.Checked = False And _
                chkEvento706.Checked = False And chkEvento799.Checked = False Then
                goGeral.FunGen.Aviso("Situação deve ser informada.", Nothing)
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Excel"

    ''' <summary>
    ''' Dispatches on the menu item key passed by the list control.
    ''' </summary>
    Private Sub prListaArquivamento_MenuClick(ByRef texto As String) Handles prListaArquivamento.MenuClick
        Try
            Select Case texto
                Case "btnArquivamento"
                    Automodulo.goGpdReq.ArquivarEmLote()
                Case "mnuCopiarExcell"
                    CopiarExcell()
            End Select
        Catch Exc As Exception
            Me.Cursor = Cursors.Default
            TrataErro(Exc)
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the search with the current filters instead of reading the list, so the file reflects
    ''' the filters at click time even if they changed after the last search.
    ''' </summary>
    Private Sub CopiarExcell()
        Try
            If Not AppExcell Is Nothing Then

                Me.Cursor = Cursors.WaitCursor

                Dim aProcessos As processoArquivamentoED() = Localizar()
                If Not aProcessos Is Nothing Then
                    Dim Excel As Object
                    ' Base name uses the current millisecond (0–999); if
                    ' RelProcessosArquivamento_42.csv already exists in the temp folder the loop
                    ' tries RelProcessosArquivamento_42_1.csv, then _2, until a free name is
                    ' found.
                    Dim ArquivoNomeRaiz As String = "RelProcessosArquivamento_" & Date.Now.Millisecond
                    Dim ArquivoNome As String = ArquivoNomeRaiz
                    Dim iNameCopy As Integer = 0
                    While File.Exists(PastaTemp() & ArquivoNome & ".csv")
                        iNameCopy = iNameCopy + 1
                        ArquivoNome = ArquivoNomeRaiz & "_" & iNameCopy
                    End While
                    ArquivoNome = ArquivoNome & ".csv"
                    Dim objStreamWriter As StreamWriter = File.CreateText(PastaTemp() & ArquivoNome)

                    objStreamWriter.WriteLine("Data de Geracao: " & Date.Now.ToShortDateString())

                    objStreamWriter.WriteLine("Tipo Processo Penalidade;Processo Penalidade;Status;Situação;Requerimento;Requerimento de Defesa;Requerimento JARI;Requerimento CETRAN;Data Situação;Condutor;CNH;Posse Último Requerimento;Origem Med. Adm.;")

                    Dim Linha As String
                    For Each processo As processoArquivamentoED In aProcessos
                        Linha = String.Empty

                        ' Nothing fields become empty cells, CNH is written only when greater than
                        ' zero, and the situation date is written as dd/MM/yyyy. The column order
                        ' must match the header above.
                        Linha = _
                            IIf(Not processo.tipoProcessoPenalidade Is Nothing, processo.tipoProcessoPenalidade, "") & ";" & _
                            IIf(Not processo.codigoProcessoFormatado Is Nothing, processo.codigoProcessoFormatado, "") & ";" & _
                            IIf(Not processo.status Is Nothing, processo.status, "") & ";" & _
                            IIf(Not processo.situacao Is Nothing, processo.situacao, "") & ";" & _
                            IIf(Not processo.requerimentoSDDFormatado Is Nothing, processo.requerimentoSDDFormatado, "") & ";" & _
                            IIf(Not processo.requerimentoDefesaFormatado Is Nothing, processo.requerimentoDefesaFormatado, "") & ";" & _
                            IIf(Not processo.requerimentoJariFormatado Is Nothing, processo.requerimentoJariFormatado, "") & ";" & _
                            IIf(Not processo.requerimentoCetranFormatado Is Nothing, processo.requerimentoCetranFormatado, "") & ";" & _
                            processo.dataSituacao.ToString("dd/MM/yyyy") & ";" & _
                            IIf(Not processo.nomeCondutor Is Nothing, processo.nomeCondutor, "") & ";" & _
                            IIf(processo.cnh > 0, processo.cnh, "") & ";" & _
                            IIf(Not processo.posseUltimoRequerimento Is Nothing, processo.posseUltimoRequerimento, "") & ";" & _
                            IIf(Not processo.origemMedAdm Is Nothing, processo.origemMedAdm, "") & ";"

                        objStreamWriter.WriteLine(Linha)
                    Next

                    ' Closing flushes the writer and releases the file before Excel opens it.
                    objStreamWriter.Close()
                    ' Late-bound COM calls; Rows and Cells act on the active sheet of the opened
                    ' workbook.
                    Excel = Activator.CreateInstance(AppExcell)
                    Excel.Workbooks.Open(PastaTemp() & ArquivoNome)
                    Excel.Rows("1:1").Font.FontStyle = "Bold"
                    ' The range "2:1" covers rows 1 and 2, so both the date line and the header
                    ' come out bold.
                    Excel.Rows("2:1").Font.FontStyle = "Bold"
                    Excel.Cells.EntireColumn.AutoFit()
                    ' Excel is shown only after formatting; the CSV remains in the temp folder.
                    Excel.visible = True
                End If

                ' Reset only inside the If, since the wait cursor is only set when Excel is
                ' available.
                Me.Cursor = Cursors.Default
            End If
        Catch Exc As Exception
            Me.Cursor = Cursors.Default
            TrataErro(Exc)
        End Try
    End Sub

#End Region

#Region " ChkBoxTiposProcesso "

    ''' <summary>
    ''' Reloads the type checklist for the newly chosen instauration type, which discards any
    ''' previously checked types.
    ''' </summary>
    Private Sub cmbTipoInstauracao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoInstauracao.SelectedIndexChanged

        Try
            Me.Cursor = Cursors.WaitCursor
            MontaChkBoxTiposProcesso()
            Me.Cursor = Cursors.Default
        Catch Exc As Exception
            Me.Cursor = Cursors.Default
            TrataErro(Exc)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the local combo for the selected grouping; with no grouping the combo is left empty
    ''' and disabled.
    ''' </summary>
    Private Sub AtualizaComboLocais()
        Try
            prCmbLocal.Clear()
            If prCmbAgrupador.Value > 0 Then
                goMontaCombo.MontaComboLocalEncaminhamento(prCmbLocal, prCmbAgrupador.Value, True)
                prCmbLocal.Enabled = True
            Else
                prCmbLocal.Enabled = False
            End If
        Catch Exc As Exception
            TrataErro(Exc)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the checklist with active process types sorted by description, restricted to the
    ''' selected instauration type when one is chosen. Throws when the service returns Nothing or an
    ''' empty list.
    ''' </summary>
    Private Sub MontaChkBoxTiposProcesso()
        Try
            Dim tiposProcesso As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED() = Nothing

            Dim cpm As Boolean = goGeral.MTM.setor.ToString.Equals("CPM")

            chkLBTiposProcesso.SelectedItems.Clear()
            chkLBTiposProcesso.Items.Clear()

            chkLBTiposProcesso.DisplayMember = "descricao"

            Dim propLista As New ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
            propLista.ordenacao = New ZALVORO.GpnTipoProcessoPenalidadeWS.ordem(0) {}
            propLista.ordenacao(0) = New ZALVORO.GpnTipoProcessoPenalidadeWS.ordem
            propLista.ordenacao(0).propriedade = "descricao"
            propLista.ordenacao(0).crescente = True

            ' cria instancia do proxy
            Dim proxyWS As New GpnTipoProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnTipoProcessoPenalidade"))

            ' subscreve o header do WS com dados da sessão
            gSubSetaDadosSessao(proxyWS)

            ' cria o critério
            Dim tmp As New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            tmp.indAtivo = "S"
            If cmbTipoInstauracao.Value > 0 Then
                tmp.tpInstauracao = cmbTipoInstauracao.Value
                tmp.tpInstauracaoSpecified = True
            End If

            tiposProcesso = proxyWS.lista(tmp, propLista)

            If Not tiposProcesso Is Nothing Then
                If tiposProcesso.Length > 0 Then
                    For Each tipoProcesso As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In tiposProcesso
                        If cpm Then
                            ' CPM users get only the type with code 13, checked; everyone else
                            ' gets every type except code 13. Index 0 is used because that type is
                            ' the only item ever added in this branch.
                            If tipoProcesso.codTpProcPenl = 13 Then
                                chkLBTiposProcesso.Items.Add(tipoProcesso)
                                chkLBTiposProcesso.SetItemChecked(0, True)
                            End If
                        Else
                            If tipoProcesso.codTpProcPenl = 13 Then
                                Continue For
                            End If
                            chkLBTiposProcesso.Items.Add(tipoProcesso)
                        End If
                    Next
                Else
                    Throw New Exception("A pesquisa de tipo processo penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de tipo processo penalidade retornou um objeto nulo.")
            End If

            ' Disabled for CPM so the single pre-checked type cannot be unchecked, which keeps it
            ' as the search filter in PreencheCriterios.
            chkLBTiposProcesso.Enabled = Not cpm
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' AtualizaComboLocais reports its own errors, so this handler only rethrows what escapes that
    ''' method.
    ''' </summary>
    Private Sub prCmbAgrupador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prCmbAgrupador.SelectedIndexChanged
        Try
            AtualizaComboLocais()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
