' Shows, in a grid form, the postal objects still waiting for a return from the post office, and
' exports the same list to a CSV file that is opened in Excel when Excel is available. The menu
' handler sends "mnuLocalizar" to PreencheLista and "mnuExcell" to GerarExcell. Both call
' Localizar, which builds a report service client, sets session data on it, runs the query and
' closes the client. The export item starts disabled and is enabled only after a non-empty list
' has been loaded into the grid.
Imports ZALVORO.GpnRelatoriosWS
Imports PRInfraStr.Util
Imports System.IO


Public Class frmObjAguardaRetornoCorreiosLista
    ''' <summary>
    ''' Type returned by TipoExcel; GerarExcell creates Excel from it late-bound, and when it is
    ''' Nothing the export just reports the file path.
    ''' </summary>
    Private AppExcell As Type

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dgObjetos.BotoesLaterais = True

        'Excell
        AppExcell = TipoExcel()
        ' Stays disabled until PreencheLista loads at least one row.
        dgObjetos.ItemMenu("mnuExcell").Enabled = False

    End Sub


    Private Sub GerarExcell()
        Try

            ' Queries the service again instead of reading the grid. Localizar yields Nothing
            ' after handling an error, which gets the same notice as an empty array.
            Dim lstListaLoc() As relObjAguardaCorreiosED = Localizar()
            If Not lstListaLoc Is Nothing Then
                If lstListaLoc.Length > 0 Then
                        Dim AppExcell As Object
                        ' The suffix is only the current millisecond (0 to 999), so names repeat
                        ' easily; the loop appends a counter, e.g. RelObjAguardaCorreio_417 taken
                        ' gives RelObjAguardaCorreio_417_1, then _2.
                        Dim NomeArquivo As String = "RelObjAguardaCorreio_" & DateTime.Now.Millisecond
                        Dim Novo_NomeArquivo As String = NomeArquivo
                        Dim Incremento As Integer = 0
                        While System.IO.File.Exists(ZALVORO.CGpnGen.PastaTemp() & Novo_NomeArquivo & ".csv") = True
                            Incremento = Incremento + 1
                            Novo_NomeArquivo = NomeArquivo & "_" & Incremento
                        End While
                        Novo_NomeArquivo = Novo_NomeArquivo & ".csv"
                        'CriaArquivo
                        Dim fs As New StreamWriter(ZALVORO.CGpnGen.PastaTemp() & Novo_NomeArquivo, False, New System.Text.UTF8Encoding(True))
                        fs.WriteLine("Data de Geracao: " & DateTime.Now.ToShortDateString)
                        fs.WriteLine("Objeto;NSA;Data Sedex;Dias Aguardando Retorno;Qtd. Tentativas;Destinatário;Endereço;Município;UF;CEP;Cod. Processo;Evento")
                        For Each lo As relObjAguardaCorreiosED In lstListaLoc
                            Dim Linha As String = String.Empty
                            ' Every informacaoPostalED field is guarded against a missing object,
                            ' and numeric fields of zero or less become empty cells. Only
                            ' destinatário, endereço and município pass through CampoCsv; the
                            ' other fields are written unquoted.
                            Linha = If((Not lo.informacaoPostalED Is Nothing AndAlso Not lo.informacaoPostalED.sedexFormatado Is Nothing), lo.informacaoPostalED.sedexFormatado, "") & ";" & _
                                    If((Not lo.informacaoPostalED Is Nothing AndAlso lo.informacaoPostalED.nsa > 0), lo.informacaoPostalED.nsa, "") & ";" & _
                                    If((Not lo.informacaoPostalED Is Nothing), lo.informacaoPostalED.dthSedex, "") & ";" & _
                                    If((Not lo.diasAtraso Is Nothing), lo.diasAtraso, "") & ";" & _
                                    If((Not lo.informacaoPostalED Is Nothing AndAlso lo.informacaoPostalED.qtdTentativas > 0), lo.informacaoPostalED.qtdTentativas, "") & ";" & _
                                    CampoCsv(If((Not lo.informacaoPostalED Is Nothing AndAlso Not lo.informacaoPostalED.nomeDestinatario Is Nothing), lo.informacaoPostalED.nomeDestinatario, "")) & ";" & _
                                    CampoCsv(If((Not lo.informacaoPostalED Is Nothing AndAlso Not lo.informacaoPostalED.enderecoDestinatario Is Nothing), lo.informacaoPostalED.enderecoDestinatario, "")) & ";" & _
                                    CampoCsv(If((Not lo.informacaoPostalED Is Nothing AndAlso Not lo.informacaoPostalED.municipioDestinatario Is Nothing), lo.informacaoPostalED.municipioDestinatario, "")) & ";" & _
                                    If((Not lo.informacaoPostalED Is Nothing AndAlso Not lo.informacaoPostalED.ufDestinatario Is Nothing), lo.informacaoPostalED.ufDestinatario, "") & ";" & _
                                    If((Not lo.informacaoPostalED Is Nothing AndAlso lo.informacaoPostalED.cepDestinatario > 0), lo.informacaoPostalED.cepDestinatario, "") & ";" & _
                                    If((lo.codProcessoPenalidade > 0), lo.codProcessoPenalidade, "") & ";" & _
                                    If((Not lo.eventoFormatado Is Nothing), lo.eventoFormatado, "")
                            fs.WriteLine(Linha)
                        Next
                        ' Closing flushes the writer, so Excel opens a complete file.
                        fs.Close()
                    If Not Me.AppExcell Is Nothing Then
                        AppExcell = Activator.CreateInstance(Me.AppExcell)
                        AppExcell.Workbooks.Open(ZALVORO.CGpnGen.PastaTemp() & Novo_NomeArquivo)
                        AppExcell.Rows("1:1").Font.FontStyle = "Bold" 'Linha do Titulo
                        AppExcell.Rows("2:1").Font.FontStyle = "Bold" 'Linha do Detalhe
                        ' Sizes every column to its content after the file is loaded.
                        AppExcell.Cells.EntireColumn.AutoFit()
                        AppExcell.visible = True
                    Else
                        ' Without Excel the CSV still remains in the temp folder, and its full
                        ' path is shown to the user.
                        FunGen.Aviso("Aplicação Excell não encontrada. Arquivo gerado: " & ZALVORO.CGpnGen.PastaTemp() & Novo_NomeArquivo)
                    End If
                Else
                    FunGen.Aviso("Nenhum registro encontrado.")
                End If
            Else
                FunGen.Aviso("Nenhum registro encontrado.")
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Quotes a field only when it holds a semicolon, quote or line break, doubling inner quotes:
    ''' a;b becomes "a;b" and Ele disse "oi" becomes "Ele disse ""oi""". Callers pass "" in place of
    ''' Nothing, because Contains needs an instance.
    ''' </summary>
    Private Function CampoCsv(ByVal valor As String) As String
        If valor.Contains(";") OrElse valor.Contains("""") OrElse valor.Contains(vbCr) OrElse valor.Contains(vbLf) Then
            Return """" & valor.Replace("""", """""") & """"
        End If
        Return valor
    End Function

    Private Sub PreencheLista()
        Try
            ' Disabled before reloading, so a failed or empty search leaves export off.
            dgObjetos.ItemMenu("mnuExcell").Enabled = False
            If dgObjetos.ContaItens > 0 Then dgObjetos.LimpaLista()
            Cursor.Current = Cursors.WaitCursor
            Dim lstListaLoc() As relObjAguardaCorreiosED = Localizar()
            If Not lstListaLoc Is Nothing Then
                If lstListaLoc.Length > 0 Then
                    dgObjetos.AddElemento(lstListaLoc, True)
                    dgObjetos.AjustaColunas()
                    'Excell
                    dgObjetos.ItemMenu("mnuExcell").Enabled = True
                End If
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the service result, or Nothing when an exception was handled, because the Catch has
    ''' no Return.
    ''' </summary>
    Private Function Localizar() As relObjAguardaCorreiosED()
        Dim obj As ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient = Nothing
        Try
            obj = New ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnRelatorios"))

            ' Session data is set before the query runs.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(obj)

            ' A new, unfilled relObjAguardaCorreiosED is sent as the request argument.
            Return obj.listaObjetosAguardandoRetornoCorreios(New relObjAguardaCorreiosED)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            ' Finally runs even after the Return, so the client is handed to FechaCliente on every
            ' path.
            ZALVORO.CGpnGen.FechaCliente(obj)
        End Try
    End Function

    ''' <summary>
    ''' Tool names other than the two cases are ignored.
    ''' </summary>
    Private Sub dgObjetos_ItemMenuClicado(ByRef sToolName As String) Handles dgObjetos.MenuClick
        Try
            Select Case sToolName
                Case "mnuLocalizar"
                    PreencheLista()
                Case "mnuExcell"
                    GerarExcell()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
