' Lets the user search Pena CNH records by penalty type, term, exams, recycling and practical
' lessons, and can also run as a selection dialog that returns one record. The search button
' checks that at least one filter is set and calls Localizar. Localizar turns the controls into a
' penaCnhED criteria object, calls the GpnPenaCnh web service and writes each returned record to
' the prLista grid through AdicionaPenaLista. miNroIntPenaCNH decides whether Localizar runs a
' filtered search or loads one record by number. moPenaCnhED holds the chosen record that
' SelecionarPena returns after the modal form closes.
Imports ZALVORO
Imports JalsaRia


Public Class frmPesquisarPenaCNH

#Region "VARIAVEIS DE INTANCIA"

    ''' <summary>
    ''' Internal number of a record to open directly; when above zero, Localizar ignores the
    ''' filters, loads that record and checks its row. The search button sets it back to zero.
    ''' </summary>
    Dim miNroIntPenaCNH As Integer = 0
    ''' <summary>
    ''' Selected record given back by SelecionarPena; set by the OK handler, or by Localizar when a
    ''' record is preloaded.
    ''' </summary>
    Dim moPenaCnhED As GpnPenaCnhWS.penaCnhED

#End Region

#Region "PROPRIEDADES"

#End Region

    Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' Permission codes "I" and "C" gate the new and details menu items; HabilitarBotoes
            ' sets their Enabled state separately.
            prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "PENA-CNH", "I")
            prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "PENA-CNH", "C")

            HabilitarBotoes()

            'carrega tipos de pena
            cboTipoPena.Clear()

            ' The number after the bar is the item's Value, which Localizar and
            ' cboTipoPena_SelectedIndexChanged test as 1, 2 or 3; the blank entry has Value 0,
            ' which matches no case, so no type filter is sent.
            cboTipoPena.AddItem("|0")
            cboTipoPena.AddItem("Suspensão|1")
            cboTipoPena.AddItem("Exames|2")
            cboTipoPena.AddItem("Suspensão/Exames|3")

            ' With no item selected, Text is empty, so the search button does not count the type
            ' as a criterion until the user picks one.
            cboTipoPena.SelectedIndex = -1

            'carrega tipos de reciclagem
            cboReciclagem.Clear()

            ' Localizar maps Value 1 to exam stage 31 and Value 2 to stage 41; the blank Value 0
            ' adds nothing.
            cboReciclagem.AddItem("|0")
            cboReciclagem.AddItem("Atualização|1")
            cboReciclagem.AddItem("Reciclagem|2")

            cboReciclagem.SelectedIndex = -1
        Catch ex As Exception
            ' Rethrows with the same message and the original exception as inner, so the caller
            ' that creates the form sees the failure.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the form as a modal picker. When a number is given, Localizar runs before the form is
    ''' shown, checks row 0 and stores that record, so moPenaCnhED already holds it even if OK is
    ''' never pressed. After OK with no row checked it returns Nothing.
    ''' </summary>
    Public Function SelecionarPena(ByVal iNroIntPenaCNH As Integer) As GpnPenaCnhWS.penaCnhED
        '**********************************************************************************
        '   Parametros: - iNroIntPenaCNH: Número Interno da Pena da CNH                   *
        '                                                                                 *
        '   Retorno: Pena CNH selecionada                                                 *
        '**********************************************************************************       
        Try
            ' Must be set before the form is shown so the grid offers row selection for the OK
            ' handler.
            prLista.Dialogo = True  'para funcionar a opção de seleção

            ' localiza pena CNH
            miNroIntPenaCNH = iNroIntPenaCNH
            ' Zero or a negative number opens the form with an empty list and waits for the user
            ' to search.
            If miNroIntPenaCNH > 0 Then
                Localizar()
            End If

            'mostra form
            goGeral.ShowForm(Me, True)

            'retorna ObjPenaED selecionada
            Return moPenaCnhED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Search button handler. At least one type, exam, recycling or lesson filter is required; the
    ''' term options are not counted on their own, because they only matter together with a
    ''' suspension type.
    ''' </summary>
    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
        Try
            Dim blPesquisar As Boolean = False

            'verifica se filtros informados
            blPesquisar = cboTipoPena.Text <> ""
            ' Plain Or evaluates every check; the result is true if any single filter is set.
            blPesquisar = blPesquisar Or chkExMedico.Checked
            blPesquisar = blPesquisar Or chkExPsico.Checked
            blPesquisar = blPesquisar Or chkExTeorico.Checked
            blPesquisar = blPesquisar Or chkExPrat2R.Checked
            blPesquisar = blPesquisar Or chkExPrat4R.Checked
            ' The recycling combo counts only when an item with text is selected; the blank first
            ' item leaves Text empty.
            blPesquisar = blPesquisar Or (cboReciclagem.Text <> "")
            blPesquisar = blPesquisar Or chkAulaPrat2R.Checked
            blPesquisar = blPesquisar Or chkAulaPrat4R.Checked


            ' With no filter, the search stops before any service call and the current list stays
            ' as it is.
            If Not blPesquisar Then
                goGeral.FunGen.Aviso("É obrigatório informar no mínimo um critério de pesquisa.")
                Exit Sub
            End If

            'localiza
            miNroIntPenaCNH = 0
            ' Any exception that Localizar rethrows is handled here by TrataErro, so a failed
            ' search shows an error instead of closing the form.
            Localizar()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets bCancelaUnloadAutomatico to True to keep the form open. No checked row stores Nothing
    ''' and lets the form close; two or more checked rows warn and keep it open; exactly one stores
    ''' that row's record.
    ''' </summary>
    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
        Try
            Dim oItensMarcados As List(Of Integer)

            oItensMarcados = New List(Of Integer)
            ' CheckList returns the indices of the checked rows, the same indices that ItemED
            ' accepts below.
            oItensMarcados.AddRange(prLista.CheckList("selecionar"))

            'valida se há linhas marcadas
            If oItensMarcados.Count = 0 Then
                moPenaCnhED = Nothing
            Else
                'verifica se existe mais de uma pena marcada
                If oItensMarcados.Count > 1 Then
                    goGeral.FunGen.Aviso("Selecionar apenas uma Pena CNH.")
                    bCancelaUnloadAutomatico = True
                Else
                    'pega objeto selecionado 
                    moPenaCnhED = prLista.ItemED(oItensMarcados.Item(0))

                End If
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
            ' On any error the form stays open so the user can retry rather than return a stale
            ' selection.
            bCancelaUnloadAutomatico = True
        End Try
    End Sub

    ''' <summary>
    ''' Handles the grid menu by button name. "btnNovo" opens frmPenaCNH in "I" mode and, if it
    ''' returns True, appends the same oPena instance as a new last row, at index ContaItens.
    ''' "btnDetalhes" opens the selected record in "D" mode by its internal number.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        '***********************************************************************
        '   Parametros: - texto (Texto do Botão selecionado)                
        '                                                                                 
        '   Retorno: Nenhum                                    
        '***********************************************************************   

        Try
            'cria form para acessar 
            Dim frm As frmPenaCNH
            Dim oPena As GpnPenaCnhWS.penaCnhED

            ' The detail form is created for every menu click, but only the two names below ever
            ' use it.
            frm = New frmPenaCNH

            Select Case texto
                Case "btnNovo"
                    'cria PENA
                    oPena = New GpnPenaCnhWS.penaCnhED
                    If frm.CarregaForm("I", oPena, frmPenaCNH.enTipoAberturaPenaCNH.enPesquisa) Then
                        'adiciona PENA na lista
                        AdicionaPenaLista(oPena, prLista.ContaItens)
                    End If

                Case "btnDetalhes"
                    ' Reads the number back from the "nroIntPenaCnh" column that AdicionaPenaLista
                    ' writes for each row.
                    Call frm.CarregaForm("D", CInt(prLista.Item("nroIntPenaCnh", prLista.LinhaSelecionada)), frmPenaCNH.enTipoAberturaPenaCNH.enPesquisa)

            End Select

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enables new at all times, and print and details only when the grid has at least one row; for
    ''' example, after an empty search both stay disabled.
    ''' </summary>
    Private Sub HabilitarBotoes()
        '**********************************************************************************
        '   Parametros: - Nenhum
        '
        '   Retorno: Habilita/desabilita botões
        '**********************************************************************************   
        Try
            'verifica se há itens na lista
            Dim hasItems As Boolean = prLista.DgvListaNroRegistros > 0

            'habilita / desabilita menus
            prLista.ItemMenu("btnNovo").Enabled = True
            ' Print and details depend only on the row count; the permission flags set in the
            ' constructor are kept in TemPermissao, not here.
            prLista.ItemMenu("btnImprimir").Enabled = hasItems
            prLista.ItemMenu("btnDetalhes").Enabled = hasItems
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the menu state each time the grid selection changes.
    ''' </summary>
    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        '***********************************************************************
        '   Parametros: - sender                                                               
        '               - e                                                               
        '                                                                                 
        '   Retorno: Nenhum                                    
        '***********************************************************************   
        Try
            'habilita/desabilita botões
            Call HabilitarBotoes()

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid, opens a service client, builds the criteria, runs either lista by number or
    ''' pesquisa by filters, fills the grid and writes a summary of the filters used. The client is
    ''' closed in Finally even when a step throws, and errors are rethrown to the caller.
    ''' </summary>
    Private Sub Localizar()

        Dim iQtdPenas As Integer
        Dim vPenasLista() As GpnPenaCnhWS.penaCnhED
        Dim oPenaCriteriosED As GpnPenaCnhWS.penaCnhED
        Dim oPropriedadesLista As GpnPenaCnhWS.propriedadesLista

        Dim bind As System.ServiceModel.Channels.Binding
        Dim endPoint As System.ServiceModel.EndpointAddress
        ' Starts as Nothing so the Finally block can still run if the binding or endpoint lookup
        ' fails before the client exists.
        Dim _Servico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing
        Dim i As Integer

        Try
            iQtdPenas = 0

            'limpa lista
            prLista.LimpaLista()
            'call the service
            bind = ZALVORO.CGpnGen.GetBind()
            ' "GpnPenaCnh" is the name that CGpnGen uses to look up this service's address.
            endPoint = ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh")

            'cria proxy
            _Servico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(bind, endPoint)

            'passa dados da sessao para o servidor
            ZALVORO.CGpnGen.gSubSetaDadosSessao(_Servico)

            oPropriedadesLista = New GpnPenaCnhWS.propriedadesLista
            oPenaCriteriosED = New GpnPenaCnhWS.penaCnhED

            'seta tipo de pena
            With oPenaCriteriosED
                ' Value 1 sends suspension only, 2 exams only, and 3 both, for example S and S for
                ' "Suspensão/Exames". For Value 0 both flags stay unset and the service gets no
                ' type filter.
                Select Case cboTipoPena.Value
                    Case 1 'suspensão
                        .indSuspensao = "S"
                        .indExames = "N"
                    Case 2 'exames
                        .indSuspensao = "N"
                        .indExames = "S"
                    Case 3 'suspensão/exames
                        .indSuspensao = "S"
                        .indExames = "S"
                End Select
            End With

            'seta tipo de suspensao
            If optIndeterminado.Enabled AndAlso optIndeterminado.Checked Then
                ' When neither option is checked, or they are disabled (a type without
                ' suspension), the field is left unset and the term does not filter.
                oPenaCriteriosED.indPrazoIndeterminado = "S"
            ElseIf optDeterminado.Enabled AndAlso optDeterminado.Checked Then
                ' Only an enabled and checked option sets the term flag, so the options that the
                ' type combo disables are ignored.
                oPenaCriteriosED.indPrazoIndeterminado = "N"
            End If

            'seta tipo de reciclagem
            If cboReciclagem.Value > 0 Then
                ' Recycling adds one exam entry: Value 1 gives stage 31 and Value 2 gives stage
                ' 41; it is appended before any exam boxes.
                If cboReciclagem.Value = 1 Then 'atualização
                    NovoExamePenaCnhED(oPenaCriteriosED, 31) '31-CNH-PROF PRAT
                Else 'reciclagem
                    NovoExamePenaCnhED(oPenaCriteriosED, 41) '41-CNH-PROF RECI
                End If
            End If

            'seta exames da pena
            If chkExMedico.Checked Then
                ' Each checked box appends one more exam entry to the criteria. For example,
                ' medical plus theory with recycling Value 2 gives stage codes 41, 1 and 21, in
                ' that order.
                NovoExamePenaCnhED(oPenaCriteriosED, 1) '01-CNH REN-EXMED
            End If
            If chkExPsico.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 10) '10-CNH REN-EXPSI
            End If
            If chkExTeorico.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 21) '21-CNH REN-EXTEO
            End If
            If chkExPrat2R.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 51) '51-CNH REN-EXPR2R
            End If
            If chkExPrat4R.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 61) '61-CNH REN-EXPR4R
            End If
            If chkAulaPrat2R.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 50) '50-CNH AUROD-PR2R
            End If
            If chkAulaPrat4R.Checked Then
                NovoExamePenaCnhED(oPenaCriteriosED, 60) '60-CNH AUROD-PR4R
            End If

            'Se está selecionada uma determinada pena para abertura
            If miNroIntPenaCNH > 0 Then
                'carrega a pena informada
                oPenaCriteriosED = New GpnPenaCnhWS.penaCnhED
                ' A fresh criteria object replaces the one built above, so every on-screen filter
                ' is dropped when a record number is preloaded.
                oPenaCriteriosED.nroIntPenaCnh = miNroIntPenaCNH
                ' The Specified flag must be True so the number is sent to the service; without it
                ' the field is not serialized.
                oPenaCriteriosED.nroIntPenaCnhSpecified = True
                ' lista fetches by internal number; pesquisa runs the filtered search.
                vPenasLista = _Servico.lista(oPenaCriteriosED, New GpnPenaCnhWS.propriedadesLista)
            Else
                'pesquisa penas conforme critérios informados 
                vPenasLista = _Servico.pesquisa(oPenaCriteriosED)
            End If


            'verifica se pesquisa retornou algum registro
            If vPenasLista IsNot Nothing Then
                ' Grid row i is filled from array element i, so ItemED(0) below is the first
                ' record returned.
                For i = 0 To vPenasLista.Length - 1 Step 1
                    AdicionaPenaLista(vPenasLista(i), i)
                Next

                'ajusta colunas de acordo com conteúdo
                prLista.AjustaColunas()

                'apresenta critérios no infostatus
                If cboTipoPena.Text <> "" Then
                    ' Builds the criteria text line by line; the type is written first and
                    ' replaces any earlier text, and each later entry adds vbCrLf only when text
                    ' already exists.
                    prLista.BarraCriteriosInfoMsg = "Tipo de pena: " & cboTipoPena.Text
                End If

                If chkExMedico.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Exame Médico"
                End If

                If chkExPsico.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Exame Psicológico"
                End If

                If chkExTeorico.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Exame Teórico"
                End If

                If chkExPrat2R.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Exame Prático 2R"
                End If

                If chkExPrat4R.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Exame Prático 4R"
                End If

                If cboReciclagem.Text <> "" Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Reciclagem: " & cboReciclagem.Text
                End If

                If chkAulaPrat2R.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Aula Prática 2R"
                End If

                If chkAulaPrat4R.Checked Then
                    If prLista.BarraCriteriosInfoMsg <> "" Then
                        prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & vbCrLf
                    End If
                    prLista.BarraCriteriosInfoMsg = prLista.BarraCriteriosInfoMsg & "Aula Prática 4R"
                End If

                'marca pena pois será alterada / selecionada 
                If miNroIntPenaCNH > 0 Then
                    ' For a preloaded record, row 0 is checked and stored as the selection, so
                    ' pressing OK without changes returns it.
                    prLista.ItemChecked(0) = True

                    moPenaCnhED = prLista.ItemED(0)
                End If
            Else
                ' Shown only when the service returns Nothing; an empty array skips both the rows
                ' and this warning.
                goGeral.FunGen.Aviso("Nenhum registro encontrado.")
            End If

            'habilita/desabilita botões
            Call HabilitarBotoes()

            'ajusta colunas de acordo com conteúdo
            prLista.AjustaColunas()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' Closes the client on success and on failure, after the catch block has wrapped any
            ' error.
            ZALVORO.CGpnGen.FechaCliente(_Servico)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one exam entry carrying the given stage code to the end of penaCnhED.examePenaCnhLista
    ''' and creates the array when it is missing. Localizar calls it once per selected criterion.
    ''' </summary>
    Private Sub NovoExamePenaCnhED(ByRef penaCnhED As GpnPenaCnhWS.penaCnhED, ByVal iCodEtapaKgid602 As Integer)
        '***********************************************************************
        '   Parametros: - penaCnhED
        '               - iCodEtapaKgid602
        '                                                                                 
        '   Retorno: Nenhum                                    
        '***********************************************************************
        Try
            ' Dim exameED(0) declares one element, so the first call makes an array of length 1.
            If penaCnhED.examePenaCnhLista Is Nothing Then
                Dim exameED(0) As GpnPenaCnhWS.examePenaCnhED
                penaCnhED.examePenaCnhLista = exameED
            Else
                ' ReDim takes an upper bound, so using the old length grows the array by one:
                ' length 2 becomes upper bound 2, which gives 3 elements.
                ReDim Preserve penaCnhED.examePenaCnhLista(penaCnhED.examePenaCnhLista.Length)
            End If

            ' The new slot is always the last index, Length - 1; it is Nothing after the resize
            ' until this line fills it.
            penaCnhED.examePenaCnhLista(penaCnhED.examePenaCnhLista.Length - 1) = New GpnPenaCnhWS.examePenaCnhED
            penaCnhED.examePenaCnhLista(penaCnhED.examePenaCnhLista.Length - 1).codEtapaKgid602 = iCodEtapaKgid602
            ' Marks the code as set so the service receives it; without the flag the value is not
            ' serialized.
            penaCnhED.examePenaCnhLista(penaCnhED.examePenaCnhLista.Length - 1).codEtapaKgid602Specified = True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one record's columns into grid row numLinha and binds the record to that row with
    ''' ItemED, which the OK handler and Localizar read back.
    ''' </summary>
    Private Sub AdicionaPenaLista(ByVal pena As GpnPenaCnhWS.penaCnhED, ByVal numLinha As Integer)
        '***********************************************************************
        '   Parametros: - Pena (Objeto a ser inserido na lista)                               
        '               - NumLinha (número da linha na lista)                                                               
        '                                                                                 
        '   Retorno: Nenhum                                    
        '***********************************************************************
        Try


            ' Pagamentos               
            Dim tpExigePagto As Object
            Dim strExigePagto As String
            Dim _iTipPen As Integer

            ' Escreve dados na lista
            With prLista
                'adiciona registro (nome e descricao)
                .AdicionaRegistro("Pena CNH", numLinha, DescricaoPenaCNH(pena))

                'adiciona prazo suspensao
                If pena.indSuspensao.ToString = "S" And pena.indPrazoIndeterminado.ToString = "S" Then
                    .AdicionaRegistro("Prazo Suspensão", numLinha, "Indeterminado")
                ElseIf pena.indSuspensao.ToString = "S" And pena.indPrazoIndeterminado.ToString = "N" Then
                    .AdicionaRegistro("Prazo Suspensão", numLinha, DescricaoPrazoPenaCNH(pena))
                End If

                ' Each exam and lesson column starts as "Não", and recycling as blank; the loop
                ' below writes "Sim" or the recycling text into the same columns for entries the
                ' record has.
                .AdicionaRegistro("ExMedico", numLinha, "Não")
                .AdicionaRegistro("ExPsico", numLinha, "Não")
                .AdicionaRegistro("ExTeorico", numLinha, "Não")
                .AdicionaRegistro("ExPr2R", numLinha, "Não")
                .AdicionaRegistro("ExPr4R", numLinha, "Não")
                .AdicionaRegistro("Reciclagem", numLinha, "")
                .AdicionaRegistro("qtdAulas", numLinha, "")
                .AdicionaRegistro("AulaPr2R", numLinha, "Não")
                .AdicionaRegistro("AulaPr4R", numLinha, "Não")

                If Not pena.examePenaCnhLista Is Nothing Then
                    For i As Integer = 0 To pena.examePenaCnhLista.Length - 1
                        ' Payment code 1 is shown as "Exige Pagamento", 2 as "Isento" and 4 as
                        ' "Isento 1ª Vez"; any other value leaves the payment column blank.
                        tpExigePagto = pena.examePenaCnhLista(i).tpExigePagto
                        Select Case tpExigePagto
                            Case 1
                                strExigePagto = "Exige Pagamento"
                            Case 2
                                strExigePagto = "Isento"
                            Case 4
                                strExigePagto = "Isento 1ª Vez"
                            Case Else
                                strExigePagto = ""
                        End Select

                        ' seta descrição do exame
                        _iTipPen = pena.examePenaCnhLista(i).codEtapaKgid602
                        ' These stage codes match the ones Localizar sends for each checkbox and
                        ' recycling option, so a search result shows "Sim" in the column of the
                        ' filter that found it.
                        Select Case _iTipPen
                            Case 1 'Exame Medico
                                .AdicionaRegistro("ExMedico", numLinha, "Sim")
                                .AdicionaRegistro("PagtoExMedico", numLinha, strExigePagto)
                            Case 10 'Exame Psicologico
                                .AdicionaRegistro("ExPsico", numLinha, "Sim")
                                .AdicionaRegistro("PagtoExPsico", numLinha, strExigePagto)
                            Case 21 'Exame Teorico
                                .AdicionaRegistro("ExTeorico", numLinha, "Sim")
                                .AdicionaRegistro("PagtoExTeorico", numLinha, strExigePagto)
                            Case 51 'Exame Prático 2 rodas
                                .AdicionaRegistro("ExPr2R", numLinha, "Sim")
                                .AdicionaRegistro("PagtoExPr2R", numLinha, strExigePagto)
                            Case 61 'Exame Prático 4 rodas
                                .AdicionaRegistro("ExPr4R", numLinha, "Sim")
                                .AdicionaRegistro("PagtoExPr4R", numLinha, strExigePagto)
                            Case 31 'Reciclagem (Atualização  CNH PROF PRAT)
                                .AdicionaRegistro("Reciclagem", numLinha, "Atualiz")
                                ' The lesson count gets a plural "s" above 1: qtdAula 1 gives "1
                                ' h/aula" and 3 gives "3 h/aulas".
                                .AdicionaRegistro("qtdAulas", numLinha, CStr(CStr(pena.examePenaCnhLista(i).qtdAula) & " h/aula" & IIf(pena.examePenaCnhLista(i).qtdAula > 1, "s", "")))

                            Case 41 'Reciclagem  CNH PROF RECI
                                .AdicionaRegistro("Reciclagem", numLinha, "Recicl")
                                .AdicionaRegistro("qtdAulas", numLinha, CStr(CStr(pena.examePenaCnhLista(i).qtdAula) & " h/aula" & IIf(pena.examePenaCnhLista(i).qtdAula > 1, "s", "")))

                            Case 50 'Aula Prática 2 rodas
                                .AdicionaRegistro("AulaPr2R", numLinha, "Sim")
                            Case 60 'Aula Prática 4 rodas
                                .AdicionaRegistro("AulaPr4R", numLinha, "Sim")
                        End Select
                    Next
                End If

                ' Last change time, and the unit and user of the change joined with "/", come from
                ' the record's controlePropriedades.
                .AdicionaRegistro("Última Alteração", numLinha, pena.controlePropriedades.ctrDthAtu.ToString)
                .AdicionaRegistro("Operador", numLinha, pena.controlePropriedades.ctrOrgAtu & "/" & pena.controlePropriedades.ctrUsuAtu.ToString)

                ' btnDetalhes reads this column to find the internal number of the selected row.
                .AdicionaRegistro("nroIntPenaCnh", numLinha, pena.nroIntPenaCnh.ToString)

                'associa o objeto à linha do grid
                .ItemED(numLinha) = pena

            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Types 1 and 3 include suspension, so they enable the term options; type 2 disables them, and
    ''' Localizar then skips them. The blank Value 0 leaves them as they were.
    ''' </summary>
    Private Sub cboTipoPena_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoPena.SelectedIndexChanged
        '***********************************************************************
        '   Parametros: - sender                                                               
        '               - e                                                               
        '                                                                                 
        '   Retorno: Nenhum                                    
        '***********************************************************************
        Try
            Select Case cboTipoPena.Value
                Case 1 'Suspensão
                    optDeterminado.Enabled = True
                    optIndeterminado.Enabled = True
                Case 2 'Exame
                    optDeterminado.Enabled = False
                    optIndeterminado.Enabled = False
                Case 3 'Suspensão/Exame 
                    optDeterminado.Enabled = True
                    optIndeterminado.Enabled = True
            End Select

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub



End Class
