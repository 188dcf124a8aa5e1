Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports PRInfraStr.Util.FunGen

Public Class frmRecolhimentoGPTLista
    Private AppExcell As System.Type

    Public Sub CarregaForm(ByVal quantitativoPesqED As ZALVORO.GpnQuantitativoGPTWS.quantitativoGPTPesqED)
        Dim quantitativoRec() As ZALVORO.GpnQuantitativoGPTWS.quantitativoRecGPTED
        Try
            ' A null search is caught below, which closes the form and rethrows to the caller.
            If quantitativoPesqED Is Nothing Then Throw New Exception("Parâmetro não pode ser nulo")
            ' Type.GetTypeFromProgID returns Nothing when Excel is not registered. The copy menu
            ' and CopiarExcel both check for this.
            AppExcell = Type.GetTypeFromProgID("Excel.Application")
            dgListaRequerimentos.SetTrataBD(goTrataBD)
            ShowForm(Me, False)
            Me.Cursor = Cursors.WaitCursor
            Using GNP As New ZALVORO.GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnQuantitativoGPT"))
                gSubSetaDadosSessao(GNP)
                quantitativoRec = GNP.listaRequerimentosRecGPT(quantitativoPesqED)
                If Not quantitativoRec Is Nothing Then
                    dgListaRequerimentos.AddElemento(quantitativoRec)
                    Call dgListaRequerimentos.AjustaTamanhoColunas()
                    dgListaRequerimentos.getItemMenu("mnuCopiarExcel").Enabled = Not (Me.AppExcell Is Nothing)
                End If
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.Close()
            Throw ex
        End Try
    End Sub

    Private Sub CopiarExcel()
        Try
            If Not Me.AppExcell Is Nothing Then
                Dim NomeArquivo As String
                Dim NroAlternativo As Integer = 0
                Dim Arquivo As System.IO.StreamWriter
                Dim item As ZALVORO.GpnQuantitativoGPTWS.quantitativoRecGPTED
                Dim stringBuilder As String
                Dim objExcel As Object
                ' Now.Millisecond only spans 0 to 999, so names repeat; the loop below keeps the
                ' file name unique.
                NomeArquivo = "ListaRequerimentos_" + Now.Millisecond.ToString
                Dim novoNome As String
                novoNome = NomeArquivo
                ' Appends _1, _2 and so on until no file of that name exists in the temp folder.
                ' For example, ListaRequerimentos_437.csv becomes ListaRequerimentos_437_1.csv.
                While System.IO.File.Exists(CGpnGen.PastaTemp + novoNome + ".csv") = True
                    NroAlternativo += 1
                    novoNome = NomeArquivo + "_" + NroAlternativo.ToString
                End While
                NomeArquivo = novoNome + ".csv"
                Arquivo = System.IO.File.CreateText(CGpnGen.PastaTemp + NomeArquivo)
                Arquivo.WriteLine("Data de Geracao: " + Now.ToShortDateString)
                ' The file has five columns; document type and revocation status are not exported.
                Arquivo.WriteLine("Requerimento; Condutor; Nro CNH; Data Recebimento; Data Homologacao;")
                For Each item In Me.dgListaRequerimentos.ItemED
                    stringBuilder = String.Empty
                    ' A zero or negative number, or an empty name, gives an empty field. Request
                    ' 123 is written as "REC123 ".
                    stringBuilder = IIf(item.nroReq > 0, "REC" + item.nroReq.ToString + " ", "") & ";" & IIf(item.nome <> String.Empty, item.nome, "") & ";" & IIf(item.nroCnh > 0, item.nroCnh, "") & ";" & IIf(item.samdRecebimento > 0, ForData(item.samdRecebimento, False), "") & ";" & IIf(item.samdHomologacao > 0, ForData(item.samdHomologacao, False), "")
                    Arquivo.WriteLine(stringBuilder)
                Next
                ' The file is closed before Excel opens it.
                Arquivo.Close()
                objExcel = System.Activator.CreateInstance(Me.AppExcell)
                objExcel.Workbooks.Open(CGpnGen.PastaTemp + NomeArquivo)
                objExcel.Rows("1:1").Font.FontStyle = "Bold"
                objExcel.Rows("2:1").Font.FontStyle = "Bold"
                objExcel.Cells.EntireColumn.AutoFit()
                objExcel.visible = True
            Else
                Aviso("Aplicação Excel não encontrada.", Nothing)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dgListaRequerimentos_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dgListaRequerimentos.ItemMenuClicado
        Try
            ' Other menu names are ignored.
            Select Case e.sToolName
                Case "mnuCopiarExcel"
                    Call CopiarExcel()
            End Select
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

End Class
