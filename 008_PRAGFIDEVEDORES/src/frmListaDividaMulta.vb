' Shows one debtor's fine debts for an assessment date and debit type: a detail list PrLista1 and
' a summary grid prlMultasTotal with prescribed and non-prescribed counts and values per group.
' CarregaForm stores the debtor key in fields and calls totalizar, which queries the
' GfiMultaDevedor service, fills both grids and sums each fine into private TotalED rows through
' SomarEDTotaisMultaPrescrita or SomarEDTotaisMultaNaoPrescrita. Later searches pass Valida and
' call Localizar, which repeats the query with the three combo filters. Each query opens its own
' service client and closes it in Finally. The copy routines send a grid to a new Excel workbook
' by late binding, or to the clipboard as tab-separated text.
Imports JalsaRia
Imports ObveTra
Imports System.ServiceModel.Channels
Imports System.Reflection
Imports System.Text

Public Class frmListaDividaMulta

    ''' <summary>
    ''' Debtor name, document type, CPF/CNPJ number, debit type and assessment date. Only
    ''' CarregaForm sets them. Localizar, totalizar and antNew read them on every call to rebuild
    ''' the header controls and the service filter, so CarregaForm must run before any search.
    ''' </summary>
    Private nome As String
    Private tpDocumento As Integer
    Private nroCpfCnpj As Long
    Private tpDebito As Integer
    Private dtApuracao As Date

    ''' <summary>
    ''' Stores the debtor key, then loads the form once through totalizar(True), which ignores the
    ''' combos and sends 3 for all three filters. Any exception is rethrown with the same message
    ''' and the original as inner exception.
    ''' </summary>
    Public Function CarregaForm(ByVal dApuracao As Date, ByVal iDebito As Integer, ByVal lNroCpfCnpj As Long, ByVal sNome As String, ByVal iDocumento As Integer) As Boolean
        Try
            nome = sNome
            tpDocumento = iDocumento
            nroCpfCnpj = lNroCpfCnpj
            tpDebito = iDebito
            dtApuracao = dApuracao


            totalizar(True)


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Reruns the fine query and refreshes only PrLista1, so the summary grid keeps the totals
    ''' computed by totalizar. Returns False and shows a warning when the service returns Nothing.
    ''' Errors are wrapped and rethrown; the event handlers that call it report them through
    ''' TrataErro.
    ''' </summary>
    Public Function Localizar(Optional ByVal bIni As Boolean = False) As Boolean
        Dim stbCriterios As StringBuilder
        Dim oFiltroED As GfiMultaDevedorWS.multaDevedorED
        Dim aDados() As GfiMultaDevedorWS.multaDevedorED
        Dim oWsGfiMulta As GfiMultaDevedorWS.GfiMultaDevedorRNImplClient = Nothing


        Try
            ' A new client is built on each call from the shared binding and the endpoint named
            ' GfiMultaDevedor, and it gets the session data before any request. Finally closes it
            ' on every path, including the early Return False and an exception.
            oWsGfiMulta = New GfiMultaDevedorWS.GfiMultaDevedorRNImplClient(GetBind, GetEndpointAddress("GfiMultaDevedor"))
            gSubSetaDadosSessao(oWsGfiMulta)
            oFiltroED = New GfiMultaDevedorWS.multaDevedorED


            prNomeDeposito.Text = nome

            ' tpDocumento is the search screen's choice, 1 CPF and 2 CNPJ (as the deposit and auction
            ' details read it): the CNPJ mask for 2, the CPF mask for any other value.
            If tpDocumento = 2 Then
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCGC
            Else
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCPF
            End If
            prCpfCnpj.Text = CType(goGeral.ObjFisJur, ObveTra.CFisJur).FormataCPFCGC(tpDocumento, nroCpfCnpj)

            prTipoDebito.Text = goTrataBD.DescrDominio("TIPO_DEBITO", tpDebito)
            prDataApuracao.Text = dtApuracao

            ' The criteria text repeats the header controls as one label and value per line,
            ' reading TextMask for the two masked fields. It becomes the info message of the
            ' list's criteria bar.
            stbCriterios = New StringBuilder

            stbCriterios.AppendLine(prNomeDeposito.LabelText & Space(1) & prNomeDeposito.Text)
            stbCriterios.AppendLine(prCpfCnpj.LabelText & Space(1) & prCpfCnpj.TextMask)
            stbCriterios.AppendLine(prTipoDebito.LabelText & Space(1) & prTipoDebito.Text)
            stbCriterios.AppendLine(prDataApuracao.LabelText & Space(1) & prDataApuracao.TextMask)

            PrLista1.BarraCriteriosInfoMsg = stbCriterios.ToString

            ' In these generated service types a value field is sent only when its Specified flag
            ' is True, so each field set here also sets its flag. Without a flag the request would
            ' go out without that criterion.
            With oFiltroED
                .dtApuracao = dtApuracao
                .dtApuracaoSpecified = True
                .tpDebito = tpDebito
                .tpDebitoSpecified = True
                .nroCpfCgc = CLng(nroCpfCnpj)
                .nroCpfCgcSpecified = True

                ' 3 is the value of the Todas item in each combo, so the initial load asks for
                ' every organ, prescription state and suspension state without reading the combos.
                If bIni Then
                    .tpOrgao = 3
                    .tpPrescricao = 3
                    .tpSuspensao = 3
                Else
                    .tpOrgao = cboOrgao.Value
                    .tpPrescricao = cboPrescricao.Value
                    .tpSuspensao = cboSuspensao.Value
                End If

                .tpOrgaoSpecified = True
                .tpPrescricaoSpecified = True
                .tpSuspensaoSpecified = True

            End With

            goGeral.MTM.ZeraTimeoutBloqueio()
            aDados = oWsGfiMulta.listarDividaMulta(oFiltroED)
            ' The list is cleared before the Nothing check, so an empty result leaves it blank
            ' instead of keeping the previous search.
            PrLista1.LimpaLista()
            If aDados IsNot Nothing Then
                PrLista1.AddElemento(CType(aDados, Object()), True)
                PrLista1.AjustaColunas()
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado")
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWsGfiMulta)
        End Try
    End Function

    ''' <summary>
    ''' Menu handler of the detail list, keyed by the item's name. For btnDetalhes the call chain is
    ''' cast to Object, so CarregaAutoDetalhes is resolved at run time by late binding, which needs
    ''' Option Strict Off. It receives the selected row's codOat and nsuAinfr, plus False.
    ''' </summary>
    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Select Case texto

                Case "btnDetalhes"
                    If PrLista1.ItemEDSelecionado IsNot Nothing Then
                        CType(goGeral.PegaAutoModulo("PRASitInf").CEspecifica(). _
                        CreateCSitInf(), Object).CarregaAutoDetalhes( _
                                PrLista1.ItemEDSelecionado.codOat, _
                                PrLista1.ItemEDSelecionado.nsuAinfr, False)
                    End If
                ' The menu item and the list's search button take the same path: Localizar runs
                ' only when Valida finds all three combos chosen.
                Case "btnLocalizar"
                    If Valida() Then Call Localizar()

            End Select
        Catch ex As Exception
            ' Errors are reported here and not rethrown, so the event ends without passing the
            ' exception on.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps btnDetalhes enabled only while a row is selected, which matches the null check in the
    ''' menu handler.
    ''' </summary>
    Private Sub PrLista1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista1.SelectionChanged
        Try
            If PrLista1.ItemEDSelecionado IsNot Nothing Then
                PrLista1.ItemMenu("btnDetalhes").Enabled = True
            Else
                PrLista1.ItemMenu("btnDetalhes").Enabled = False
            End If

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_BotaoLocalizarEnvia() Handles PrLista1.BotaoLocalizarEnvia
        Try
            If Valida() Then Call Localizar()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Initial load. It runs the same header, criteria and filter steps as Localizar, then fills
    ''' both PrLista1 and prlMultasTotal. Unlike Localizar, it reports exceptions itself through
    ''' TrataErro, so CarregaForm sees none, and in that case the result stays at the default False.
    ''' </summary>
    Public Function totalizar(Optional ByVal bIni As Boolean = False) As Boolean
        Dim oFiltroED As GfiMultaDevedorWS.multaDevedorED
        Dim aDados() As GfiMultaDevedorWS.multaDevedorED
        Dim oWsGfiMulta As GfiMultaDevedorWS.GfiMultaDevedorRNImplClient = Nothing
        Dim iCont As Integer
        Dim oSomatorioEDMultaCalmetec As TotalED
        Dim oSomatorioEDMultaOutras As TotalED
        Dim oSomatorioEDTotaisPrescrita As TotalED
        Dim oSomatorioEDTotaisNaoPrescrita As TotalED
        Dim oTotalDebitoEDTotais As GfiMultaDevedorWS.multaDevedorED
        Dim oSomatorioEDResumoDebitos As TotalED


        Try


            oWsGfiMulta = New GfiMultaDevedorWS.GfiMultaDevedorRNImplClient(GetBind, GetEndpointAddress("GfiMultaDevedor"))
            gSubSetaDadosSessao(oWsGfiMulta)
            oFiltroED = New GfiMultaDevedorWS.multaDevedorED

            prNomeDeposito.Text = nome

            If tpDocumento = 2 Then
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCGC
            Else
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCPF
            End If
            prCpfCnpj.Text = CType(goGeral.ObjFisJur, ObveTra.CFisJur).FormataCPFCGC(tpDocumento, nroCpfCnpj)

            prTipoDebito.Text = goTrataBD.DescrDominio("TIPO_DEBITO", tpDebito)
            prDataApuracao.Text = dtApuracao


            Dim stbCriterios As New StringBuilder

            stbCriterios.AppendLine(prNomeDeposito.LabelText & Space(1) & prNomeDeposito.Text)
            stbCriterios.AppendLine(prCpfCnpj.LabelText & Space(1) & prCpfCnpj.TextMask)
            stbCriterios.AppendLine(prTipoDebito.LabelText & Space(1) & prTipoDebito.Text)
            stbCriterios.AppendLine(prDataApuracao.LabelText & Space(1) & prDataApuracao.TextMask)

            PrLista1.BarraCriteriosInfoMsg = stbCriterios.ToString

            With oFiltroED
                .dtApuracao = dtApuracao
                .dtApuracaoSpecified = True
                .tpDebito = tpDebito
                .tpDebitoSpecified = True
                .nroCpfCgc = CLng(nroCpfCnpj)
                .nroCpfCgcSpecified = True

                If bIni Then
                    .tpOrgao = 3
                    .tpPrescricao = 3
                    .tpSuspensao = 3
                Else
                    .tpOrgao = cboOrgao.Value
                    .tpPrescricao = cboPrescricao.Value
                    .tpSuspensao = cboSuspensao.Value
                End If

                .tpOrgaoSpecified = True
                .tpPrescricaoSpecified = True
                .tpSuspensaoSpecified = True

            End With

            goGeral.MTM.ZeraTimeoutBloqueio()
            aDados = oWsGfiMulta.listarDividaMulta(oFiltroED)
            PrLista1.LimpaLista()
            prlMultasTotal.SetTrataBD(goTrataBD)

            iCont = 0
            goGeral.MTM.ZeraTimeoutBloqueio()

            ' The loop below reuses oFiltroED as its loop variable. The filter object was already
            ' sent, so overwriting the variable does not change the request.
            If aDados IsNot Nothing Then

                'Na insercao de informações, é preciso respeitar a sequencia de inclusão
                Dim oSortedListTotalARF As System.Collections.SortedList
                oSortedListTotalARF = New System.Collections.SortedList

                'Busca Multa por Codigo OTR Calmetec
                For Each oFiltroED In aDados
                    ' A fine counts as prescribed only when its CTN prescription date is before
                    ' today, so a date equal to today is still collectable. That date decides
                    ' which field pair grows (Presc or NPresc). codOtr alone decides the
                    ' accumulator: 211 goes to the one later labelled "CALMETEC", every other code
                    ' to the one labelled "OUTROS".
                    If oFiltroED.dtPrescricaoCtn < Date.Today Then
                        ' For example, take three fines: code 211 for 100 with a prescription date
                        ' of yesterday, code 211 for 50 dated tomorrow, and code 300 for 20 dated
                        ' yesterday. The first two go to oSomatorioEDTotaisPrescrita as
                        ' quantidadePresc 1, valorPresc 100, quantidadeNPresc 1, valorNPresc 50.
                        ' The third creates oSomatorioEDTotaisNaoPrescrita with quantidadePresc 1
                        ' and valorPresc 20.
                        If oFiltroED.codOtr = 211 Then
                            SomarEDTotaisMultaPrescrita(oSomatorioEDTotaisPrescrita, oFiltroED)
                        Else
                            SomarEDTotaisMultaPrescrita(oSomatorioEDTotaisNaoPrescrita, oFiltroED)
                        End If

                    Else
                        If oFiltroED.codOtr = 211 Then
                            SomarEDTotaisMultaNaoPrescrita(oSomatorioEDTotaisPrescrita, oFiltroED)
                        Else
                            SomarEDTotaisMultaNaoPrescrita(oSomatorioEDTotaisNaoPrescrita, oFiltroED)
                        End If
                    End If

                Next

                oSomatorioEDResumoDebitos = New TotalED

                ' Each accumulator stays Nothing until a fine is summed into it, so a group with
                ' no fines adds no row. The summary grid gets at most two rows, CALMETEC first and
                ' then OUTROS.
                If oSomatorioEDTotaisPrescrita IsNot Nothing Then
                    ' Calmetec is the grid column that names the group, so it holds a label and no
                    ' sum.
                    oSomatorioEDTotaisPrescrita.Calmetec = "CALMETEC"

                    prlMultasTotal.AddElemento(oSomatorioEDTotaisPrescrita, True)
                End If

                If oSomatorioEDTotaisNaoPrescrita IsNot Nothing Then
                    oSomatorioEDTotaisNaoPrescrita.Calmetec = "OUTROS"

                    prlMultasTotal.AddElemento(oSomatorioEDTotaisNaoPrescrita, True)
                End If



                oSortedListTotalARF.Add(oSomatorioEDResumoDebitos.tpDebito, oSomatorioEDResumoDebitos)


                'Não selecionar a linha ao invés da linha 0
                prlMultasTotal.LimparSelecaoLinhas()

                ' The detail list gets the whole result array as Object(), the type AddElemento
                ' takes, after the summary rows are in place.
                PrLista1.AddElemento(CType(aDados, Object()), True)


                PrLista1.AjustaColunas()
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado")
                totalizar = False
                Exit Function
            End If

            ' The result is set by assigning to the function name. Exit Function still runs the
            ' Finally block that closes the client.
            totalizar = True
            Exit Function

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            FechaCliente(oWsGfiMulta)
        End Try

    End Function
    'Intanciacao do Form
    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' InitializeComponent must run first, because the combos and the grid it creates are used
        ' right away. Each item string ends in |n. Value = 3 picks the Todas entry in all three
        ' combos, the same 3 that the initial load sends, so the combos start out matching what is
        ' shown.
        Try
            cboOrgao.AddItem("CALMETEC|1")
            cboOrgao.AddItem("Outras OTR's|2")
            cboOrgao.AddItem("Todas|3")
            cboOrgao.Value = 3

            cboPrescricao.AddItem("Prescritas|1")
            cboPrescricao.AddItem("Não Prescritas|2")
            cboPrescricao.AddItem("Todas|3")
            cboPrescricao.Value = 3

            cboSuspensao.AddItem("Sem Suspensão|1")
            cboSuspensao.AddItem("Com Suspensão|2")
            cboSuspensao.AddItem("Todas|3")
            cboSuspensao.Value = 3

            prlMultasTotal.SetTrataBD(goTrataBD)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one fine's vlrMulta to valorPresc and 1 to quantidadePresc. The accumulator is ByRef,
    ''' so the first call can create it and hand it back to the caller's variable. totalizar relies
    ''' on this, because a variable still Nothing means its group gets no row. Each fine overwrites
    ''' tpDebito, so the row shows the last fine's type.
    ''' </summary>
    Private Sub SomarEDTotaisMultaPrescrita(ByRef oSomatorioEDTotaisPrescrita As TotalED, ByVal oTotalDebitoEDTotais As GfiMultaDevedorWS.multaDevedorED)
        Try
            If oSomatorioEDTotaisPrescrita Is Nothing Then
                oSomatorioEDTotaisPrescrita = New TotalED
            End If

            oSomatorioEDTotaisPrescrita.tpDebito = oTotalDebitoEDTotais.tpDebito

            oSomatorioEDTotaisPrescrita.valorPresc += oTotalDebitoEDTotais.vlrMulta
            oSomatorioEDTotaisPrescrita.quantidadePresc += 1

        Catch ex As Exception
            Throw New Exception()
        End Try
    End Sub

    ''' <summary>
    ''' Like the prescribed version, but it grows the NPresc pair. Both methods can feed the same
    ''' accumulator, which is how one group row carries both pairs.
    ''' </summary>
    Private Sub SomarEDTotaisMultaNaoPrescrita(ByRef oSomatorioEDTotaisNaoPrescrita As TotalED, ByVal oTotalDebitoEDTotais As GfiMultaDevedorWS.multaDevedorED)
        Try
            If oSomatorioEDTotaisNaoPrescrita Is Nothing Then
                oSomatorioEDTotaisNaoPrescrita = New TotalED
            End If

            oSomatorioEDTotaisNaoPrescrita.tpDebito = oTotalDebitoEDTotais.tpDebito

            oSomatorioEDTotaisNaoPrescrita.valorNPresc += oTotalDebitoEDTotais.vlrMulta
            oSomatorioEDTotaisNaoPrescrita.quantidadeNPresc += 1

        Catch ex As Exception
            Throw New Exception()
        End Try
    End Sub

    ''' <summary>
    ''' Called only by antNew. It adds the prescribed and non-prescribed count and value of one
    ''' GfiTotalDebito row into a running sum, which the ByRef parameter creates on first use.
    ''' tpDebito and otrResponsavel are copied from the latest row, so the sum reports the last
    ''' row's values.
    ''' </summary>
    Private Sub SomarEDMulta(ByRef oSomatorioED As GfiTotalDebitoWS.totalDebitoED, ByVal oTotalDebitoED As GfiTotalDebitoWS.totalDebitoED)
        Try
            If oSomatorioED Is Nothing Then
                oSomatorioED = New GfiTotalDebitoWS.totalDebitoED
            End If

            oSomatorioED.tpDebito = oTotalDebitoED.tpDebito
            oSomatorioED.otrResponsavel = oTotalDebitoED.otrResponsavel

            oSomatorioED.qtdMultaNaoPrescrita += oTotalDebitoED.qtdMultaNaoPrescrita
            oSomatorioED.vlrMultaNaoPrescrita += oTotalDebitoED.vlrMultaNaoPrescrita

            oSomatorioED.qtdMultaPrescrita += oTotalDebitoED.qtdMultaPrescrita
            oSomatorioED.vlrMultaPrescrita += oTotalDebitoED.vlrMultaPrescrita

        Catch ex As Exception
            Throw New Exception()
        End Try
    End Sub

    ''' <summary>
    ''' One row of the summary grid. Its property names must match the DataPropertyName of the
    ''' prlMultasTotal columns: tpDebito, Calmetec, quantidadeNPresc, valorNPresc, quantidadePresc,
    ''' valorPresc. Otr is bound to no column.
    ''' </summary>
    Private Class TotalED
        Public Property tpDebito As Short
        Public Property Otr As Double
        Public Property Calmetec As String
        ''' <summary>
        ''' SomarEDTotaisMultaPrescrita is the only code that changes quantidadePresc and
        ''' valorPresc, and SomarEDTotaisMultaNaoPrescrita the only code that changes the NPresc
        ''' pair.
        ''' </summary>
        Public Property quantidadePresc As Long
        Public Property valorPresc As Double
        Public Property quantidadeNPresc As Long
        Public Property valorNPresc As Double
    End Class

    ''' <summary>
    ''' Returns True only when each of the three combos has a selection. It stops at the first empty
    ''' one and warns about it, and Exit Function then returns the default False. An exception is
    ''' reported and also gives False.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            If cboOrgao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Órgão deve ser informado.")
                Exit Function
            End If

            If cboPrescricao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Prescrição deve ser informado.")
                Exit Function
            End If

            If cboSuspensao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Suspensão deve ser informado.")
                Exit Function
            End If

            Return True

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' When the menu item is btnCopiarExcel, copies the summary grid into a new Excel workbook if
    ''' Excel is registered for COM. Otherwise the grid goes to the clipboard as tab-separated text.
    ''' </summary>
    Private Sub prlMultasDesvinc_MenuClick(ByRef texto As String)

        Dim appType As Type
        Dim appExcel As Object
        Dim sTexto As StringBuilder
        Dim bImportouOK As Boolean
        Dim iLinha As Integer
        Dim objBook As Object
        Dim objSheets As Object

        Try
            If texto = "btnCopiarExcel" Then
                prlMultasTotal.ExecutaEventoMenuClick = False

                sTexto = New StringBuilder
                Try
                    ' GetTypeFromProgID returns Nothing when the ProgID is not registered. The
                    ' Catch also treats a failed lookup as no Excel, so either way the clipboard
                    ' path is taken.
                    appType = Type.GetTypeFromProgID("Excel.Application")

                    If appType IsNot Nothing Then
                        bImportouOK = True
                    Else
                        bImportouOK = False
                    End If
                Catch ex As Exception
                    bImportouOK = False
                End Try

                If bImportouOK Then
                    ' From here on, every Excel member is resolved at run time by late binding.
                    appExcel = Activator.CreateInstance(appType)

                    objBook = appExcel.Workbooks.Add()
                    objSheets = objBook.GetType().InvokeMember("Worksheets", BindingFlags.GetProperty, Nothing, objBook, Nothing)
                    iLinha = 1

                    Cursor.Current = Cursors.WaitCursor
                    ' Limpando o excel para inclusao dos dados.
                    appExcel.Cells.Select()
                    appExcel.Cells.Delete()

                    ' iLinha starts at 1, so the header lands in the sheet's first row. The grid
                    ' is copied only when it has rows, but Excel is made visible in either case.
                    If prlMultasTotal.ContaItens > 0 Then
                        CopiarParaExcel(prlMultasTotal, appExcel, iLinha)
                    End If
                    appExcel.visible = True
                Else

                    If prlMultasTotal.ContaItens > 0 Then
                        CopiarParaExcel(prlMultasTotal, sTexto)
                    End If
                    ' The clipboard is set even when the grid has no rows; in that case nothing
                    ' was appended to the text.
                    Clipboard.SetDataObject(sTexto.ToString)
                End If

            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a list's visible columns to the sheet, starting at row iLinha: headers in that row,
    ''' then each list row below it. List indices start at 0 and Excel cells at 1, hence the +1 on
    ''' both rows and columns. The counters are Short, so a row count above 32768 overflows the
    ''' conversion. iLinha comes back moved past the block plus a gap row.
    ''' </summary>
    Private Sub CopiarParaExcel(ByVal oLista As prLista, ByRef oExcel As Object, ByRef iLinha As Integer)
        Dim iQtdeLinhas As Short
        Dim iQtdeColunas As Short
        Dim iCol As Short
        Dim iLin As Short

        Try

            Cursor.Current = Cursors.WaitCursor


            ' The last row index, as iQtdeColunas below is the last column index.
            iQtdeLinhas = oLista.ContaItens - 1
            iQtdeColunas = oLista.ColunasVisiveis.Count - 1

            ' Istruzione "WITH" lanciata nel foglio Excel
            With oExcel
                ' Only the header row is set to bold and size 10; data rows keep the sheet's
                ' defaults.
                .Rows(CStr(iLinha) + ":" + CStr(iLinha)).Font.FontStyle = "Bold"
                .Rows(CStr(iLinha) + ":" + CStr(iLinha)).Font.Size = 10

                For iCol = 0 To iQtdeColunas
                    .Cells(iLinha, iCol + 1).Value = oLista.ColunasVisiveis(iCol).HeaderText
                Next iCol

                ' The data is filled column by column, and each cell is read from the list by
                ' column index and row index.
                For iCol = 0 To iQtdeColunas
                    For iLin = 0 To iQtdeLinhas
                        .Cells(iLinha + iLin + 1, iCol + 1).value = oLista.Item(iCol, iLin)

                    Next iLin
                Next iCol
                ' iLin ends one past its loop limit. With ContaItens = 2 and iLinha = 1, iLin ends
                ' at 2 and iLinha becomes 1 + 2 + 2 = 5. If there are no columns, iLin stays 0.
                iLinha = iLinha + iLin + 2
                ' Columns are auto-fitted and A1 is selected, so the sheet opens at its top-left
                ' cell.
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
        Catch ex As Exception
            ' The wait cursor is reset only on this error path; the exception is rethrown with its
            ' message and the original as inner exception.
            Cursor.Current = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clipboard version: one header line of the visible columns' HeaderText, then one line per
    ''' list row with values read by column Name, values separated by a tab (ChrW(9)), and a closing
    ''' blank line. Overload resolution picks this version for a StringBuilder argument and the
    ''' other one for an Object.
    ''' </summary>
    Private Sub CopiarParaExcel(ByVal oLista As prLista, ByRef sTexto As StringBuilder)
        Dim sLinha As String
        Dim oCol As ColunaED
        Dim iLin As Integer

        Try

            Cursor.Current = Cursors.WaitCursor

            sLinha = ""
            For Each oCol In oLista.ColunasVisiveis
                If sLinha.Equals("") Then
                    sLinha = oCol.HeaderText
                Else
                    sLinha = sLinha + ChrW(9) + oCol.HeaderText
                End If


            Next
            sTexto.AppendLine(sLinha)

            sLinha = ""
            ' With ContaItens = 0 the loop runs from 0 to -1 and adds no data lines, so only the
            ' header and the blank line are written.
            For iLin = 0 To oLista.ContaItens - 1
                For Each oCol In oLista.ColunasVisiveis
                    If sLinha.Equals("") Then
                        sLinha = oLista.Item(oCol.Name, iLin)
                    Else
                        sLinha = sLinha + ChrW(9) + oLista.Item(oCol.Name, iLin)
                    End If


                Next

                sTexto.AppendLine(sLinha)
                sLinha = ""

            Next iLin
            sTexto.AppendLine("")


        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Alternative setup that loads the form without CarregaForm's path. It fetches fines with all
    ''' three filters at 3, fills the combos without choosing a value, and builds the summary rows
    ''' from the GfiTotalDebito service instead of from the fines. Errors are wrapped and rethrown.
    ''' </summary>
    Public Sub antNew()
        Me.InitializeComponent()


        Dim iCont As Integer
        Dim aDados() As GfiMultaDevedorWS.multaDevedorED
        Dim aDadosDebito() As GfiTotalDebitoWS.totalDebitoED
        Dim oFiltroED As GfiMultaDevedorWS.multaDevedorED
        Dim oCritED As GfiTotalDebitoWS.propriedadesLista
        Dim oFiltroDebitoED As GfiTotalDebitoWS.totalDebitoED
        Dim stbCriterios As StringBuilder
        Dim oWsGfiMulta As GfiMultaDevedorWS.GfiMultaDevedorRNImplClient
        Dim oWsGfiDebito As GfiTotalDebitoWS.GfiTotalDebitoRNImplClient
        Dim oSomatorioEDMultaCalmetec As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDMultaOutras As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDDebitoCalmetec As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDDebitoOutras As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDTotaisPrescrita As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDTotaisNaoPrescrita As GfiTotalDebitoWS.totalDebitoED
        Dim oTotalDebitoEDTotais As GfiTotalDebitoWS.totalDebitoED
        Dim oSomatorioEDResumoDebitos As TotalED
        Try

            oWsGfiMulta = New GfiMultaDevedorWS.GfiMultaDevedorRNImplClient(GetBind, GetEndpointAddress("GfiMultaDevedor"))
            gSubSetaDadosSessao(oWsGfiMulta)
            oFiltroED = New GfiMultaDevedorWS.multaDevedorED

            prNomeDeposito.Text = nome

            If tpDocumento = 2 Then
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCGC
            Else
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCPF
            End If
            prCpfCnpj.Text = CType(goGeral.ObjFisJur, ObveTra.CFisJur).FormataCPFCGC(tpDocumento, nroCpfCnpj)

            prTipoDebito.Text = goTrataBD.DescrDominio("TIPO_DEBITO", tpDebito)
            prDataApuracao.Text = dtApuracao


            stbCriterios = New StringBuilder

            stbCriterios.AppendLine(prNomeDeposito.LabelText & Space(1) & prNomeDeposito.Text)
            stbCriterios.AppendLine(prCpfCnpj.LabelText & Space(1) & prCpfCnpj.TextMask)
            stbCriterios.AppendLine(prTipoDebito.LabelText & Space(1) & prTipoDebito.Text)
            stbCriterios.AppendLine(prDataApuracao.LabelText & Space(1) & prDataApuracao.TextMask)

            PrLista1.BarraCriteriosInfoMsg = stbCriterios.ToString

            With oFiltroED
                .dtApuracao = dtApuracao
                .dtApuracaoSpecified = True
                .tpDebito = tpDebito
                .tpDebitoSpecified = True
                .nroCpfCgc = CLng(nroCpfCnpj)
                .nroCpfCgcSpecified = True
                .tpOrgao = 3
                .tpPrescricao = 3
                .tpSuspensao = 3
                .tpOrgaoSpecified = True
                .tpPrescricaoSpecified = True
                .tpSuspensaoSpecified = True
            End With


            goGeral.MTM.ZeraTimeoutBloqueio()

            aDados = oWsGfiMulta.listarDividaMulta(oFiltroED)

            cboOrgao.AddItem("CALMETEC|1")
            cboOrgao.AddItem("Outras OTR's|2")
            cboOrgao.AddItem("Todas|3")

            cboPrescricao.AddItem("Prescritas|1")
            cboPrescricao.AddItem("Não Prescritas|2")
            cboPrescricao.AddItem("Todas|3")

            cboSuspensao.AddItem("Sem Suspensão|1")
            cboSuspensao.AddItem("Com Suspensão|2")
            cboSuspensao.AddItem("Todas|3")

            prlMultasTotal.SetTrataBD(goTrataBD)

            ' A second client, for the GfiTotalDebito endpoint, also gets the session data.
            ' pesquisaTotalDebito is called with a newly created filter and list-properties
            ' object, neither of which has any field set.
            oWsGfiDebito = New GfiTotalDebitoWS.GfiTotalDebitoRNImplClient(GetBind, GetEndpointAddress("GfiTotalDebito"))
            gSubSetaDadosSessao(oWsGfiDebito)
            oCritED = New GfiTotalDebitoWS.propriedadesLista
            oFiltroDebitoED = New GfiTotalDebitoWS.totalDebitoED

            iCont = 0
            goGeral.MTM.ZeraTimeoutBloqueio()
            aDadosDebito = oWsGfiDebito.pesquisaTotalDebito(oFiltroDebitoED, oCritED)

            If aDadosDebito IsNot Nothing Then

                'Na insercao de informações, é preciso respeitar a sequencia de inclusão
                Dim oSortedListTotalARF As System.Collections.SortedList
                oSortedListTotalARF = New System.Collections.SortedList


                'Busca Multa por Codigo OTR Calmetec
                For Each oFiltroDebitoED In aDadosDebito
                    ' Only debit types 4 and 5 are summed; the Select Case skips rows of any other
                    ' type. Each row goes into two sums: one for its type and group, and one per
                    ' group that later becomes a summary row. So oSomatorioEDTotaisPrescrita
                    ' gathers every CALMETEC row of types 4 and 5, and
                    ' oSomatorioEDTotaisNaoPrescrita every other one, whatever their prescription
                    ' state.
                    Select Case oFiltroDebitoED.tpDebito
                        Case 4
                            ' Only the exact text "CALMETEC" goes to the CALMETEC sums; any other
                            ' otrResponsavel goes to the other pair.
                            If oFiltroDebitoED.otrResponsavel = "CALMETEC" Then
                                ' For example, a CALMETEC row of type 4 with qtdMultaPrescrita 2
                                ' and vlrMultaPrescrita 300, followed by one of type 5 with 1 and
                                ' 50, leaves oSomatorioEDTotaisPrescrita at 3 and 350, with
                                ' tpDebito 5 taken from the last row.
                                Call SomarEDMulta(oSomatorioEDMultaCalmetec, oFiltroDebitoED)
                                Call SomarEDMulta(oSomatorioEDTotaisPrescrita, oFiltroDebitoED)
                            Else
                                SomarEDMulta(oSomatorioEDMultaOutras, oFiltroDebitoED)
                                SomarEDMulta(oSomatorioEDTotaisNaoPrescrita, oFiltroDebitoED)
                            End If
                        Case 5
                            If oFiltroDebitoED.otrResponsavel = "CALMETEC" Then
                                SomarEDMulta(oSomatorioEDDebitoCalmetec, oFiltroDebitoED)
                                SomarEDMulta(oSomatorioEDTotaisPrescrita, oFiltroDebitoED)
                            Else
                                SomarEDMulta(oSomatorioEDDebitoOutras, oFiltroDebitoED)
                                SomarEDMulta(oSomatorioEDTotaisNaoPrescrita, oFiltroDebitoED)
                            End If
                    End Select
                Next

                oSomatorioEDResumoDebitos = New TotalED

                ' When both the CALMETEC and the other sums exist, the second If wins and the
                ' summary takes the other group's tpDebito. When neither exists, it stays 0.
                If oSomatorioEDMultaCalmetec IsNot Nothing Then
                    oSomatorioEDResumoDebitos.tpDebito = oSomatorioEDMultaCalmetec.tpDebito
                End If

                If oSomatorioEDMultaOutras IsNot Nothing Then
                    oSomatorioEDResumoDebitos.tpDebito = oSomatorioEDMultaOutras.tpDebito
                End If

                oSortedListTotalARF.Add(oSomatorioEDResumoDebitos.tpDebito, oSomatorioEDResumoDebitos)


                oSomatorioEDResumoDebitos = New TotalED

                If oSomatorioEDDebitoCalmetec IsNot Nothing Then
                    oSomatorioEDResumoDebitos.tpDebito = oSomatorioEDDebitoCalmetec.tpDebito
                End If

                If oSomatorioEDDebitoOutras IsNot Nothing Then
                    oSomatorioEDResumoDebitos.tpDebito = oSomatorioEDDebitoOutras.tpDebito
                End If

                oSortedListTotalARF.Add(oSomatorioEDResumoDebitos.tpDebito, oSomatorioEDResumoDebitos)

                ' Each group row is added, relabelled and then the columns are refit, with the
                ' CALMETEC group first.
                If oSomatorioEDTotaisPrescrita IsNot Nothing Then
                    prlMultasTotal.AddElemento(oSomatorioEDTotaisPrescrita, True)
                    ' ContaItens - 1 is the row just added. Its tpDebito cell becomes, for
                    ' example, "Total CALMETEC", and its otrResponsavel cell is blanked.
                    prlMultasTotal.Item("tpDebito", prlMultasTotal.ContaItens - 1) = "Total " & prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1)
                    prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1) = ""
                    prlMultasTotal.AjustaColunas()
                End If

                If oSomatorioEDTotaisNaoPrescrita IsNot Nothing Then
                    prlMultasTotal.AddElemento(oSomatorioEDTotaisNaoPrescrita, True)
                    prlMultasTotal.Item("tpDebito", prlMultasTotal.ContaItens - 1) = "Total " & prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1)
                    prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1) = ""
                    prlMultasTotal.AjustaColunas()


                End If
                'Não selecionar a linha ao invés da linha 0
                prlMultasTotal.LimparSelecaoLinhas()


            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
End Class
