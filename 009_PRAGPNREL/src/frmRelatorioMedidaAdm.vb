' Queries medical and psychological information records for a date range from a web service and
' shows them in a grid, with one row per CID entry, and can export the grid to a
' semicolon-separated CSV that it opens in Excel. The constructor loads the origin list once.
' Localizar later uses that list to turn origin numbers into descriptions while it builds rows. A
' search passes through the grid's validation event and then its search event, which clears the
' grid and pages through the service 500 records at a time. The export button is enabled only
' while the grid has rows.
Imports PRInfraStr.Util
Imports ZALVORO

Public Class frmRelatorioMedidaAdm
    ''' <summary>
    ''' Set from TipoExcel() in the constructor. When it is Nothing, CopiarExcell still writes the
    ''' CSV but only reports its path.
    ''' </summary>
    Private AppExcell As System.Type ' Variável que armazena o aplicativo Excell.

    ''' <summary>
    ''' Page size sent as qtdRegVez, and a page shorter than this ends the paging loop. For example,
    ''' 1200 records arrive as pages of 500, 500 and 200, and the third page stops the loop.
    ''' </summary>
    Private Const miQtdReg As Integer = 500
    ''' <summary>
    ''' Filled only by BuscaListaOrigem in the constructor. BuscaDescrOrigem reads it for every row
    ''' that Localizar adds.
    ''' </summary>
    Private msListaOrigem As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED()

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            Geral.goGeral.ObjInterface.NaoAutoOcultarPainelCriterios = True
            ' Export stays disabled until a search fills the grid.
            dgMedidasAdm.ItemMenu("btnCopiarExcell").Enabled = False

            ' BuscaListaOrigem throws on a null or empty result, and the error is reported here.
            ' The throw also skips the AppExcell assignment on the next line.
            Me.BuscaListaOrigem()
            Me.AppExcell = TipoExcel()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub chkSomenteUltima_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSomenteUltima.CheckedChanged
        ' When only the most recent record is wanted, the end date is hidden, and it is neither
        ' validated nor sent.
        prDtFinal.Visible = Not chkSomenteUltima.Checked
    End Sub

    Private Sub dgMedidasAdm_BotaoLocalizarEnvia() Handles dgMedidasAdm.BotaoLocalizarEnvia
        Try
            Me.LimpaLista()
            Me.Localizar()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dgMedidasAdm_ItemMenuClicado(ByRef sToolName As String) Handles dgMedidasAdm.MenuClick
        Try
            Select Case sToolName
                Case "btnCopiarExcell"
                    Me.CopiarExcell()
            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dgMedidasAdm_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dgMedidasAdm.Valida
        Try
            Me.prValidacao.Clear()

            If Me.prDtInicial.Text = String.Empty Or Not Me.prDtInicial.IsValid Then
                Me.prValidacao.SetError(Me.prDtInicial, "Informe uma data inicial válida")
            End If

            If Not Me.chkSomenteUltima.Checked Then
                If Me.prDtFinal.Text = String.Empty Or Not Me.prDtFinal.IsValid Then
                    Me.prValidacao.SetError(Me.prDtFinal, "Informe uma data final válida")
                End If
            End If

            ' Valid only when no error was set. The end-date check runs only while the checkbox is
            ' unchecked.
            bValida = Not Me.prValidacao.Count > 0

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Método que realiza a consulta no GPN, e exibe os dados na tela.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Localizar()
        Dim oWsMd As ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImplClient = Nothing
        Try
            ' Limpa o grid, antes de iniciar a pesquisa.
            Me.LimpaLista()

            ' Inicializa o objeto de lista.
            oWsMd = New ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnRelatoriosInfMed"))
            CGpnGen.gSubSetaDadosSessao(oWsMd)

            'Informações gerais
            Dim oInfMed As New ZALVORO.GpnRelatoriosInfMedWS.relInfMedED()
            ' The paired *Specified flags tell the XML serializer to send each value. A field
            ' whose flag stays False is left out of the request.
            oInfMed.qtdRegVez = miQtdReg

            'Data da Informação
            oInfMed.samdIni = Me.prDtInicial.SAMD
            oInfMed.samdIniSpecified = True
            If Me.chkSomenteUltima.Checked Then
                oInfMed.somenteMaisRecente = True
                oInfMed.somenteMaisRecenteSpecified = True
            Else
                oInfMed.samdFim = Me.prDtFinal.SAMD
                oInfMed.samdFimSpecified = True
                oInfMed.somenteMaisRecente = False
                ' In the range case, somenteMaisRecente is still sent, explicitly as False.
                oInfMed.somenteMaisRecenteSpecified = True
            End If

            'Tipo de Informação
            Dim bMedica As Boolean = New JalsaRia.CPermTrans("GID", "INF-MED", "REL").Autorizado
            Dim bPsicologica As Boolean = New JalsaRia.CPermTrans("GID", "INF-PSI", "REL").Autorizado
            ' Permission mapping: both permissions give 0, medical only gives 1, psychological
            ' only gives 2. With neither, the field keeps its existing value but is still marked
            ' as specified.
            If bMedica And bPsicologica Then
                oInfMed.tpDestInfRelatorio = 0
            ElseIf bMedica Then
                oInfMed.tpDestInfRelatorio = 1
            ElseIf bPsicologica Then
                oInfMed.tpDestInfRelatorio = 2
            End If
            oInfMed.tpDestInfRelatorioSpecified = True


            Cursor.Current = Cursors.WaitCursor

            Dim mlPos As Integer = 0
            Dim relinf As ZALVORO.GpnRelatoriosInfMedWS.relInfMedED
            While True
                ' Each call returns the page that follows oInfMed.ultimaPosicao. The position is
                ' updated from every record read, so the next call continues after the last one.
                relinf = oWsMd.listaRelatorioInfMed(oInfMed)

                If relinf IsNot Nothing AndAlso relinf.listaRegistros IsNot Nothing Then
                    Dim j As Integer
                    Dim mvet() As String
                    Dim rel As ZALVORO.GpnRelatoriosInfMedWS.relInfMedDadosED

                    For i As Integer = 0 To UBound(relinf.listaRegistros)
                        ' Indexes 0 to 7. Index 0 is never filled, and 1 to 7 map to grid columns
                        ' 1 to 7.
                        ReDim Preserve mvet(7)
                        rel = relinf.listaRegistros(i)

                        ' Adds one grid row per entry in mapCIDsIndividuo. A record with an empty
                        ' map adds no row but still advances ultimaPosicao.
                        For j = 0 To rel.mapCIDsIndividuo.Length - 1
                            ' Only tpDestInf 1 is shown as Médica. Any other value is labelled
                            ' Psicológica.
                            If rel.tpDestInf = 1 Then
                                mvet(1) = "Médica"
                            Else
                                mvet(1) = "Psicológica"
                            End If

                            mvet(2) = Me.BuscaDescrOrigem(rel.tpOrigem)
                            mvet(3) = rel.codProcessoGPN
                            mvet(4) = rel.samdInf
                            ' value(0) and value(1) fill the grid columns that the export writes
                            ' as CID and Descrição CID.
                            mvet(5) = rel.mapCIDsIndividuo(j).value(0)
                            mvet(6) = rel.mapCIDsIndividuo(j).value(1)
                            mvet(7) = rel.nome

                            ' Grid rows are 1-based, so the new row goes right after the current
                            ' count.
                            Dim iNovaLinha As Integer = Me.dgMedidasAdm.ContaItens + 1
                            For iColuna As Integer = 1 To mvet.Length - 1
                                Me.dgMedidasAdm.AdicionaRegistro(iColuna, iNovaLinha, mvet(iColuna))
                            Next
                        Next
                        oInfMed.ultimaPosicao = rel.posicao
                    Next
                    mlPos += miQtdReg
                    ' A full page means more data may remain, so the loop requests again from the
                    ' updated ultimaPosicao.
                    If relinf.listaRegistros.Length < miQtdReg Then
                        Exit While
                    End If
                Else
                    Exit While
                End If
            End While

            If Me.dgMedidasAdm.ContaItens = 0 Then
                FunGen.Aviso("Nenhum registro encontrado.")
            Else
                Me.dgMedidasAdm.AjustaColunas()
            End If
            Cursor.Current = Cursors.Default
        Catch wex As System.Exception
            ' The cursor is restored on the failure path as well as after a normal finish.
            Cursor.Current = Cursors.Default
            FunGen.TrataErro(wex)
        Finally
            ' Runs after success or failure, so the service client is closed in both cases.
            CGpnGen.FechaCliente(oWsMd)
        End Try
    End Sub

    ''' <summary>
    ''' Busca a lista de origem.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BuscaListaOrigem()
        Dim oSrv As ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient = Nothing
        Try
            oSrv = New ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))
            CGpnGen.gSubSetaDadosSessao(oSrv)

            Dim propLista As New ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista
            ' Requests a single sort key: description, ascending.
            ReDim propLista.ordenacao(0)
            propLista.ordenacao(0) = New ZALVORO.GpnProcessoPenalidadeManualWS.ordem
            With propLista.ordenacao(0)
                .propriedade = "descricao"
                .crescente = True
            End With

            Dim filtro As New ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED
            ' An empty filter object is passed with the sort options.
            Dim msLista() As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED = oSrv.listaTodasOrigemMedidaAdm(filtro, propLista)

            If msLista IsNot Nothing Then
                If msLista.Length > 0 Then
                    Me.msListaOrigem = msLista
                Else
                    Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou nula.")
            End If
        Catch ex As Exception
            ' Rethrows with the same message and the original as inner exception, so the
            ' constructor's handler reports it.
            Throw New Exception(ex.Message, ex)
        Finally
            CGpnGen.FechaCliente(oSrv)
        End Try
    End Sub

    ''' <summary>
    ''' Busca a descrição da Origem da Medida Administrativa na lista carregada.
    ''' </summary>
    ''' <param name="nroIntOrigem">Número interno da Origem da Medida Administrativa</param>
    ''' <returns>Descrição Origem da Medida Administrativa</returns>
    ''' <remarks></remarks>
    Private Function BuscaDescrOrigem(ByVal nroIntOrigem As Integer) As String
        Dim orig As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED
        ' Linear search that stops at the first origin with a matching number. When nothing
        ' matches, the function ends without Return, which yields Nothing for a String.
        For i As Integer = 0 To UBound(Me.msListaOrigem)
            If Me.msListaOrigem(i).nroIntOrigemMedAdm = nroIntOrigem Then
                orig = Me.msListaOrigem(i)
                Exit For
            End If
        Next

        If orig IsNot Nothing Then Return orig.descricao

    End Function

    ''' <summary>
    ''' Método executado após evento de carregamento da lista/atualização de informações. Habilitar/desabilitar 
    ''' itens de menu que exigem mais informações
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dgMedidasAdm_HabilitaItensMenuLista() Handles dgMedidasAdm.HabilitaItensMenuLista
        Try
            ' Export needs listed rows.
            dgMedidasAdm.ItemMenu("btnCopiarExcell").Enabled = dgMedidasAdm.ContaItens > 0

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub CopiarExcell()
        Try
                ' The name uses only the current millisecond (0 to 999). The loop appends _1, _2
                ' and so on until the name is free in the temp folder, so if
                ' RelatorioMedidaAdm_347.csv exists, the next try is RelatorioMedidaAdm_347_1.csv.
                Dim strArquivo As String = "RelatorioMedidaAdm_" & DateTime.Now.Millisecond
                Dim Arquivo As String = strArquivo
                Dim i As Integer = 0
                While System.IO.File.Exists(CGpnGen.PastaTemp + Arquivo + ".csv")
                    i += 1
                    Arquivo = strArquivo + "_" + CStr(i)
                End While

                Arquivo = Arquivo & ".csv"

                Dim wsrArq As System.IO.StreamWriter = System.IO.File.CreateText(CGpnGen.PastaTemp + Arquivo)
                wsrArq.WriteLine("Data de Geracao: " + DateTime.Now.ToShortDateString)
                ' The first line holds the generation date and the second the column names. Each
                ' data row has seven fields joined by ";", taken from grid columns 1 to 7.
                wsrArq.WriteLine("Tipo de Informação; Origem; Código do Processo; Data Inclusão; CID; Descrição CID; Cidadão;")

                For iLinha As Integer = 1 To dgMedidasAdm.ContaItens
                    Dim strLinha As String = String.Empty
                    strLinha = dgMedidasAdm.Item(1, iLinha) & ";" _
                            & dgMedidasAdm.Item(2, iLinha) & ";" _
                            & dgMedidasAdm.Item(3, iLinha) & ";" _
                            & dgMedidasAdm.Item(4, iLinha) & ";" _
                            & dgMedidasAdm.Item(5, iLinha) & ";" _
                            & dgMedidasAdm.Item(6, iLinha) & ";" _
                            & dgMedidasAdm.Item(7, iLinha)

                    wsrArq.WriteLine(strLinha)
                Next

                ' Closing flushes the written lines before Excel is asked to open the file.
                wsrArq.Close()

                ' Inicializando o objeto do Excell
                Dim objExcell As Object
            If Not Me.AppExcell Is Nothing Then
                ' Excel is created from the stored type, and the calls that follow on objExcell
                ' are resolved at run time through late binding.
                objExcell = Activator.CreateInstance(Me.AppExcell)

                ' Abre o arquivo gerado.
                objExcell.Workbooks.Open(CGpnGen.PastaTemp + Arquivo)

                ' Atribui o formato negrito para as linhas de cabeçalho.
                objExcell.Rows("1:1").Font.FontStyle = "Bold"
                ' The range "2:1" covers rows 1 and 2, which are the date line and the column
                ' header.
                objExcell.Rows("2:1").Font.FontStyle = "Bold"

                ' Autosize em todas as colunas
                objExcell.Cells.EntireColumn.AutoFit()

                ' Exibe o arquivo do Excel para não ficar travado o arquivo.
                objExcell.visible = True
            Else
                ' Without Excel, the CSV has already been written, and the user is told where it
                ' is.
                FunGen.Aviso("Aplicação Excell não encontrada. Arquivo gerado: " & CGpnGen.PastaTemp + Arquivo)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Limpa o conteúdo do grid de consulta.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimpaLista()
        Try
            ' Clears the grid only when it has rows.
            If dgMedidasAdm.ContaItens > 0 Then
                dgMedidasAdm.LimpaLista()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
