' A Windows form for choosing request filters, querying a web service for matching requests, and
' then either forwarding every returned request in one batch or exporting them to a CSV file
' opened in a spreadsheet application. The filters are possession client and sector, service, date
' range, timeliness, grouping, process types and requester initials. The constructor calls
' CarregaForm, which fills the service combo and the two process-type lists, and four buttons move
' items between those lists. The list control prLista drives the rest through events: Valida
' checks the filters, BotaoLocalizarEnvia runs the query, HabilitaItensMenuLista enables the menu
' once results exist, and MenuClick dispatches to EncaminharRequerimentos or CopiarExcell. The
' field bColChanging is shared by both ColumnWidthChanged handlers.
Option Explicit On
Imports JalsaRia.CFunGen

Public Class frmReqEncaminhamentoLote
    ''' <summary>
    ''' Set while a ColumnWidthChanged handler resizes column 1, so the event that this resize
    ''' raises again leaves the handler without resizing a second time.
    ''' </summary>
    Dim bColChanging As Boolean = False
    ''' <summary>
    ''' Type that CopiarExcell instantiates through Activator; while it is Nothing, the export only
    ''' shows a warning.
    ''' </summary>
    Dim AppExcell As Type
    Public Sub New()
        MyBase.New()
        ' Components must exist before CarregaForm touches the controls; a load failure is
        ' rethrown with the same message, so the form is not created.
        Me.InitializeComponent()
        Try
            Call CarregaForm()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the criteria tab to prLista, defaults the possession fields to goGeral.MTM's client
    ''' and sector, and builds the combos and lists.
    ''' </summary>
    Private Sub CarregaForm()
        Try
            prLista.BarraCriteriosSSTab = tabCriterios
            prClientePosse.Text = goGeral.MTM.cliente
            prSetorPosse.Text = goGeral.MTM.setor
            MontaComboServicos()
            Call MontaListaTipoProcesso()
            ZALVORO.CGpnGen.goMontaCombo.MontaComboAgrupadorLocalEncam(prCmbAgrupadores, True)
            If prServico.ListCount > 0 Then
                ' Preselecting the first service means Valida's service check passes without user
                ' action.
                prServico.SelectedIndex = 0
            End If
            prDthInicial.Focus()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub MontaComboServicos()
        Try
            prServico.Clear()
            ' The item text has three semicolon-separated fields; BotaoLocalizarEnvia reads
            ' columns 1 and 2 through ValueCol as the service code and the linked service code.
            prServico.AddItem("Recurso de SDD 1ª Instância;REC-SDD-1;DEF-SDD", -1)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Both lists get the same two columns, but only the available list is filled, so every process
    ''' type starts unselected; ResizeListas and the ColumnWidthChanged handlers later recompute the
    ''' description width set here.
    ''' </summary>
    Private Sub MontaListaTipoProcesso()
        Try
            ' ListView.Clear drops columns as well as items, so the columns added below are not
            ' duplicated if this runs again.
            lstDisponiveis.Clear()
            lstDisponiveis.Items.Clear()
            lstDisponiveis.GridLines = True
            lstDisponiveis.FullRowSelect = True
            lstDisponiveis.HideSelection = False
            lstDisponiveis.MultiSelect = True
            lstDisponiveis.Columns.Add("Sigla", 45, HorizontalAlignment.Left)
            lstDisponiveis.Columns.Add("Descrição", lstDisponiveis.Width - 40, HorizontalAlignment.Left)
            Call PreencheTiposProcesso(lstDisponiveis)

            lstSelecionados.Clear()
            lstSelecionados.Items.Clear()
            lstSelecionados.GridLines = True
            lstSelecionados.FullRowSelect = True
            lstSelecionados.HideSelection = False
            lstSelecionados.MultiSelect = True
            lstSelecionados.Columns.Add("Sigla", 45, HorizontalAlignment.Left)
            lstSelecionados.Columns.Add("Descrição", lstSelecionados.Width - 40, HorizontalAlignment.Left)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one row per process type, with the abbreviation and description as subitems and a
    ''' numeric Tag. The query sends these Tag values, not the abbreviations.
    ''' </summary>
    Private Sub PreencheTiposProcesso(ByRef lista As ListView)
        Try
            ' marray is reused for every row; each ListViewItem builds its own subitems from the
            ' array when it is constructed.
            Dim marray(1) As String
            Dim item As ListViewItem
            marray(0) = "PSDDP"
            marray(1) = "Suspensão do Direito de Dirigir por Pontuação"
            item = New ListViewItem(marray)
            item.Tag = 9
            lista.Items.Add(item)

            marray(0) = "SDDIA"
            marray(1) = "Suspensão do Direito de Dirigir por Infração - Art.165"
            item = New ListViewItem(marray)
            item.Tag = 14
            lista.Items.Add(item)

            marray(0) = "SDDIV"
            marray(1) = "Suspensão do Direito de Dirigir por Infração - Art. 218,III"
            item = New ListViewItem(marray)
            item.Tag = 20
            lista.Items.Add(item)

            marray(0) = "SDDIC"
            marray(1) = "Suspensão do Direito de Dirigir por Infração - Art. 173"
            item = New ListViewItem(marray)
            item.Tag = 21
            lista.Items.Add(item)

            marray(0) = "SDDIBP"
            marray(1) = "Suspensão do Direito de Dirigir por Infração - Art. 210"
            item = New ListViewItem(marray)
            item.Tag = 27
            lista.Items.Add(item)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A ListViewItem can belong to only one ListView, so each selected item is removed from
    ''' lstDisponiveis before it is added to lstSelecionados.
    ''' </summary>
    Private Sub btnAddArtigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddArtigo.Click
        Try
            If lstDisponiveis.SelectedItems.Count > 0 Then
                Dim lvi As ListViewItem
                For Each lvi In lstDisponiveis.SelectedItems
                    ' Skips an item already in the target; when the target is empty, the first
                    ' operand alone makes the condition true.
                    If lstSelecionados.Items.Count = 0 Or Not lstSelecionados.Items.Contains(lvi) Then
                        lstDisponiveis.Items.Remove(lvi)
                        lstSelecionados.Items.Add(lvi)
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves every available item, removing each first because an item may sit in only one
    ''' ListView.
    ''' </summary>
    Private Sub btnAddAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAll.Click
        Try
            Dim lvi As ListViewItem
            For Each lvi In lstDisponiveis.Items
                lstDisponiveis.Items.Remove(lvi)
                lstSelecionados.Items.Add(lvi)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of btnAddAll_Click: returns every selected item to the available list.
    ''' </summary>
    Private Sub btnDelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelAll.Click
        Try
            Dim lvi As ListViewItem
            For Each lvi In lstSelecionados.Items
                lstSelecionados.Items.Remove(lvi)
                lstDisponiveis.Items.Add(lvi)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of btnAddArtigo_Click, moving selected items back to lstDisponiveis under the same
    ''' containment check.
    ''' </summary>
    Private Sub btnDelArtigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelArtigo.Click
        Try
            If lstSelecionados.SelectedItems.Count > 0 Then
                Dim lvi As ListViewItem
                For Each lvi In lstSelecionados.SelectedItems
                    If lstDisponiveis.Items.Count = 0 Or Not lstDisponiveis.Items.Contains(lvi) Then
                        lstSelecionados.Items.Remove(lvi)
                        lstDisponiveis.Items.Add(lvi)
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears old results, fills the search object vPar while building a criteria summary in sbObs,
    ''' calls consultaRequerimentosEncLote and loads what it returns into prLista. The client is
    ''' created for each search and closed in Finally whether or not the call succeeds.
    ''' </summary>
    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
        Dim goGpdReq As ZALVORO.GpnGpdWS.GpnGpdRNImplClient = Nothing
        Try
            Dim vParam As ZALVORO.GpnGpdWS.requerimentoGpdED()
            Dim vPar As ZALVORO.GpnGpdWS.requerimentoGpdPesqED
            Dim vvCdServico, vvCdServVinc As Object
            Dim vLetraInicialRequerente, vObs As String
            Dim vsDdp As String
            Dim sbObs As New System.Text.StringBuilder
            Dim lvi As ListViewItem
            Dim ch As CheckBox


            If prLista.ContaItens() > 0 Then
                prLista.LimpaLista()
            End If

            sbObs.AppendLine("Cliente Posse: " & prClientePosse.Text.Trim)
            sbObs.AppendLine("Setor Posse: " & prSetorPosse.Text.Trim)
            sbObs.AppendLine("Servico: " & prServico.Text)
            ' The date text has no separators; inserting "/" at position 2 and then at 5 (counted
            ' after the first insert) turns 12345678 into 12/34/5678, and the same conversion
            ' feeds CDate below.
            sbObs.AppendLine("Período: " & prDthInicial.Text.Insert(2, "/").Insert(5, "/") & " à " & prDthFinal.Text.Insert(2, "/").Insert(5, "/"))
            If rbTipoTempestivo.Checked Then
                sbObs.AppendLine("Apenas Tempestivos")
            ElseIf rbTipoIntempestivos.Checked Then
                sbObs.AppendLine("Apenas Intempestivos")
            End If
            goGpdReq = New ZALVORO.GpnGpdWS.GpnGpdRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnGpd"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(goGpdReq)
            ' ValueCol chooses which column Value returns, so one selected item yields both codes.
            prServico.ValueCol = 1
            vvCdServico = prServico.Value
            prServico.ValueCol = 2
            vvCdServVinc = prServico.Value
            vPar = New ZALVORO.GpnGpdWS.requerimentoGpdPesqED
            With vPar
                .clientePosse = prClientePosse.Text.Trim
                .setorPosse = prSetorPosse.Text.Trim
                .codServico = vvCdServico
                .codServicoVinculado = vvCdServVinc
                ' Each optional field needs its Specified flag set to True or the XML serializer
                ' omits it; nroIntAgrup is flagged only when a grouping is chosen.
                .dthInicialSpecified = True
                .dthInicial = CDate(prDthInicial.Text.Insert(2, "/").Insert(5, "/"))
                .dthFinalSpecified = True
                .dthFinal = CDate(prDthFinal.Text.Insert(2, "/").Insert(5, "/"))
                .tipoRecursoSpecified = True

                If rbTipoTempestivo.Checked Then
                    .tipoRecurso = ZALVORO.GpnGpdWS.enumTipoRecurso.TEMPESTIVO
                ElseIf rbTipoIntempestivos.Checked Then
                    .tipoRecurso = ZALVORO.GpnGpdWS.enumTipoRecurso.INTEMPESTIVO
                Else
                    ' With neither radio button checked, all appeal types are requested and the
                    ' summary gets no timeliness line.
                    .tipoRecurso = ZALVORO.GpnGpdWS.enumTipoRecurso.TODOS
                End If

                ' A Value of 0 or less means no grouping filter.
                If prCmbAgrupadores.Value > 0 Then
                    .nroIntAgrupSpecified = True
                    .nroIntAgrup = prCmbAgrupadores.Value
                End If


                ' Tags are joined with commas for the query, so selecting PSDDP then SDDIA sends
                ' "9,14". The summary instead lists the first character of each abbreviation, here
                ' "P, S".
                If lstSelecionados.Items.Count > 0 Then
                    vObs = String.Empty
                    vsDdp = String.Empty
                    For Each lvi In lstSelecionados.Items
                        vsDdp = vsDdp + IIf(vsDdp.Length = 0, "", ",") + lvi.Tag.ToString
                        vObs = vObs + IIf(vObs.Length = 0, "", ", ") + lvi.Text.Chars(0)
                    Next
                    .tiposProcessos = vsDdp
                    sbObs.AppendLine("Tipo Processo: " & vObs)
                End If

                vLetraInicialRequerente = String.Empty
                ' Each control in gbLetraInicial is read as a CheckBox. Checked letters A and B
                ' collect as "A, B", which becomes the pattern "^A|^B" by prefixing "^" and
                ' replacing each ", " with "|^".
                For Each ch In gbLetraInicial.Controls
                    If ch.Checked Then
                        vLetraInicialRequerente = vLetraInicialRequerente + IIf(vLetraInicialRequerente.Length = 0, "", ", ") + ch.Text.Trim
                    End If
                Next
                If vLetraInicialRequerente.Trim.Length > 0 Then
                    .inicialRequerente = "^" & vLetraInicialRequerente.Replace(", ", "|^")
                    sbObs.AppendLine("Iniciais: " & vLetraInicialRequerente)
                End If
            End With
            ' The summary is shown before the call, so it appears even when the query finds
            ' nothing or fails.
            prLista.BarraCriteriosInfoMsg = sbObs.ToString
            vParam = goGpdReq.consultaRequerimentosEncLote(vPar)
            ' A Nothing or an empty array both count as no result and only show a warning.
            If vParam IsNot Nothing AndAlso vParam.Length > 0 Then
                prLista.AddElemento(vParam, True)
                prLista.AjustaColunas()
            Else
                goGeral.FunGen.Aviso("Nenhum Registro Encontrado.", Nothing)
            End If

        Catch ex As Exception
            ' Turns the search button back on so the user can retry; the exception is still
            ' rethrown.
            prLista.BotaoLocalizarEnable = True
            Throw New Exception(ex.Message, ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(goGpdReq)
        End Try
    End Sub

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            ' Both menu items stay disabled until the list holds results.
            prLista.ItemMenu("mnuEncaminhar").Enabled = prLista.ContaItens > 0
            prLista.ItemMenu("mnuCopiarExcell").Enabled = prLista.ContaItens > 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            ' texto carries the menu item name; any other name is ignored.
            Select Case texto
                Case "mnuEncaminhar"
                    EncaminharRequerimentos()
                Case "mnuCopiarExcell"
                    CopiarExcell()
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the listed requests to a semicolon-separated file in the temp folder and opens it in
    ''' a late-bound instance created from AppExcell. Errors go to TrataErro instead of being
    ''' rethrown.
    ''' </summary>
    Private Sub CopiarExcell()
        Try

            If AppExcell IsNot Nothing Then
                Dim loApp As Object
                Dim vNomeArquivo As String
                Dim imp As System.IO.StreamWriter
                Dim ped As ZALVORO.GpnGpdWS.requerimentoGpdED
                Dim vStr As String
                Dim vNroArquivo As Integer

                ' The base name uses only the current millisecond (0 to 999), so names can repeat.
                ' The loop appends _1, _2 and so on until no such .csv exists; if
                ' ReqEncaminhamentoLote_417.csv exists, the file becomes
                ' ReqEncaminhamentoLote_417_1.csv.
                Dim vNomeArqTemp As String = "ReqEncaminhamentoLote_" & Date.Now.Millisecond
                vNomeArquivo = vNomeArqTemp
                vNroArquivo = 0

                While System.IO.File.Exists(ZALVORO.CGpnGen.PastaTemp() & vNomeArquivo & ".csv")
                    vNroArquivo += 1
                    vNomeArquivo = vNomeArqTemp & "_" & vNroArquivo
                End While
                vNomeArquivo = vNomeArquivo & ".csv"


                imp = System.IO.File.CreateText(ZALVORO.CGpnGen.PastaTemp() & vNomeArquivo)
                imp.WriteLine("Data de Geracao: " & Date.Now.ToShortDateString)
                ' The header's seven columns match the seven fields joined for each row below.
                imp.WriteLine("Requerimento; Local; Data Recebimento; Requerente; Tipo Processo; Situação Processo; Requerimentos Anexos;")


                For Each ped In prLista.ItemED
                    vStr = String.Empty
                    ' A request number of 0 or less and any text field that is Nothing become
                    ' empty cells.
                    vStr = IIf(ped.nroRequerimento > 0, ped.nroRequerimento, "") & ";" & IIf(ped.localEncVinc IsNot Nothing, ped.localEncVinc, "") & ";" & ped.dthRecebimento & ";" & IIf(ped.requerente IsNot Nothing, ped.requerente, "") & ";" & IIf(ped.tpProcessoPenalidade IsNot Nothing, ped.tpProcessoPenalidade, "") & ";" & IIf(ped.situacaoProcessoPenalidade IsNot Nothing, ped.situacaoProcessoPenalidade, "") & ";" & IIf(ped.reqAnexos IsNot Nothing, ped.reqAnexos, "")
                    imp.WriteLine(vStr)
                Next
                ' The writer is closed before the workbook opens the file, so every row is flushed
                ' to disk first.
                imp.Close()

                ' Calls on loApp are late-bound; the application is made visible only after the
                ' formatting.
                loApp = Activator.CreateInstance(AppExcell)
                loApp.Workbooks.Open(ZALVORO.CGpnGen.PastaTemp() & vNomeArquivo)
                loApp.Rows("1:1").Font.FontStyle = "Bold"
                loApp.Rows("2:1").Font.FontStyle = "Bold"
                loApp.Cells.EntireColumn.AutoFit()
                loApp.visible = True
            Else
                goGeral.FunGen.Aviso("Aplicação Excell não encontrada.", Nothing)
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, passing the offending
    ''' control to Aviso (Nothing for the date-order check); validou ends True only when every check
    ''' passes.
    ''' </summary>
    Private Sub prLista_Valida(ByRef validou As Boolean) Handles prLista.Valida
        Try
            validou = False
            If prClientePosse.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Cliente Posse Obrigatório.", prClientePosse)
            ElseIf prSetorPosse.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Setor Posse Obrigatório.", prSetorPosse)
            ElseIf prServico.SelectedIndex < 0 Then
                goGeral.FunGen.Aviso("Selecione o Serviço.", prServico)
            ElseIf prDthInicial.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Data Inicial Obrigatória.", prDthInicial)
            ElseIf Not prDthInicial.IsValid Then
                goGeral.FunGen.Aviso("Data Inicial Inválida.", prDthInicial)
            ElseIf prDthFinal.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Data Final Obrigatória.", prDthFinal)
            ElseIf Not prDthFinal.IsValid Then
                goGeral.FunGen.Aviso("Data Final Inválida.", prDthFinal)
            ElseIf prDthFinal.SAMD < prDthInicial.SAMD Then
                goGeral.FunGen.Aviso("Data Final deve ser MAIOR que Data Inicial.", Nothing)
            Else
                validou = True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Splits the tab width, less 8, between the two lists after four margins and one button width,
    ''' places the buttons between the lists, and stretches each description column. With a tab
    ''' width of 508 and 40-wide buttons, (500 - (24 + 40)) / 2 gives 218 per list, the buttons sit
    ''' at x = 230 and the second list at x = 276.
    ''' </summary>
    Private Sub ResizeListas()
        Try
            Const vMargem As Integer = 6
            Dim lstWidth, tabCriteriosWidth As Integer
            tabCriteriosWidth = tabCriterios.Width() - 8
            lstWidth = (tabCriteriosWidth - ((vMargem * 4) + btnAddAll.Width)) / 2
            lstDisponiveis.Width = lstWidth
            If lstDisponiveis.Columns.Count > 0 Then
                lstDisponiveis.Columns.Item(1).Width = lstDisponiveis.Width - (lstDisponiveis.Columns.Item(0).Width + 5)
            End If


            btnAddArtigo.Location = New Point(vMargem + lstWidth + vMargem, btnAddArtigo.Location.Y)
            btnAddAll.Location = New Point(btnAddArtigo.Location.X, btnAddAll.Location.Y)
            btnDelArtigo.Location = New Point(btnAddArtigo.Location.X, btnDelArtigo.Location.Y)
            btnDelAll.Location = New Point(btnAddArtigo.Location.X, btnDelAll.Location.Y)

            lstSelecionados.Location = New Point(btnAddArtigo.Location.X + btnAddArtigo.Width + vMargem, lstSelecionados.Location.Y)
            lstSelecionados.Width = lstWidth
            If lstSelecionados.Columns.Count > 0 Then
                lstSelecionados.Columns.Item(1).Width = lstSelecionados.Width - (lstSelecionados.Columns.Item(0).Width + 5)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any column resize makes the description column fill the remaining width (list width minus
    ''' column 0 minus 5); setting it raises this event again, which bColChanging turns away.
    ''' </summary>
    Private Sub lstDisponiveis_ColumnWidthChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnWidthChangedEventArgs) Handles lstDisponiveis.ColumnWidthChanged
        If lstDisponiveis.Columns.Count > 0 And Not bColChanging Then
            bColChanging = True
            lstDisponiveis.Columns.Item(1).Width = lstDisponiveis.Width - (lstDisponiveis.Columns.Item(0).Width + 5)
            bColChanging = False
        End If
    End Sub

    ''' <summary>
    ''' Same fill rule and guard as lstDisponiveis_ColumnWidthChanged, applied to the selected list.
    ''' </summary>
    Private Sub lstSelecionados_ColumnWidthChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnWidthChangedEventArgs) Handles lstSelecionados.ColumnWidthChanged
        If lstSelecionados.Columns.Count > 0 And Not bColChanging Then
            bColChanging = True
            lstSelecionados.Columns.Item(1).Width = lstSelecionados.Width - (lstSelecionados.Columns.Item(0).Width + 5)
            bColChanging = False
        End If
    End Sub

    ''' <summary>
    ''' Wraps each listed request's number in a COM object created by CreateObject and hands the
    ''' collection to EncaminharEmLoteListaGpn. The form closes only when that call returns True, so
    ''' the results stay listed otherwise.
    ''' </summary>
    Private Sub EncaminharRequerimentos()
        Try
            Dim lista As Collection
            Dim ped As ZALVORO.GpnGpdWS.requerimentoGpdED
            If prLista.ItemED.Count > 0 Then
                lista = New Collection
                For Each ped In prLista.ItemED
                    Dim req As Object = Nothing
                    req = CreateObject("PRGPDLIB.REQUERIMENTOED")
                    req.nroReq = ped.nroRequerimento
                    lista.Add(req)
                    req = Nothing
                Next
                If lista.Count > 0 Then
                    If goGpdReq.EncaminharEmLoteListaGpn(0, lista) Then
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the default client from goGeral.MTM whenever the field is cleared or left blank,
    ''' keeping it non-empty for Valida and the query.
    ''' </summary>
    Private Sub prClientePosse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prClientePosse.TextChanged
        Try
            If prClientePosse.Text.Trim = String.Empty Then
                prClientePosse.Text = goGeral.MTM.cliente
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for the sector, restored from goGeral.MTM.setor.
    ''' </summary>
    Private Sub prSetorPosse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prSetorPosse.TextChanged
        Try
            If prSetorPosse.Text.Trim = String.Empty Then
                prSetorPosse.Text = goGeral.MTM.setor
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' ResizeListas runs on every paint of the tab, so the lists and buttons follow the tab's
    ''' current width.
    ''' </summary>
    Private Sub tabTipoProcesso_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tabTipoProcesso.Paint
        ResizeListas()
    End Sub
End Class
