' Shows a paged list of judgment-cancellation reasons from a web service and opens a detail form
' to add, edit or view one; it also deactivates the selected reason. The constructor applies menu
' permissions and loads the first page. Menu clicks either reload from the start, append the next
' page through Localizar, or open the detail form. Localizar keeps the paging offset in
' miContinuacao, and HabilitarBotoes enables buttons from the row count and the selected row's
' "situacao" column. Each service call creates a client, sets session data on it and closes it in
' a Finally block.
Imports JalsaRia.CFunGen
Imports JalsaRia.ConvFun
Imports ZALVORO.GpnMotivoCancelamentoJulgamentoWS
Imports ZALVORO.CGpnGen


Public Class frmListaMotCancelamentoJulg


    ''' <summary>
    ''' Page size sent to the service; the footer button stays enabled only when a full page of 50
    ''' comes back.
    ''' </summary>
    Private Const miQtdReg = 50
    ''' <summary>
    ''' Offset of the next page's first record: reset to 0 on a fresh search and raised by 50 after
    ''' each non-null page, so after two pages it is 100.
    ''' </summary>
    Private miContinuacao As Integer = 0

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' Each menu item is allowed by the same module and function codes, differing only in
            ' the operation letter.
            Me.PrLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-JULG", "I")
            Me.PrLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-JULG", "C")
            Me.PrLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-JULG", "A")
            Me.PrLista.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-JULG", "DES")


            Localizar(False)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub PrLista_MenuClick(ByRef texto As String) Handles PrLista.MenuClick
        Try
            ' A new form and a blank record are built on every click, even for refresh or footer.
            Dim objForm As New frmMotCancelamentoJulg
            Dim clsED As New motivoCancelamentoJulgamentoED

            Select Case texto

                Case "btnAtualizar"
                    Localizar(False)
                Case "btnRodape"
                    Localizar(True)
                Case "btnNovo"
                    objForm.CarregaForm(clsED, "I")
                    ' The list is reloaded after the form closes whatever it returned.
                    Localizar(False)

                Case "btnEditar"
                    clsED = PrLista.LinhaSelecionada(0).Tag
                    ' Only when the form returns True is the row refreshed in place and the list
                    ' reloaded from the first page.
                    If objForm.CarregaForm(clsED, "A") Then
                        PrLista.AtualizaElemento(clsED, PrLista.LinhaSelecionada, True)
                        Localizar(False)
                    End If

                Case "btnDetalhes"
                    clsED = PrLista.LinhaSelecionada(0).Tag
                    If objForm.CarregaForm(clsED, "D") Then
                        PrLista.AtualizaElemento(clsED, PrLista.LinhaSelecionada, True)
                        Localizar(False)
                    End If

                Case "btnDesativar"
                    If MsgBox("O Motivo será desativada. Confirma?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                        Dim objWS As New GpnMotivoCancelamentoJulgamentoRNImplClient(GetBind(), GetEndpointAddress("GpnMotivoCancelamentoJulgamento"))
                        Try
                            gSubSetaDadosSessao(objWS)
                            clsED = PrLista.LinhaSelecionada(0).Tag
                            ' The old flag is kept so that, if the service call throws, the row's
                            ' object is restored before the error goes on to TrataErro.
                            Dim sIndAtivo As String = clsED.indAtivo
                            clsED.indAtivo = "N"
                            Try
                                objWS.desativa(clsED)
                            Catch
                                clsED.indAtivo = sIndAtivo
                                Throw
                            End Try
                        Finally
                            FechaCliente(objWS)
                        End Try
                        ' The deactivated row is refreshed in place without reloading, then
                        ' buttons are recomputed so Edit and Deactivate follow its new situation.
                        PrLista.AtualizaElemento(clsED, PrLista.LinhaSelecionada, True)
                        HabilitarBotoes()
                    End If
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            If Not bMais Then
                PrLista.LimpaLista()
                miContinuacao = 0
            End If


            Dim objWS As New GpnMotivoCancelamentoJulgamentoRNImplClient(GetBind, GetEndpointAddress("GpnMotivoCancelamentoJulgamento"))
            Dim objArrayMotCanc As motivoCancelamentoJulgamentoED()
            Try
                gSubSetaDadosSessao(objWS)

                Dim clsLista As New propriedadesLista
                clsLista.primeiro = miContinuacao
                clsLista.quantidade = miQtdReg

                ' A blank record is passed as the filter.
                Dim clsED As New motivoCancelamentoJulgamentoED

                objArrayMotCanc = objWS.lista(clsED, clsLista)
            Finally
                FechaCliente(objWS)
            End Try
            ' When the service returns Nothing, no rows are added, the offset stays unchanged and
            ' the footer is disabled.
            If Not objArrayMotCanc Is Nothing Then
                PrLista.AddElemento(objArrayMotCanc, True)
                miContinuacao += miQtdReg
                ' For example, 50 rows keep the footer enabled and 30 disable it; a last page of
                ' exactly 50 leaves it enabled until a later request returns fewer.
                PrLista.BotaoRodapeEnable = (miQtdReg = objArrayMotCanc.Length)
                HabilitarBotoes()
            Else
                HabilitarBotoes()
                PrLista.BotaoRodapeEnable = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Sub HabilitarBotoes()
        Dim bLinhas As Boolean
        Try
            bLinhas = PrLista.DgvListaNroRegistros > 0

            Me.PrLista.ItemMenu("btnNovo").Enabled = True
            Me.PrLista.ItemMenu("btnImprimir").Enabled = bLinhas
            Me.PrLista.ItemMenu("btnDetalhes").Enabled = bLinhas
            Me.PrLista.ItemMenu("btnEditar").Enabled = bLinhas
            Me.PrLista.ItemMenu("btnDesativar").Enabled = bLinhas

            ' With a row selected, Edit and Deactivate also require its "situacao" column to be
            ' "Ativa".
            If PrLista.LinhaSelecionada > -1 Then
                Me.PrLista.ItemMenu("btnDetalhes").Enabled = bLinhas
                Me.PrLista.ItemMenu("btnEditar").Enabled = bLinhas And Me.PrLista.Item("situacao", PrLista.LinhaSelecionada) = "Ativa"
                Me.PrLista.ItemMenu("btnDesativar").Enabled = bLinhas And Me.PrLista.Item("situacao", PrLista.LinhaSelecionada) = "Ativa"
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista.SelectionChanged
        Try
            ' Errors here are shown through TrataErro rather than rethrown.
            HabilitarBotoes()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
