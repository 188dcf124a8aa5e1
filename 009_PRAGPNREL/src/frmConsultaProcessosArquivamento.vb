' Lists processes pending archiving in a grid and lets the user export them or start batch
' archiving. The constructor adjusts the criteria controls for the user's sector and loads the
' process-type checklist through MontaChkBoxTiposProcesso. Searching passes through the Valida
' event first, which requires at least one situation checkbox. PreencheCriterios then builds one
' criteria object, which is sent to the reports service once per type code from
' ListaProcessosSelecionados. The replies are merged, sorted with ComparaED and shown, and the
' grid menu then runs either the archiving routine or CopiarExcell, whose item is enabled only
' while rows exist.
Imports System.ComponentModel
Imports PRInfraStr
Imports PRInfraStr.Util
Imports ZALVORO
Public Class frmConsultaProcessosArquivamento

    ''' <summary>
    ''' Set once in the constructor and read only by CopiarExcell, which instantiates it late-bound
    ''' with Activator.CreateInstance for each export.
    ''' </summary>
    Private AppExcell As Type

    Public Sub New()
        InitializeComponent()

        Try
            Geral.goGeral.ObjInterface.NaoAutoOcultarPainelCriterios = True
            ' Items are given as "text;value"; the blank entry carries value 0, which
            ' PreencheCriterios and MontaChkBoxTiposProcesso treat as no filter because they send
            ' tpInstauracao only when Value > 0.
            prTpInstauracao.AddItem(";0")
            prTpInstauracao.AddItem("Automático;1")
            prTpInstauracao.AddItem("Manual;2")
            ' Starts disabled because the grid is empty; HabilitaItensMenuLista enables it once
            ' rows are listed.
            dgProcessosArquivamento.ItemMenu("mnuExcell").Enabled = False
            dgProcessosArquivamento.ItemMenu("mnuArquivamento").SetaPermissao(New JalsaRia.CPermTrans("GPD", "REQ-ARQ-CS", "I"))
            ' Runs after the instauration items exist because it reads prTpInstauracao.Value to
            ' filter the types it loads.
            MontaChkBoxTiposProcesso()

            ' The CPM sector hides the request-related columns and shows the origin column, locks
            ' instauration to Manual, and filters by origin instead of grouping and local; other
            ' sectors hide the origin combo and fill the grouping combo.
            If (Servidor.FunServ.getMTM.Setor.Equals("CPM")) Then
                dgProcessosArquivamento.Colunas("requerimentoDefesaFormatado").Visible = False
                dgProcessosArquivamento.Colunas("requerimentoJariFormatado").Visible = False
                dgProcessosArquivamento.Colunas("requerimentoCetranFormatado").Visible = False
                dgProcessosArquivamento.Colunas("requerimentoSDDFormatado").Visible = False
                dgProcessosArquivamento.Colunas("posseUltimoRequerimento").Visible = False
                dgProcessosArquivamento.Colunas("origemMedAdm").Visible = True
                prTpInstauracao.Text = "Manual"
                prTpInstauracao.Enabled = False
                prTpInstauracao.ReadOnly = True
                Call CGpnGen.goMontaCombo.MontaComboOrigem(prOrigem, True, True, False)
                prAgrupador.Visible = False
                prAgrupador.Enabled = False
                prLocal.Visible = False
                prLocal.Enabled = False
            Else
                prOrigem.Visible = False
                ' prLocal is left to be filled by AtualizaComboLocais once a grouping is chosen.
                Call CGpnGen.goMontaCombo.MontaComboAgrupadorLocalEncam(prAgrupador, True)
            End If

            ' Nothing when Excel can't be had: CopiarExcell then writes the CSV file and says where
            ' it is.
            AppExcell = TipoExcel()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With any item checked, only checked items count; with none checked, every listed item does.
    ''' For example, types 3, 7 and 13 listed with only 7 checked give {7}, and with none checked
    ''' give {3, 7, 13}; an empty checklist gives an empty array, so the search makes no service
    ''' call.
    ''' </summary>
    Private Function ListaProcessosSelecionados() As Integer()
        Try
            Dim Lista() As Integer = {}
            If (chkLBTiposProcesso.CheckedItems.Count > 0) Then
                For Each processoED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In chkLBTiposProcesso.CheckedItems
                    ' UBound of the empty starting array is -1, so the first pass creates index 0
                    ' and each later pass appends one slot.
                    ReDim Preserve Lista(UBound(Lista) + 1)
                    Lista(UBound(Lista)) = processoED.codTpProcPenl
                Next processoED
            Else
                For Each processoED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In chkLBTiposProcesso.Items
                    ReDim Preserve Lista(UBound(Lista) + 1)
                    Lista(UBound(Lista)) = processoED.codTpProcPenl
                Next processoED
            End If
            Return Lista
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function


    ''' <summary>
    ''' Runs the search type by type: the shared criteria object is reused with only
    ''' listaCodTpProcPenl changed on each pass, each reply is appended, and the combined list is
    ''' sorted before display. If PreencheCriterios returns Nothing, it has already reported the
    ''' error, so only the cursor and status are restored.
    ''' </summary>
    Private Sub dgProcessosArquivamento_BotaoLocalizarEnvia() Handles dgProcessosArquivamento.BotaoLocalizarEnvia
        Dim cProcessoED As GpnRelatoriosWS.processoArquivamentoED
        Dim cProcessosED() As GpnRelatoriosWS.processoArquivamentoED
        Dim cListaProcessosED() As GpnRelatoriosWS.processoArquivamentoED = {}
        Dim cListaCodTipoProcessos() As Integer
        Dim codigo As Nullable(Of Integer)()
        Dim GpnRelatoriosRN As GpnRelatoriosWS.GpnRelatoriosRNImplClient

        Try
            ' Clears earlier results so a new search never adds to old rows.
            If dgProcessosArquivamento.ContaItens > 0 Then dgProcessosArquivamento.LimpaLista()
            Cursor = Cursors.WaitCursor
            dgProcessosArquivamento.InfoStatus = "Aguarde!"
            cProcessoED = PreencheCriterios()

            If cProcessoED IsNot Nothing Then
                ' Recupera lista de tipos de processos para verificação da necessidade de pesquisar separadamente
                cListaCodTipoProcessos = ListaProcessosSelecionados()

                ' Verifica se necessita fazer uma pesquisa individualmente para cada processo de penalidade 
                For Each codTpProcPenl As Integer In cListaCodTipoProcessos

                    ' An upper bound of 0 makes a one-element array, so each call asks for exactly
                    ' one type code.
                    codigo = New Nullable(Of Integer)(0) {}
                    codigo(0) = codTpProcPenl
                    cProcessoED.listaCodTpProcPenl = codigo

                    ' A new client is opened and closed for each type; if a call throws, the catch
                    ' aborts the last client created.
                    GpnRelatoriosRN = New GpnRelatoriosWS.GpnRelatoriosRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnRelatorios"))
                    CGpnGen.gSubSetaDadosSessao(GpnRelatoriosRN)
                    cProcessosED = GpnRelatoriosRN.listaProcessoArquivamento(cProcessoED, New GpnRelatoriosWS.propriedadesLista)
                    CGpnGen.FechaCliente(GpnRelatoriosRN)

                    ' A Nothing reply for one type is skipped rather than treated as an error, so
                    ' the other types still count.
                    If (cProcessosED IsNot Nothing) Then
                        For Each e As GpnRelatoriosWS.processoArquivamentoED In cProcessosED
                            ReDim Preserve cListaProcessosED(UBound(cListaProcessosED) + 1)
                            cListaProcessosED(UBound(cListaProcessosED)) = e
                        Next
                    End If

                Next codTpProcPenl

                ' The list starts as an empty array and is never Nothing here, so the length check
                ' alone decides between filling the grid and the warning.
                If cListaProcessosED IsNot Nothing AndAlso cListaProcessosED.Length > 0 Then
                    ' Needed because results arrive grouped by type code in query order; sorting
                    ' puts all types together in ComparaED order.
                    Array.Sort(cListaProcessosED, New ComparaED())

                    dgProcessosArquivamento.AddElemento(cListaProcessosED, True)
                    dgProcessosArquivamento.AjustaColunas()
                Else
                    FunGen.Aviso("Nenhum processo encontrado.")
                End If
            End If
            Cursor = Cursors.Default
            dgProcessosArquivamento.InfoStatus = ""

        Catch ex As Exception
            If GpnRelatoriosRN IsNot Nothing Then GpnRelatoriosRN.Abort()
            Cursor = Cursors.Default
            dgProcessosArquivamento.InfoStatus = ""
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Optional criteria are sent only with their Specified flag set, so an empty control leaves
    ''' its filter out of the request entirely. On any error the problem is reported and Nothing is
    ''' returned, which makes the search do nothing.
    ''' </summary>
    Private Function PreencheCriterios() As GpnRelatoriosWS.processoArquivamentoED
        Try
            Dim processosED As New GpnRelatoriosWS.processoArquivamentoED

            If (prTpInstauracao.Value > 0) Then
                processosED.tpInstauracao = prTpInstauracao.Value
                processosED.tpInstauracaoSpecified = True
            End If

            Dim codigos() As Nullable(Of Integer) = {}
            ' Ticking 705 adds both 705 and 905; for example, 705 and 799 ticked give {705, 905,
            ' 799}.
            If (chkEvento705.Checked) Then
                ReDim Preserve codigos(UBound(codigos) + 1)
                codigos(UBound(codigos)) = 705

                ReDim Preserve codigos(UBound(codigos) + 1)
                codigos(UBound(codigos)) = 905
            End If

            If (chkEvento706.Checked) Then
                ReDim Preserve codigos(UBound(codigos) + 1)
                codigos(UBound(codigos)) = 706
            End If

            If (chkEvento799.Checked) Then
                ReDim Preserve codigos(UBound(codigos) + 1)
                codigos(UBound(codigos)) = 799
            End If
            ' Always assigned, even if empty; the Valida handler stops a search when no situation
            ' box is ticked.
            processosED.listaCodEventos = codigos

            ' The final date is read only when an initial date is given, so a final date on its
            ' own is ignored.
            If (prDtInicial.Text.Trim <> String.Empty) Then
                processosED.dataInicial = FunGen.ForData(prDtInicial.SAMD)
                processosED.dataInicialSpecified = True

                If (prDtFinal.Text.Trim <> String.Empty) Then
                    processosED.dataFinal = FunGen.ForData(prDtFinal.SAMD)
                    processosED.dataFinalSpecified = True
                End If
            End If

            ' Grouping and local filter only on positive values; 0 is the state when nothing is
            ' chosen, as with these controls hidden for CPM.
            If (prAgrupador.Value > 0) Then
                processosED.nroIntAgrupSpecified = True
                processosED.nroIntAgrup = prAgrupador.Value
            End If

            If (prLocal.Value > 0) Then
                processosED.nroIntLocalSpecified = True
                processosED.nroIntLocal = prLocal.Value
            End If

            ' Tests SelectedIndex rather than Value, so the first combo entry always means no
            ' origin filter.
            If prOrigem.SelectedIndex > 0 Then
                processosED.nroIntOrigemMedAdmSpecified = True
                processosED.nroIntOrigemMedAdm = prOrigem.Value
            End If

            Return processosED
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes the grid rows to a semicolon-separated file in the temp folder, then opens it in
    ''' Excel when AppExcell is set; otherwise it shows the file path.
    ''' </summary>
    Private Sub CopiarExcell()
        Try
                Me.Cursor = Cursors.WaitCursor
                Dim nomeArquivo, arquivoUsar As String, tentativas As Integer
                ' The suffix is the current millisecond (0 to 999); if
                ' RelProcessosArquivamento_412.csv already exists, the loop tries _412_1, then
                ' _412_2 and so on until a name is free.
                nomeArquivo = "RelProcessosArquivamento_" & DateTime.Now.Millisecond
                arquivoUsar = nomeArquivo
                tentativas = 0
                Do While System.IO.File.Exists(CGpnGen.PastaTemp() & arquivoUsar & ".csv")
                    tentativas += 1
                    arquivoUsar = nomeArquivo & "_" & tentativas
                Loop

                arquivoUsar = arquivoUsar & ".csv"
                Dim objStreamWriter As IO.StreamWriter
                objStreamWriter = IO.File.CreateText(CGpnGen.PastaTemp() & arquivoUsar)

                ' Line one holds the generation date and line two the 13 column headers; each
                ' detail line must keep the same field order, and every line ends with a
                ' semicolon.
                objStreamWriter.WriteLine("Data de Geracao: " & DateTime.Now.ToShortDateString())
                objStreamWriter.WriteLine("Tipo Processo Penalidade;Processo Penalidade;Status;Situação;Requerimento;Requerimento de Defesa;Requerimento JARI;Requerimento CETRAN;Data Situação;Condutor;CNH;Posse Último Requerimento;Origem Med. Adm.;")

                ' Escrever Detalhes
                For Each cProcessoED As GpnRelatoriosWS.processoArquivamentoED In dgProcessosArquivamento.ItemED
                    Dim texto As String = System.String.Empty

                    ' Each Nothing text becomes empty and a cnh of 0 or less becomes blank, so
                    ' every row keeps 13 fields; the "Requerimento" column is filled from
                    ' requerimentoSDDFormatado.
                    texto = IIf(cProcessoED.tipoProcessoPenalidade IsNot Nothing, cProcessoED.tipoProcessoPenalidade, "") & ";" &
                            IIf(cProcessoED.codigoProcessoFormatado IsNot Nothing, cProcessoED.codigoProcessoFormatado, "") & ";" &
                            IIf(cProcessoED.status IsNot Nothing, cProcessoED.status, "") & ";" &
                            IIf(cProcessoED.situacao IsNot Nothing, cProcessoED.situacao, "") & ";" &
                            IIf(cProcessoED.requerimentoSDDFormatado IsNot Nothing, cProcessoED.requerimentoSDDFormatado, "") & ";" &
                            IIf(cProcessoED.requerimentoDefesaFormatado IsNot Nothing, cProcessoED.requerimentoDefesaFormatado, "") & ";" &
                            IIf(cProcessoED.requerimentoJariFormatado IsNot Nothing, cProcessoED.requerimentoJariFormatado, "") & ";" &
                            IIf(cProcessoED.requerimentoCetranFormatado IsNot Nothing, cProcessoED.requerimentoCetranFormatado, "") & ";" &
                            cProcessoED.dataSituacao.ToString("dd/MM/yyyy") & ";" &
                            IIf(cProcessoED.nomeCondutor IsNot Nothing, cProcessoED.nomeCondutor, "") & ";" &
                            IIf(cProcessoED.cnh > 0, cProcessoED.cnh, "") & ";" &
                            IIf(cProcessoED.posseUltimoRequerimento IsNot Nothing, cProcessoED.posseUltimoRequerimento, "") & ";" &
                            IIf(cProcessoED.origemMedAdm IsNot Nothing, cProcessoED.origemMedAdm, "") & ";"

                    objStreamWriter.WriteLine(texto)
                Next

                ' Closed before the workbook is opened so the file is complete and released when
                ' Excel reads it.
                objStreamWriter.Close()

            If Not AppExcell Is Nothing Then
                ' objTipoOO is typed Object, so Workbooks, Rows, Cells and visible are resolved at
                ' run time through late binding.
                Dim objTipoOO As Object = Activator.CreateInstance(AppExcell)

                objTipoOO.Workbooks.Open(CGpnGen.PastaTemp() & arquivoUsar)
                objTipoOO.Rows("1:1").Font.FontStyle = "Bold"
                objTipoOO.Rows("2:1").Font.FontStyle = "Bold"
                objTipoOO.Cells.EntireColumn.AutoFit()
                objTipoOO.visible = True
            Else
                FunGen.Aviso("Aplicação Excell não encontrada. Arquivo gerado: " & CGpnGen.PastaTemp() & arquivoUsar)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reloading the checklist clears all checks, so a type selection must be made again after the
    ''' instauration type changes.
    ''' </summary>
    Private Sub prTpInstauracao_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles prTpInstauracao.SelectedIndexChanged
        Try
            Cursor = Cursors.WaitCursor
            MontaChkBoxTiposProcesso()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After clearing, prLocal is refilled only for a positive grouping and is otherwise disabled,
    ''' so no local filter can remain from an earlier grouping.
    ''' </summary>
    Private Sub AtualizaComboLocais()
        Try

            prLocal.Clear()

            If prAgrupador.Value > 0 Then
                CGpnGen.goMontaCombo.MontaComboLocalEncaminhamento(prLocal, CInt(prAgrupador.Value), True)
                prLocal.Enabled = True
            Else
                prLocal.Enabled = False
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service for active types ("S"), sorted by descricao and filtered by instauration
    ''' type when one is chosen. CPM keeps only code 13, checked and locked; other sectors get every
    ''' type except 13. A Nothing or empty reply is thrown and reported by the catch, leaving the
    ''' checklist empty.
    ''' </summary>
    Private Sub MontaChkBoxTiposProcesso()
        Try
            Dim flgCPM As Boolean = Servidor.FunServ.getMTM.Setor.ToString.Equals("CPM")

            chkLBTiposProcesso.SelectedItems.Clear()
            chkLBTiposProcesso.Items.Clear()
            chkLBTiposProcesso.DisplayMember = "descricao"
            Dim propLista As New GpnTipoProcessoPenalidadeWS.propriedadesLista
            ' Sizes the ordering array to a single entry, sorting by descricao ascending only.
            ReDim propLista.ordenacao(0)
            propLista.ordenacao(0) = New GpnTipoProcessoPenalidadeWS.ordem
            propLista.ordenacao(0).propriedade = "descricao"
            propLista.ordenacao(0).crescente = True
            Dim oTpProcessoPenalidadeRN As New GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))

            CGpnGen.gSubSetaDadosSessao(oTpProcessoPenalidadeRN)

            Dim tpProcessoPenalidadeED As New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            tpProcessoPenalidadeED.indAtivo = "S"

            If prTpInstauracao.Value > 0 Then
                tpProcessoPenalidadeED.tpInstauracao = prTpInstauracao.Value
                tpProcessoPenalidadeED.tpInstauracaoSpecified = True
            End If

            Dim tpProcessosPenalidadeED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED() = oTpProcessoPenalidadeRN.lista(tpProcessoPenalidadeED, propLista)
            CGpnGen.FechaCliente(oTpProcessoPenalidadeRN)

            If tpProcessosPenalidadeED IsNot Nothing Then
                If tpProcessosPenalidadeED.Length > 0 Then
                    For Each itemTpProcPenl As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In tpProcessosPenalidadeED
                        If flgCPM Then
                            If itemTpProcPenl.codTpProcPenl = 13 Then   '"Posse como condutora"
                                chkLBTiposProcesso.Items.Add(itemTpProcPenl)
                                ' Index 0 is correct because code 13 is the only item ever added
                                ' in this branch.
                                chkLBTiposProcesso.SetItemChecked(0, True)
                            End If
                        Else
                            If itemTpProcPenl.codTpProcPenl = 13 Then Continue For  'Não mostrar "Posse como condutora" para os outros Setores
                            chkLBTiposProcesso.Items.Add(itemTpProcPenl)
                        End If
                    Next
                Else
                    Throw New Exception("A pesquisa de tipo processo penalidade retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de tipo processo penalidade retornou um objeto nulo.")
            End If

            ' Set after the loop; for CPM the user cannot change the single preselected type.
            chkLBTiposProcesso.Enabled = Not flgCPM

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prAgrupador_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles prAgrupador.SelectedIndexChanged
        Try
            AtualizaComboLocais()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Situation is required: the error is recorded against lblSituacao, and bValida is true only
    ''' when prValidacao holds no errors.
    ''' </summary>
    Private Sub dgProcessosArquivamento_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dgProcessosArquivamento.Valida
        Try
            prValidacao.Clear()

            If chkEvento705.Checked = False And _
               chkEvento706.Checked = False And _
               chkEvento799.Checked = False Then
                prValidacao.SetError(lblSituacao, "Situação deve ser informada.")
            End If

            bValida = Not (prValidacao.Count() > 0)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub dgProcessosArquivamento_HabilitaItensMenuLista() Handles dgProcessosArquivamento.HabilitaItensMenuLista
        Try
            ' Export needs listed rows.
            dgProcessosArquivamento.ItemMenu("mnuExcell").Enabled = dgProcessosArquivamento.ContaItens() > 0
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the menu tool name; names other than these two are ignored.
    ''' </summary>
    Private Sub dgProcessosArquivamento_ItemMenuClicado(ByRef sToolName As String) Handles dgProcessosArquivamento.MenuClick
        Try
            Select Case sToolName
                Case "mnuArquivamento"
                    Call Modulo.goGpdReq.ArquivarEmLote()
                Case "mnuExcell"
                    CopiarExcell()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    '''''''''''''''''''-------------------------------------
    ' Comparer class
    Private Class ComparaED
        Implements IComparer

        ''' <summary>
        ''' Orders rows case-insensitively by posseUltimoRequerimento, then by nomeCondutor;
        ''' CaseInsensitiveComparer places Nothing before any text. For example, "ana" and "ANA"
        ''' tie, so the driver names decide the order.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim CompareResult As Integer

            Dim tmpX As GpnRelatoriosWS.processoArquivamentoED = DirectCast(x, GpnRelatoriosWS.processoArquivamentoED)
            Dim tmpY As GpnRelatoriosWS.processoArquivamentoED = DirectCast(y, GpnRelatoriosWS.processoArquivamentoED)

            ' Compara pela posse do último requerimento.
            CompareResult = New CaseInsensitiveComparer().Compare(tmpX.posseUltimoRequerimento, tmpY.posseUltimoRequerimento)

            ' Em caso de empate, compara pelo nome do condutor.
            If CompareResult = 0 Then
                CompareResult = New CaseInsensitiveComparer().Compare(tmpX.nomeCondutor, tmpY.nomeCondutor)
            End If

            Return CompareResult
        End Function

    End Class

End Class
