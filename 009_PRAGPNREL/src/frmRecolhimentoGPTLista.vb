' Loads requirement records from the GpnQuantitativoGPT web service for a given search object,
' shows them in a grid and lets the user export them through the grid menu. CarregaForm must run
' first: it sets AppExcell, fills the grid and enables "mnuCopiarExcel". The menu handler then
' calls CopiarExcel, which writes the grid items to a CSV file in the temp folder and opens it in
' Excel or reports the file path.
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports JalsaRia.CFunGen

Public Class frmRecolhimentoGPTLista
    ''' <summary>
    ''' Only CopiarExcel reads this, so exporting depends on CarregaForm having run.
    ''' </summary>
    Private AppExcell As System.Type

    Public Sub CarregaForm(ByVal quantitativoPesqED As ZALVORO.GpnQuantitativoGPTWS.quantitativoGPTPesqED)
        Dim quantitativoRec() As ZALVORO.GpnQuantitativoGPTWS.quantitativoRecGPTED
        Try
            If quantitativoPesqED Is Nothing Then Throw New Exception("Parâmetro não pode ser nulo")
            ' Nothing when Excel can't be had: CopiarExcel then writes the CSV file and says where
            ' it is.
            AppExcell = TipoExcel()
            dgListaRequerimentos.SetTrataBD(goTrataBD)
            ShowForm(Me, False)
            Me.Cursor = Cursors.WaitCursor
            ' Using disposes the client even when the call throws; session data is set on it
            ' before the request.
            Using GNP As New ZALVORO.GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnQuantitativoGPT"))
                gSubSetaDadosSessao(GNP)
                quantitativoRec = GNP.listaRequerimentosRecGPT(quantitativoPesqED)
                ' When the service returns Nothing, the grid is left empty and the export menu
                ' item is not enabled here.
                If Not quantitativoRec Is Nothing Then
                    dgListaRequerimentos.AddElemento(quantitativoRec, True)
                    Call dgListaRequerimentos.AjustaColunas()
                    dgListaRequerimentos.ItemMenu("mnuCopiarExcel").Enabled = True
                End If
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' On any failure the cursor is reset and the form closed before the exception goes
            ' back to the caller.
            Me.Cursor = Cursors.Default
            Me.Close()
            Throw ex
        End Try
    End Sub

    Private Sub CopiarExcel()
        Try
                Dim NomeArquivo As String
                Dim NroAlternativo As Integer = 0
                Dim Arquivo As System.IO.StreamWriter
                Dim item As ZALVORO.GpnQuantitativoGPTWS.quantitativoRecGPTED
                Dim stringBuilder As String
                Dim objExcel As Object
                ' The name carries only the current millisecond (0 to 999), so names can repeat;
                ' if ListaRequerimentos_437.csv exists, the loop tries _437_1, then _437_2.
                NomeArquivo = "ListaRequerimentos_" + Now.Millisecond.ToString
                Dim novoNome As String
                novoNome = NomeArquivo
                While System.IO.File.Exists(CGpnGen.PastaTemp + novoNome + ".csv") = True
                    NroAlternativo += 1
                    novoNome = NomeArquivo + "_" + NroAlternativo.ToString
                End While
                NomeArquivo = novoNome + ".csv"
                Arquivo = System.IO.File.CreateText(CGpnGen.PastaTemp + NomeArquivo)
                Arquivo.WriteLine("Data de Geracao: " + Now.ToShortDateString)
                Arquivo.WriteLine("Requerimento; Condutor; Nro CNH; Data Recebimento; Data Homologacao;")
                For Each item In Me.dgListaRequerimentos.ItemED
                    stringBuilder = String.Empty
                    ' Zero or negative numbers and dates become empty fields, so nroReq 123, nome
                    ' "Ana" and nroCnh 0 give "REC123 ;Ana;;" and then the dates.
                    stringBuilder = IIf(item.nroReq > 0, "REC" + item.nroReq.ToString + " ", "") & ";" & IIf(item.nome <> String.Empty, item.nome, "") & ";" & IIf(item.nroCnh > 0, item.nroCnh, "") & ";" & IIf(item.samdRecebimento > 0, ForData(item.samdRecebimento), "") & ";" & IIf(item.samdHomologacao > 0, ForData(item.samdHomologacao), "")
                    Arquivo.WriteLine(stringBuilder)
                Next
                ' Closing first lets Excel open the finished file.
                Arquivo.Close()
            If Not Me.AppExcell Is Nothing Then
                objExcel = System.Activator.CreateInstance(Me.AppExcell)
                objExcel.Workbooks.Open(CGpnGen.PastaTemp + NomeArquivo)
                ' Rows 1 and 2 hold the generation date and the column header.
                objExcel.Rows("1:1").Font.FontStyle = "Bold"
                objExcel.Rows("2:1").Font.FontStyle = "Bold"
                objExcel.Cells.EntireColumn.AutoFit()
                objExcel.visible = True
            Else
                FunGen.Aviso("Aplicação Excel não encontrada. Arquivo gerado: " & CGpnGen.PastaTemp + NomeArquivo, Nothing)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any other menu name is ignored.
    ''' </summary>
    Private Sub dgListaRequerimentos_ItemMenuClicado(ByRef sToolName As String) Handles dgListaRequerimentos.MenuClick
        Try
            Select Case sToolName
                Case "mnuCopiarExcel"
                    Call CopiarExcel()
            End Select
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

End Class
