' Lets the user pick any mix of three debt categories and a total count, then fetches that many
' largest debtors from a remote service and shows them in a paged list. A search runs
' ValidaPesquisa, then OrdenaColunas, then Localizar(False), and the footer button calls
' Localizar(True) for the next 1000 rows. OrdenaColunas copies the checkboxes into bMulta,
' bDeposito and bLeilao, and Localizar sends those fields rather than the live checkboxes. iQuant
' and iQtdInicial carry the paging position from one call to the next, and clicking any checkbox
' clears the list.
Imports JalsaRia.CFunGen
Imports System.Windows.Forms
Partial Public Class frmPesquisaMaioresDevedores
    ''' <summary>
    ''' Set only by OrdenaColunas and read by Localizar, so a next-page request keeps the
    ''' combination of the last validated search even if the checkboxes have since changed.
    ''' </summary>
    Private bMulta As Boolean
    Private bDeposito As Boolean = False
    Private bLeilao As Boolean = False
    ''' <summary>
    ''' Total number of debtors requested. It is read from the text box only on a new search and
    ''' also appears in the criteria bar text.
    ''' </summary>
    Private iQuant As Integer = 0
    ''' <summary>
    ''' Zero-based offset of the first row of the current page: 0 after a new search, then raised by
    ''' iQtdPagina on each next-page request.
    ''' </summary>
    Private iQtdInicial As Integer
    ''' <summary>
    ''' Page size, reset to 1000 at the start of every Localizar call.
    ''' </summary>
    Private iQtdPagina As Integer
    Private maiorDevedorEDWS As GfiTotalDevedorWS.maioresDevedoresED

    ''' <summary>
    ''' Returns True only when at least one checkbox is ticked and the count is valid. Each failure
    ''' shows its own warning and leaves through Exit Try with False. After an exception the
    ''' function also returns False, because that is the Boolean default.
    ''' </summary>
    Private Function ValidaPesquisa() As Boolean
        Dim iValor As Integer

        Try

            If chkMultas.Checked = False And chkDeposito.Checked = False And chkLeilao.Checked = False Then
                ValidaPesquisa = False
                goGeral.FunGen.Aviso("Favor informar uma combinação.")
                Exit Try
            End If

            ' An empty box gets its own message. Any other non-numeric text is caught by the
            ' TryParse test below.
            If txtQuantDevedores.Text = "" Then
                ValidaPesquisa = False
                goGeral.FunGen.Aviso("Favor informar a quantidade de devedores.")
                Exit Try
            End If

            ' Accepts 10 to 10000 inclusive. The whole text must be an integer.
            If Not Integer.TryParse(txtQuantDevedores.Text, iValor) OrElse iValor < 10 OrElse iValor > 10000 Then
                ValidaPesquisa = False
                goGeral.FunGen.Aviso("Favor informar a quantidade entre 10 e 10000 devedores.")
                Exit Try
            End If

            ValidaPesquisa = True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Moves five columns into positions 3 to 7 of prLista. Columns for the ticked categories come
    ''' first, in the order multasdetran, remocao with diariasdevedor, then leilao. Next comes
    ''' total, then the unticked columns. Each column is removed before it is reinserted at its
    ''' fixed index.
    ''' </summary>
    Private Sub OrdenaColunas()
        Dim coluna As JalsaRia.ColunaED

        Try

            ' These fields are what Localizar sends later. If nothing is ticked, no block below
            ' matches and the columns stay as they were, which is why ValidaPesquisa must pass
            ' first.
            bMulta = chkMultas.Checked
            bDeposito = chkDeposito.Checked
            bLeilao = chkLeilao.Checked

            If bMulta = True And bDeposito = False And bLeilao = False Then
                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(7, coluna)
            End If

            If bMulta = True And bDeposito = True And bLeilao = False Then
                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(7, coluna)
            End If

            ' Example: with Multas and Leilão ticked, positions 3 to 7 end up as multasdetran,
            ' leilao, total, remocao, diariasdevedor.
            If bMulta = True And bDeposito = False And bLeilao = True Then
                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(7, coluna)
            End If

            If bMulta = True And bDeposito = True And bLeilao = True Then
                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(7, coluna)
            End If

            ' Deposit alone moves two columns to the front, remocao and diariasdevedor, ahead of
            ' total.
            If bMulta = False And bDeposito = True And bLeilao = False Then
                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(7, coluna)
            End If

            If bMulta = False And bDeposito = True And bLeilao = True Then
                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(7, coluna)
            End If

            If bMulta = False And bDeposito = False And bLeilao = True Then
                coluna = prLista.Colunas.Item("leilao")
                prLista.Colunas.Remove("leilao")
                prLista.Colunas.Insert(3, coluna)

                coluna = prLista.Colunas.Item("total")
                prLista.Colunas.Remove("total")
                prLista.Colunas.Insert(4, coluna)

                coluna = prLista.Colunas.Item("multasdetran")
                prLista.Colunas.Remove("multasdetran")
                prLista.Colunas.Insert(5, coluna)

                coluna = prLista.Colunas.Item("remocao")
                prLista.Colunas.Remove("remocao")
                prLista.Colunas.Insert(6, coluna)

                coluna = prLista.Colunas.Item("diariasdevedor")
                prLista.Colunas.Remove("diariasdevedor")
                prLista.Colunas.Insert(7, coluna)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the criteria bar text from the three flags and the iQuant field. Example: deposit and
    ''' auction ticked with iQuant 50 gives "Relação dos 50 maiores devedores do CALMETEC de:
    ''' Depósito + Leilão". After an exception it returns Nothing.
    ''' </summary>
    Private Function MontaCombinacaoBarraCriterios(ByVal bMulta As Boolean, ByVal bDeposito As Boolean, ByVal bLeilao As Boolean) As String
        Dim sCombinacao As String
        Dim sBarra As String

        Try
            sCombinacao = ""
            sBarra = ""

            If bMulta Then
                sCombinacao = "Multas "
            End If

            If bDeposito Then
                If bMulta Then
                    sCombinacao = sCombinacao + "+ Depósito "
                Else
                    sCombinacao = "Depósito "
                End If
            End If

            If bLeilao Then
                ' A "+" is added only when an earlier category is already in the text, so a single
                ' category never starts with a separator.
                If bMulta Or bDeposito Then
                    sCombinacao = sCombinacao + "+ Leilão"
                Else
                    sCombinacao = "Leilão"
                End If
            End If

            sBarra = "Relação dos " + CStr(iQuant) + " maiores devedores do CALMETEC de: " + sCombinacao

            MontaCombinacaoBarraCriterios = sBarra

        Catch ex As Exception
            TrataErro(ex)
            Exit Try
        End Try
    End Function

    ''' <summary>
    ''' With bMais False this starts a new search from row 1 and clears the list. With bMais True it
    ''' asks for the next page of up to iQtdPagina rows, appended after the rows already shown.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim cont As Integer
        Dim resultaux() As GfiTotalDevedorWS.maioresDevedoresED
        Dim maiorDevedorEDWS As GfiTotalDevedorWS.maioresDevedoresED
        Dim multa As String
        Dim GfiTotalDevedorWSClient As GfiTotalDevedorWS.GfiTotalDevedorRNImplClient = Nothing

        Try

            Me.Cursor = Cursors.WaitCursor

            ' A new client is created on every call and closed in Finally, so nothing stays open
            ' between pages.
            GfiTotalDevedorWSClient = New GfiTotalDevedorWS.GfiTotalDevedorRNImplClient(GetBind(), GetEndpointAddress("GfiTotalDevedor"))

            gSubSetaDadosSessao(GfiTotalDevedorWSClient)

            maiorDevedorEDWS = New GfiTotalDevedorWS.maioresDevedoresED

            ' Relies on ValidaPesquisa having checked the text. On next-page calls the box is not
            ' reread, so editing it does not change the total of an ongoing search.
            If Not bMais Then iQuant = Convert.ToInt32(txtQuantDevedores.Text)

            iQtdPagina = 1000

            If bMais Then
                iQtdInicial = iQtdInicial + iQtdPagina
            Else
                iQtdInicial = 0

                prLista.LimpaLista()
            End If

            maiorDevedorEDWS.parametroMulta = bMulta
            maiorDevedorEDWS.parametroMultaSpecified = True
            maiorDevedorEDWS.parametroDeposito = bDeposito
            maiorDevedorEDWS.parametroDepositoSpecified = True
            maiorDevedorEDWS.parametroLeilao = bLeilao
            maiorDevedorEDWS.parametroLeilaoSpecified = True
            maiorDevedorEDWS.parametroQuantidade = iQuant
            maiorDevedorEDWS.parametroQuantidadeSpecified = True
            ' The service range is one-based and inclusive. Example with iQuant 2500: the pages
            ' are 1–1000, 1001–2000, then 2001–2500, where the last fim is capped at iQuant.
            maiorDevedorEDWS.inicio = iQtdInicial + 1
            maiorDevedorEDWS.inicioSpecified = True


            If iQuant > (iQtdPagina + iQtdInicial) Then
                maiorDevedorEDWS.fim = iQtdInicial + iQtdPagina
            Else
                maiorDevedorEDWS.fim = iQuant
            End If

            maiorDevedorEDWS.fimSpecified = True

            goGeral.MTM.ZeraTimeoutBloqueio()

            resultaux = GfiTotalDevedorWSClient.listaMaioresDevedores(maiorDevedorEDWS)

            If Not maiorDevedorEDWS Is Nothing Then
                ' A Nothing result leaves the list and footer button untouched, but the criteria
                ' bar and column widths below are still refreshed.
                If Not resultaux Is Nothing Then
                    ' Row indexes start at the page offset so appended rows follow earlier ones.
                    ' The "ordem" column shows index + 1, so the first row of the second page
                    ' reads 1001.
                    cont = iQtdInicial
                    ' The loop reuses maiorDevedorEDWS, replacing the request object with each
                    ' returned row.
                    For Each maiorDevedorEDWS In resultaux
                        Call prLista.AddElemento(maiorDevedorEDWS, True)
                        prLista.AdicionaRegistro("ordem", cont, (cont + 1).ToString)

                        multa = maiorDevedorEDWS.cpfcgc.ToString()

                        ' Documents longer than 11 characters are formatted with argument 2 and
                        ' shorter ones with 1.
                        If Len(multa) > 11 Then
                            prLista.AdicionaRegistro("documento", cont, goFisJur.FormataCPFCGC(2, multa.ToString))
                        Else
                            prLista.AdicionaRegistro("documento", cont, goFisJur.FormataCPFCGC(1, multa.ToString()))
                        End If

                        cont = cont + 1
                    Next
                    ' The footer button stays enabled only when a full page came back and fewer
                    ' than iQuant rows have been shown. Example with 2500: after page 2, 1000 +
                    ' 1000 < 2500 keeps it on. The 500-row third page turns it off.
                    If resultaux.Count >= iQtdPagina Then
                        If resultaux.Count + iQtdInicial < iQuant Then
                            prLista.BotaoRodapeEnable = True
                        Else
                            prLista.BotaoRodapeEnable = False
                        End If
                    Else
                        prLista.BotaoRodapeEnable = False
                    End If

                End If
            End If
            prLista.BarraCriteriosInfoMsg = MontaCombinacaoBarraCriterios(bMulta, bDeposito, bLeilao)
            prLista.AjustaColunas()

            ' The cursor is also reset in Catch, because Finally only closes the client.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            TrataErro(ex)
        Finally
            ' Runs even if the client constructor threw, in which case it receives Nothing.
            FechaCliente(GfiTotalDevedorWSClient)
        End Try
    End Sub

    ''' <summary>
    ''' OrdenaColunas must run before Localizar, because it sets the flags that Localizar sends.
    ''' </summary>
    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia

        Try
            If ValidaPesquisa() Then
                OrdenaColunas()
                Localizar(False)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the footer button's text triggers a next-page fetch, and any other menu text is
    ''' ignored.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            If texto.Equals("btnRodape") Then
                Call Localizar(True)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing on every checkbox click keeps shown rows from sitting under a combination that no
    ''' longer matches them. The flag fields keep their old values until the next search.
    ''' </summary>
    Private Sub chkMultas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMultas.Click
        prLista.LimpaLista()
    End Sub

    Private Sub chkDeposito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeposito.Click
        prLista.LimpaLista()
    End Sub

    Private Sub chkLeilao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLeilao.Click
        prLista.LimpaLista()
    End Sub

End Class
