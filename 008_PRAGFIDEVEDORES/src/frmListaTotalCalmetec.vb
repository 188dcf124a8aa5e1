Imports JalsaRia

Partial Public Class frmListaTotalCalmetec
    Inherits Form

    Private Class TotalED
        Public Property tpDebito As Short
        Public Property quantidade As Long
        Public Property valor As Double
        Public Property quantidade_cobravel As Long
        Public Property valor_cobravel As Double
        Public Property total_cobravel As Double
    End Class

    ''' <summary>
    ''' iLinha is ByRef so the caller can place the next list below this one.
    ''' </summary>
    Private Sub CopiarParaExcel(ByVal oLista As JalsaRia.prLista, ByRef oExcel As Object, ByRef iLinha As Integer)
        Dim icX As Short
        Dim icY As Short
        Dim ilX As Short
        Dim ilY As Short
        Try
            Cursor.Current = Cursors.WaitCursor
            ilY = oLista.ContaItens
            ilX = oLista.ColunasVisiveis.Count - 1
            ' Formatando os titulos (fonte bold e aumentando o tamanho da fonte) 
            oExcel.Rows(CStr(iLinha) & ":" & CStr(iLinha)).Font.FontStyle = "Bold"
            oExcel.Rows(CStr(iLinha) & ":" & CStr(iLinha)).Font.Size = 10
            ' Copiando os dados 
            For icX = 0 To ilX
                ' Excel cells are 1-based, hence the + 1 on the column index.
                oExcel.Cells(iLinha, icX + 1).Value = oLista.ColunasVisiveis(icX).HeaderText
            Next
            For iC1 As Short = 0 To ilX
                For icY = 0 To ilY
                    oExcel.Cells(iLinha + icY + 1, iC1 + 1).value = oLista.Item(iC1, icY)
                Next
            Next
            ' After the loops icY is ilY + 1, so the next list starts below the header, the data
            ' rows and one blank row. For example, ContaItens 3 advances iLinha by 6. This holds
            ' only when at least one column is visible.
            iLinha = iLinha + (icY + 2)
            oExcel.Cells.Columns.AutoFit()
            oExcel.Cells.Select()
            oExcel.Cells.EntireColumn.AutoFit()
            ' Reselects A1 so the sheet is not left with every cell selected.
            oExcel.Cells(1, 1).Select()
        Catch exc As Exception
            Cursor.Current = Cursors.Default
            ' The cursor is reset only on failure, and the original exception is kept as inner.
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
    Private Sub CopiarParaExcel(ByVal oLista As JalsaRia.prLista, ByRef sTexto As System.Text.StringBuilder)
        Try
            Cursor.Current = Cursors.WaitCursor
            'copiando o cabeçalho
            Dim sLinha As String = ""
            For Each col As ColunaED In oLista.ColunasVisiveis
                If sLinha.Equals("") Then
                    sLinha = col.HeaderText
                Else
                    sLinha = sLinha & vbTab & col.HeaderText
                End If
            Next
            sTexto.AppendLine(sLinha)

            'Copiando os dados 
            sLinha = ""
            For iC2 As Integer = 0 To oLista.ContaItens
                For Each col As ColunaED In oLista.ColunasVisiveis
                    If sLinha.Equals("") Then
                        sLinha = oLista.Item(col.Name, iC2)
                    Else
                        sLinha = sLinha & vbTab & oLista.Item(col.Name, iC2)
                    End If
                Next
                sTexto.AppendLine(sLinha)
                sLinha = ""
            Next
            ' A blank line separates this list from the next one.
            sTexto.AppendLine("")
        Catch exc As Exception
            Cursor.Current = Cursors.Default
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub
End Class
