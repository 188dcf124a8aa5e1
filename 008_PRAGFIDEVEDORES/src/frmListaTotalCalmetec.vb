' Loads debt totals from the GfiTotalDebito web service and spreads them over the tabs of this
' form, with helpers that export a list as an Excel range or as tab-separated text. The
' constructor gives every list goTrataBD, then calls Localizar. Localizar makes one service call
' and routes each record by tpDebito to its tab. Meanwhile two SortedLists accumulate a TotalED
' per tpDebito and one fine sum per OTR, which then fill prlTotal and prlMultasTotal. The two
' CopiarParaExcel overloads read a list's visible columns into an Excel sheet object or a
' StringBuilder.
Imports JalsaRia

Partial Public Class frmListaTotalCalmetec
    Inherits Form

    ''' <summary>
    ''' Summary row for one tpDebito, added to prlTotal as is. The *_cobravel fields hold the
    ''' collectable part and quantidade/valor the whole debt.
    ''' </summary>
    Private Class TotalED
        Public Property tpDebito As Short
        Public Property quantidade As Long
        Public Property valor As Double
        Public Property quantidade_cobravel As Long
        Public Property valor_cobravel As Double
        Public Property total_cobravel As Double
    End Class

    Public Sub New()
        ' The tpDebito columns name the TIPO_DEBITO domain, and goTrataBD is passed to each list
        ' for it.
        MyBase.New()

        InitializeComponent()
        ' Any exception from the lists or the service call inside Localizar is handed to
        ' CFunGen.TrataErro, so construction still completes, possibly with empty tabs.
        Try
            For Each oLista As JalsaRia.prLista In New JalsaRia.prLista() {prlDeposito, prlMultasDesvinc, prlMultasRpv, prlMultasTotal, prlLeilao, prlTotal}
                oLista.SetTrataBD(goTrataBD)
            Next

            Call Localizar()

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills every tab from a single pesquisaTotalDebito call. Each total goes to the tab of its
    ''' tpDebito (1-3 deposit, 4 and 5 the two fine lists, 6-7 auction); the fines are also summed
    ''' by OTR in prlMultasTotal, and every tpDebito gets one row in prlTotal with its collectable
    ''' part (as the column groups of each tab name it) and its whole debt.
    ''' </summary>
    Private Sub Localizar()
        Dim oWsGfiDebito As GfiTotalDebitoWS.GfiTotalDebitoRNImplClient
        Dim aDados() As GfiTotalDebitoWS.totalDebitoED
        ' Keyed by the Short tpDebito, so prlTotal rows come out in ascending tpDebito order.
        Dim oSortedListTotal As New System.Collections.SortedList
        ' Keyed by otrResponsavel & "", so a Nothing OTR becomes the "" key instead of a null key,
        ' which SortedList rejects.
        Dim oSortedListOtr As New System.Collections.SortedList
        Dim oTotal As TotalED
        Dim oSomatorioED As GfiTotalDebitoWS.totalDebitoED
        Dim iLinha As Integer

        oWsGfiDebito = New GfiTotalDebitoWS.GfiTotalDebitoRNImplClient(GetBind, GetEndpointAddress("GfiTotalDebito"))
        gSubSetaDadosSessao(oWsGfiDebito)

        goGeral.MTM.ZeraTimeoutBloqueio()
        ' Finally closes the client even when the call throws; the exception then reaches the
        ' constructor's handler.
        Try
            aDados = oWsGfiDebito.pesquisaTotalDebito(New GfiTotalDebitoWS.totalDebitoED, New GfiTotalDebitoWS.propriedadesLista)
        Finally
            FechaCliente(oWsGfiDebito)
        End Try

        ' Only Nothing shows the warning; an empty array falls through and leaves every list empty
        ' but still adjusted.
        If aDados Is Nothing Then
            goGeral.FunGen.Aviso("Nenhum registro encontrado")
            Exit Sub
        End If

        For Each oDebitoED As GfiTotalDebitoWS.totalDebitoED In aDados
            If Not oSortedListTotal.ContainsKey(oDebitoED.tpDebito) Then
                oSortedListTotal.Add(oDebitoED.tpDebito, New TotalED With {.tpDebito = oDebitoED.tpDebito})
            End If
            oTotal = oSortedListTotal(oDebitoED.tpDebito)

            Select Case oDebitoED.tpDebito
                Case 1, 2, 3
                    ' Collectable: removal plus storage up to 30 days; the debt adds the 31-90 and
                    ' over-90 bands, as in frmListaDividaDeposito.
                    iLinha = prlDeposito.ContaItens
                    prlDeposito.AddElemento(oDebitoED, True)
                    ' E.g. removal 100, up to 30 days 50, 31-90 days 30, over 90 days 20 gives
                    ' totalCobravel 150 and totalDiariasValor 200, formatted by the current
                    ' culture.
                    prlDeposito.AdicionaRegistro("totalCobravel", iLinha, FormatCurrency(oDebitoED.vlrRemocao + oDebitoED.vlrDiariaAte30dias, 2))
                    prlDeposito.AdicionaRegistro("totalDiariasValor", iLinha, FormatCurrency(oDebitoED.vlrRemocao + oDebitoED.vlrDiariaAte30dias + oDebitoED.vlrDiariaAte90dias + oDebitoED.vlrDiariaMais90dias, 2))
                    ' Both counts use qtdRemocao, so for deposits only the values differ between
                    ' collectable and whole.
                    oTotal.quantidade_cobravel += oDebitoED.qtdRemocao
                    oTotal.valor_cobravel += oDebitoED.vlrRemocao + oDebitoED.vlrDiariaAte30dias
                    oTotal.quantidade += oDebitoED.qtdRemocao
                    oTotal.valor += oDebitoED.vlrRemocao + oDebitoED.vlrDiariaAte30dias + oDebitoED.vlrDiariaAte90dias + oDebitoED.vlrDiariaMais90dias

                Case 4, 5
                    ' tpDebito 4 and 5 go to different tabs but feed the same per-OTR sum below.
                    If oDebitoED.tpDebito = 4 Then
                        prlMultasDesvinc.AddElemento(oDebitoED, True)
                    Else
                        prlMultasRpv.AddElemento(oDebitoED, True)
                    End If

                    ' Only the fines not prescribed can still be collected.
                    oTotal.quantidade_cobravel += oDebitoED.qtdMultaNaoPrescrita
                    oTotal.valor_cobravel += oDebitoED.vlrMultaNaoPrescrita
                    ' E.g. 3 unprescribed fines worth 300 and 2 prescribed worth 150 give
                    ' collectable 3/300 and whole 5/450.
                    oTotal.quantidade += oDebitoED.qtdMultaNaoPrescrita + oDebitoED.qtdMultaPrescrita
                    oTotal.valor += oDebitoED.vlrMultaNaoPrescrita + oDebitoED.vlrMultaPrescrita

                    If Not oSortedListOtr.ContainsKey(oDebitoED.otrResponsavel & "") Then
                        oSortedListOtr.Add(oDebitoED.otrResponsavel & "", New GfiTotalDebitoWS.totalDebitoED With {.tpDebito = oDebitoED.tpDebito, .otrResponsavel = oDebitoED.otrResponsavel})
                    End If
                    oSomatorioED = oSortedListOtr(oDebitoED.otrResponsavel & "")
                    oSomatorioED.qtdMultaNaoPrescrita += oDebitoED.qtdMultaNaoPrescrita
                    oSomatorioED.vlrMultaNaoPrescrita += oDebitoED.vlrMultaNaoPrescrita
                    oSomatorioED.qtdMultaPrescrita += oDebitoED.qtdMultaPrescrita
                    oSomatorioED.vlrMultaPrescrita += oDebitoED.vlrMultaPrescrita

                Case 6, 7
                    ' Collectable: removal, additional removal and storage; the debt is the
                    ' auction's whole debt.
                    prlLeilao.AddElemento(oDebitoED, True)
                    oTotal.quantidade_cobravel += oDebitoED.qtdLeilaoVeiculo
                    ' The quantity counts vehicles, while the collectable value sums three parts
                    ' and leaves out the rest of vlrLeilaoTotalDebito.
                    oTotal.valor_cobravel += oDebitoED.vlrLeilaoRemocao + oDebitoED.vlrLeilaoRemocaoAdicional + oDebitoED.vlroLeilaoDiariaDevedor
                    oTotal.quantidade += oDebitoED.qtdLeilaoVeiculo
                    oTotal.valor += oDebitoED.vlrLeilaoTotalDebito
            End Select
        Next

        ' One row per OTR: its tpDebito cell reads, for example, "Total CALMETEC", and its
        ' otrResponsavel cell is blanked.
        For Each oSomatorioED In oSortedListOtr.Values
            prlMultasTotal.AddElemento(oSomatorioED, True)
            ' ContaItens - 1 addresses the row AddElemento just appended.
            prlMultasTotal.Item("tpDebito", prlMultasTotal.ContaItens - 1) = "Total " & prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1)
            prlMultasTotal.Item("otrResponsavel", prlMultasTotal.ContaItens - 1) = ""
        Next

        For Each oTotal In oSortedListTotal.Values
            prlTotal.AddElemento(oTotal, True)
        Next

        ' The same six lists as in the constructor, so every tab gets its columns adjusted even
        ' when it received no rows.
        For Each oLista As JalsaRia.prLista In New JalsaRia.prLista() {prlDeposito, prlMultasDesvinc, prlMultasRpv, prlMultasTotal, prlLeilao, prlTotal}
            oLista.AjustaColunas()
            'Não selecionar a linha ao invés da linha 0
            oLista.LimparSelecaoLinhas()
        Next
    End Sub

    ''' <summary>
    ''' Writes a bold header row at iLinha with the data below it. It then moves the ByRef iLinha
    ''' past the block, so successive calls stack lists down one sheet.
    ''' </summary>
    Private Sub CopiarParaExcel(ByVal oLista As JalsaRia.prLista, ByRef oExcel As Object, ByRef iLinha As Integer)
        Dim icX As Short
        Dim icY As Integer
        Dim ilX As Short
        Dim ilY As Integer
        Try
            Cursor.Current = Cursors.WaitCursor
            ilY = oLista.ContaItens
            ' Zero-based index of the last visible column.
            ilX = oLista.ColunasVisiveis.Count - 1
            ' Formatando os titulos (fonte bold e aumentando o tamanho da fonte) 
            oExcel.Rows(CStr(iLinha) & ":" & CStr(iLinha)).Font.FontStyle = "Bold"
            oExcel.Rows(CStr(iLinha) & ":" & CStr(iLinha)).Font.Size = 10
            ' Copiando os dados 
            For icX = 0 To ilX
                oExcel.Cells(iLinha, icX + 1).Value = oLista.ColunasVisiveis(icX).HeaderText
            Next
            For iC1 As Short = 0 To ilX
                For icY = 0 To ilY
                    ' Reads cells by column position, while the text overload reads them by column
                    ' Name.
                    oExcel.Cells(iLinha + icY + 1, iC1 + 1).value = oLista.Item(iC1, icY)
                Next
            Next
            ' After the loop icY is ContaItens + 1, so iLinha advances by ContaItens + 3. E.g.
            ' starting at 1 with 3 items, the next call starts at 7.
            iLinha = iLinha + (icY + 2)
            oExcel.Cells.Columns.AutoFit()
            oExcel.Cells.Select()
            oExcel.Cells.EntireColumn.AutoFit()
            ' Leaves the sheet with its first cell selected after the whole-sheet select used for
            ' AutoFit.
            oExcel.Cells(1, 1).Select()
        Catch exc As Exception
            ' On failure the cursor is restored and the error is rethrown with the same message
            ' and the original as inner exception.
            Cursor.Current = Cursors.Default
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a tab-separated header line, one line per row index from 0 to ContaItens, and a
    ''' blank line. Several lists can share one StringBuilder this way.
    ''' </summary>
    Private Sub CopiarParaExcel(ByVal oLista As JalsaRia.prLista, ByRef sTexto As System.Text.StringBuilder)
        Try
            Cursor.Current = Cursors.WaitCursor
            'copiando o cabeçalho
            Dim sLinha As String = ""
            ' bPrimeira keeps each line from starting with a tab.
            Dim bPrimeira As Boolean = True
            For Each col As ColunaED In oLista.ColunasVisiveis
                If bPrimeira Then
                    sLinha = col.HeaderText
                    bPrimeira = False
                Else
                    sLinha = sLinha & vbTab & col.HeaderText
                End If
            Next
            sTexto.AppendLine(sLinha)

            'Copiando os dados 
            sLinha = ""
            For iC2 As Integer = 0 To oLista.ContaItens
                bPrimeira = True
                For Each col As ColunaED In oLista.ColunasVisiveis
                    If bPrimeira Then
                        sLinha = oLista.Item(col.Name, iC2)
                        bPrimeira = False
                    Else
                        sLinha = sLinha & vbTab & oLista.Item(col.Name, iC2)
                    End If
                Next
                sTexto.AppendLine(sLinha)
                ' Reset so the next row does not start from this row's text.
                sLinha = ""
            Next
            sTexto.AppendLine("")
        Catch exc As Exception
            Cursor.Current = Cursors.Default
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
End Class
