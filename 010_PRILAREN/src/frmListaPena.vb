' Lists pena CNH records fetched from a web service in pages of 50 rows. For each record it shows
' the suspension term, which exams and classes are required with their payment rule, and who last
' changed it and when. The constructor sets menu permissions, arranges the menu and loads the
' first page. The footer button appends further pages through Localizar(True), with miContinuacao
' as the running offset. When opened through SelecionarPena, the list acts as a modal dialog whose
' OK handler stores the chosen row's record for return.
Option Explicit On
Public Class frmListaPena

    ''' <summary>
    ''' Set only by the OK handler, so SelecionarPena returns Nothing if the dialog closes without
    ''' OK.
    ''' </summary>
    Private moPenaCnhED As ZALVORO.GpnPenaCnhWS.penaCnhED
    ''' <summary>
    ''' Page size sent to the service as quantidade, also used to decide whether another page may
    ''' exist.
    ''' </summary>
    Private miQtdRegistros As Integer = 50
    ''' <summary>
    ''' Offset of the next page, and also the grid row index where appended rows start; reset to 0
    ''' on a fresh search.
    ''' </summary>
    Private miContinuacao As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            '-----------------------------------------------------------
            '--   Hoje apenas 3 tipos de permissões
            '~   C = Consultar/Detalhe
            '~   A = Alterar
            '~   I = Incluir
            prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "PENA-CNH", "I", Nothing)
            ' Only Incluir and Consultar are checked because MenuInicial hides the edit and delete
            ' buttons.
            prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "PENA-CNH", "C", Nothing)
            '-----------------------------------------------------------

            MenuInicial()
            ' The first page is fetched while the form is constructed, so a service failure is
            ' rethrown from New.
            Localizar(False)


        Catch ex As Exception
            ' Rewraps keeping the original message and the inner exception for the caller.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub MenuInicial()
        Try
            prLista.ItemMenu("btnDetalhes").Visible = True

            prLista.ItemMenu("btnNovo").Titulo = "&Nova"

            prLista.ItemMenu("btnNovo").Visible = True
            prLista.ItemMenu("btnEditar").Visible = False
            prLista.ItemMenu("btnExcluir").Visible = False

            ' The buttons are visible but stay disabled until a row is selected.
            HabilitarBotoes()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function SelecionarPena() As ZALVORO.GpnPenaCnhWS.penaCnhED
        Try

            ' Dialog mode must be set before the modal show; the selection comes back through
            ' prLista_BotaoOKClick.
            prLista.Dialogo = True
            ShowDialog()

            Return moPenaCnhED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
        Try

            ' Takes the record that Localizar attached to the row through ItemED.
            moPenaCnhED = prLista.ItemED(prLista.LinhaSelecionada)

        Catch ex As Exception
            ' Event handlers report errors through TrataErro instead of rethrowing.
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try

            Dim cfrmPenaCnh As New frmPenaCNH

            Select Case texto
                Case "btnNovo"
                    ' The list is reloaded from offset 0 only when CarregaForm reports True.
                    If cfrmPenaCnh.CarregaForm("I", frmPenaCNH.enTipoAberturaPenaCNH.enLista) Then
                        Me.Localizar(False)
                    End If
                Case "btnDetalhes"
                    ' Detail mode uses the selected row's nroIntPenaCnh column value; the list is
                    ' not refreshed afterwards.
                    cfrmPenaCnh.CarregaForm("D", CType(prLista.Item("nroIntPenaCnh", prLista.LinhaSelecionada), Integer), frmPenaCNH.enTipoAberturaPenaCNH.enLista)
                Case "btnRodape"
                    ' The footer button appends the next page without clearing.
                    Me.Localizar(True)
            End Select


        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try

            ' Detail and print depend only on whether a row with an attached record is selected.
            Dim bSelection As Boolean = (prLista.ItemEDSelecionado IsNot Nothing)

            prLista.ItemMenu("btnNovo").Enabled = True

            prLista.ItemMenu("btnImprimir").Enabled = bSelection
            prLista.ItemMenu("btnDetalhes").Enabled = bSelection

            prLista.AjustaColunas()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(
         ByVal sender As System.Object,
         ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        Try

            HabilitarBotoes()

            prLista.AjustaColunas()


        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With bMais False the grid is cleared and paging restarts at 0; with True the next page is
    ''' appended.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try

            Dim ocPenaCNH As ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImplClient
            ' A new client is built per call, and the Finally block closes it even when lista
            ' throws.
            ocPenaCNH = New ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(ocPenaCNH)

            Dim ocProp As New ZALVORO.GpnPenaCnhWS.propriedadesLista
            Dim ocItensEd1() As ZALVORO.GpnPenaCnhWS.penaCnhED
            ' An empty record is sent as the filter, so all records are requested page by page.
            Dim ocSolED1 As New ZALVORO.GpnPenaCnhWS.penaCnhED

            If Not bMais Then
                prLista.LimpaLista()
                Me.miContinuacao = 0
            End If

            ocProp.quantidade = miQtdRegistros
            ocProp.primeiro = miContinuacao

            Try
                ocItensEd1 = ocPenaCNH.lista(ocSolED1, ocProp)
            Finally
                ZALVORO.CGpnGen.FechaCliente(ocPenaCNH)
            End Try

            If Not ocItensEd1 Is Nothing Then

                ' Rows continue from the offset, so the second page fills rows 50 to 99.
                Dim iLinha As Integer = Me.miContinuacao
                Dim z1 As Integer
                Dim iLaco1 As Integer
                Dim lc_textoEx As String
                Dim ocPlista As JalsaRia.prLista

                For z1 = 0 To ocItensEd1.Length - 1

                    ocPlista = prLista
                    'Adiciona Registro 
                    ocPlista.AdicionaRegistro("Pena CNH", iLinha, DescricaoPenaCNH(ocItensEd1(z1)))
                    ' The suspension term is filled only when indSuspensao is "S"; otherwise the
                    ' cell is not written.
                    If ocItensEd1(z1).indSuspensao.ToString = "S" And ocItensEd1(z1).indPrazoIndeterminado.ToString = "S" Then
                        ocPlista.AdicionaRegistro("Prazo Suspensão", iLinha, "Indeterminado")
                    ElseIf ocItensEd1(z1).indSuspensao.ToString = "S" And ocItensEd1(z1).indPrazoIndeterminado.ToString = "N" Then
                        lc_textoEx = ""
                        ocPlista.AdicionaRegistro("Prazo Suspensão", iLinha, DescricaoPrazoPenaCNH(ocItensEd1(z1)))
                    End If

                    'Colunas Exames
                    ocPlista.AdicionaRegistro("ExMedico", iLinha, "Não")
                    ocPlista.AdicionaRegistro("ExPsico", iLinha, "Não")
                    ocPlista.AdicionaRegistro("ExTeorico", iLinha, "Não")
                    ocPlista.AdicionaRegistro("ExPr2R", iLinha, "Não")
                    ocPlista.AdicionaRegistro("ExPr4R", iLinha, "Não")
                    ocPlista.AdicionaRegistro("Reciclagem", iLinha, "")
                    ocPlista.AdicionaRegistro("AulaPr2R", iLinha, "Não")
                    ocPlista.AdicionaRegistro("AulaPr4R", iLinha, "Não")


                    If Not ocItensEd1(z1).examePenaCnhLista Is Nothing Then
                        For iLaco1 = 0 To ocItensEd1(z1).examePenaCnhLista.Length - 1

                            ' tpExigePagto 1, 2 and 4 map to text; any other value gives an empty
                            ' payment text.
                            Dim oCod As Object = ocItensEd1(z1).examePenaCnhLista(iLaco1).tpExigePagto
                            Dim lc_Pagto As String
                            Select Case oCod
                                Case 1
                                    lc_Pagto = "Exige Pagamento"
                                Case 2
                                    lc_Pagto = "Isento"
                                Case 4
                                    lc_Pagto = "Isento 1ª Vez"
                                Case Else
                                    lc_Pagto = ""
                            End Select

                            ' codEtapaKgid602 selects the column, and unmatched codes are ignored.
                            ' Only exam codes 1, 10, 21, 51 and 61 write a payment column. Codes
                            ' 31 and 41 share Reciclagem, so the later entry wins.
                            Dim iCodTipo As Integer = ocItensEd1(z1).examePenaCnhLista(iLaco1).codEtapaKgid602
                            If iCodTipo = 1 Then 'ExMedico
                                ocPlista.AdicionaRegistro("ExMedico", iLinha, "Sim")
                                ocPlista.AdicionaRegistro("PagtoExMedico", iLinha, lc_Pagto)
                            ElseIf iCodTipo = 10 Then 'ExPSico
                                ocPlista.AdicionaRegistro("ExPsico", iLinha, "Sim")
                                ocPlista.AdicionaRegistro("PagtoExPsico", iLinha, lc_Pagto)
                            ElseIf iCodTipo = 21 Then 'ExTeorico
                                ocPlista.AdicionaRegistro("ExTeorico", iLinha, "Sim")
                                ocPlista.AdicionaRegistro("PagtoExTeorico", iLinha, lc_Pagto)
                            ElseIf iCodTipo = 51 Then 'ExPr2R
                                ocPlista.AdicionaRegistro("ExPr2R", iLinha, "Sim")
                                ocPlista.AdicionaRegistro("PagtoExPr2R", iLinha, lc_Pagto)
                            ElseIf iCodTipo = 61 Then 'ExPr4R
                                ocPlista.AdicionaRegistro("ExPr4R", iLinha, "Sim")
                                ocPlista.AdicionaRegistro("PagtoExPr4R", iLinha, lc_Pagto)
                            ElseIf iCodTipo = 31 Then 'Atualização
                                ocPlista.AdicionaRegistro("Reciclagem", iLinha, "Atualização")
                            ElseIf iCodTipo = 41 Then 'Reciclagem
                                ocPlista.AdicionaRegistro("Reciclagem", iLinha, "Reciclagem")
                            ElseIf iCodTipo = 50 Then 'Aula Pratica 2R
                                ocPlista.AdicionaRegistro("AulaPr2R", iLinha, "Sim")
                            ElseIf iCodTipo = 60 Then 'Aula Pratica 4R
                                ocPlista.AdicionaRegistro("AulaPr4R", iLinha, "Sim")
                            End If

                        Next

                    End If
                    'Ultima Alteração
                    Dim lc_ctrDthAtu As String = CType(ocItensEd1(z1).controlePropriedades.ctrDthAtu, Date).ToString
                    ocPlista.AdicionaRegistro("Última Alteração", iLinha, lc_ctrDthAtu)

                    'Operador
                    ocPlista.AdicionaRegistro("Operador", iLinha, ocItensEd1(z1).controlePropriedades.ctrOrgAtu + "/" + ocItensEd1(z1).controlePropriedades.ctrUsuAtu.ToString)

                    'nroIntPenaCnh
                    ocPlista.AdicionaRegistro("nroIntPenaCnh", iLinha, ocItensEd1(z1).nroIntPenaCnh.ToString)

                    'Seta nova linha 
                    ocPlista.ItemED(iLinha) = ocItensEd1(z1)
                    ocPlista = Nothing
                    iLinha = iLinha + 1

                Next

                ' The offset advances by the page size, not by the number of rows received.
                miContinuacao = miContinuacao + miQtdRegistros
                ' The footer stays enabled only when a full page came back. For example, 50 rows
                ' keeps it on and 37 turns it off. If exactly 50 exist, the next click gets no
                ' rows or Nothing and disables it then.
                prLista.BotaoRodapeEnable = (miQtdRegistros = ocItensEd1.Length)

            Else

                ' With no result, the offset is not advanced and no further pages are offered.
                prLista.BotaoRodapeEnable = False

            End If

            ' Rebuilt rows may change whether a selection exists, so button states are recomputed.
            HabilitarBotoes()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
