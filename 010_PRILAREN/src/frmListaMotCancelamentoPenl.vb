''' <summary>
''' Shows a paged list of motivoCancelamentoPenalidadeED records fetched from a web service client,
''' and runs insert, edit, detail and deactivate actions from the list's menu. Localizar either
''' clears the list and loads from offset 0, or appends the next page using miContinuacao as the
''' offset. HabilitarBotoes then enables menu items from the row count and the selected row's
''' "situacao" column. PrLista_MenuClick opens frmMotCancelamentoPenl in the chosen mode and reloads
''' the list afterwards. Each service call creates a client, sets session data on it and closes it
''' in a Finally block.
''' </summary>
Public Class frmListaMotCancelamentoPenl
    ''' <summary>
    ''' Page size sent as prop.quantidade, and also the test for whether another page may exist.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next record to request, advanced by miQtdReg after each non-null page, e.g. 0,
    ''' 50, 100.
    ''' </summary>
    Private miContinuacao As Integer = 0

    Public Sub New()
        '    Obrigatório para Windows Form Designer 
        InitializeComponent()

        Try
            ' Permission flags are set once here with the codes I, C, A and DES; HabilitarBotoes
            ' sets Enabled separately.
            PrLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-PROC", "I")
            PrLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-PROC", "C")
            PrLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-PROC", "A")
            PrLista.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "MOT-CAN-PROC", "DES")
            ' Errors from the first load are rewrapped and rethrown, so construction fails instead
            ' of showing an error dialog.
            Localizar(False)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrLista_MenuClick(ByRef texto As String) Handles PrLista.MenuClick
        ' Errors from any branch go to TrataErro rather than propagating to the caller.
        Try
            Dim oFrm As New frmMotCancelamentoPenl
            Dim oMotivoCancelamentoPenalidadeED As New ZALVORO.GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED
            Dim oRn As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient

            Select Case texto
                Case "btnAtualizar"
                    Localizar()
                Case "btnRodape"
                    Localizar(True)
                Case "btnNovo"
                    ' The result of CarregaForm is ignored for insert, and the list always reloads
                    ' from the first page.
                    oFrm.CarregaForm(oMotivoCancelamentoPenalidadeED, "I")
                    Localizar()
                Case "btnEditar"
                    ' The record comes from the Tag of the first selected row, and the row is
                    ' refreshed and the list reloaded only when CarregaForm returns True.
                    oMotivoCancelamentoPenalidadeED = PrLista.LinhaSelecionada(0).Tag
                    If oFrm.CarregaForm(oMotivoCancelamentoPenalidadeED, "A") Then
                        Me.PrLista.AtualizaElemento(oMotivoCancelamentoPenalidadeED, PrLista.LinhaSelecionada, True)
                        Localizar()
                    End If
                Case "btnDetalhes"
                    oMotivoCancelamentoPenalidadeED = PrLista.LinhaSelecionada(0).Tag
                    If oFrm.CarregaForm(oMotivoCancelamentoPenalidadeED, "D") Then
                        Me.PrLista.AtualizaElemento(oMotivoCancelamentoPenalidadeED, PrLista.LinhaSelecionada, True)
                        Localizar()
                    End If
                Case "btnDesativar"
                    If MsgBox("O Motivo será desativada. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        oRn = New ZALVORO.GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoCancelamentoPenalidade"))
                        Try
                            ZALVORO.CGpnGen.gSubSetaDadosSessao(oRn)
                            oMotivoCancelamentoPenalidadeED = PrLista.LinhaSelecionada(0).Tag
                            ' indAtivo is set to "N" before the call and restored if desativa
                            ' fails, so the in-memory record keeps its previous state; the
                            ' exception is then rethrown to the outer handler.
                            Dim sIndAtivoAnt As String = oMotivoCancelamentoPenalidadeED.indAtivo
                            oMotivoCancelamentoPenalidadeED.indAtivo = "N"

                            Try
                                oRn.desativa(oMotivoCancelamentoPenalidadeED)
                            Catch
                                oMotivoCancelamentoPenalidadeED.indAtivo = sIndAtivoAnt
                                Throw
                            End Try
                        Finally
                            ' The client is closed whether desativa succeeds or fails.
                            ZALVORO.CGpnGen.FechaCliente(oRn)
                        End Try

                        ' Only the selected row is refreshed, with no reload, so button states are
                        ' recalculated against the updated grid.
                        Me.PrLista.AtualizaElemento(oMotivoCancelamentoPenalidadeED, PrLista.LinhaSelecionada, True)

                        HabilitarBotoes()
                    End If
            End Select
        Catch ex As System.Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(Optional ByVal bMais As Boolean = False)
        Try
            ' When bMais is False the list is cleared and paging restarts at 0; when True,
            ' existing rows stay and the request continues from miContinuacao.
            If Not bMais Then
                PrLista.LimpaLista()
                miContinuacao = 0
            End If

            Dim objG As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient
            objG = New ZALVORO.GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoCancelamentoPenalidade"))
            Try
                ZALVORO.CGpnGen.gSubSetaDadosSessao(objG)

                Dim prop As New ZALVORO.GpnMotivoCancelamentoPenalidadeWS.propriedadesLista
                prop.primeiro = miContinuacao
                prop.quantidade = miQtdReg
                ' An empty filter is sent, so the request carries no criteria beyond paging.
                Dim filtro As New ZALVORO.GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED
                Dim resp() As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED

                resp = objG.lista(filtro, prop)
                If Not resp Is Nothing Then
                    PrLista.AddElemento(resp, True)
                    miContinuacao += miQtdReg

                    ' The footer button stays enabled only when a full page came back: 50 of 50
                    ' keeps it on, while 30 turns it off.
                    PrLista.BotaoRodapeEnable = miQtdReg = resp.Length
                    HabilitarBotoes()
                Else
                    HabilitarBotoes()
                    ' A null response disables further paging and leaves miContinuacao unchanged.
                    PrLista.BotaoRodapeEnable = False
                End If
            Finally
                ZALVORO.CGpnGen.FechaCliente(objG)
            End Try
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            ' With no rows, every action except btnNovo is disabled.
            Dim bHabilita As Boolean = PrLista.DgvListaNroRegistros > 0
            PrLista.ItemMenu("btnNovo").Enabled = True
            PrLista.ItemMenu("btnImprimir").Enabled = bHabilita
            PrLista.ItemMenu("btnDetalhes").Enabled = bHabilita
            PrLista.ItemMenu("btnEditar").Enabled = bHabilita
            PrLista.ItemMenu("btnDesativar").Enabled = bHabilita
            ' With a row selected, edit and deactivate also require its situacao column to read
            ' "Ativa".
            If PrLista.LinhaSelecionada > -1 Then
                PrLista.ItemMenu("btnDetalhes").Enabled = bHabilita
                PrLista.ItemMenu("btnEditar").Enabled = bHabilita And PrLista.Item("situacao", PrLista.LinhaSelecionada) = "Ativa"
                PrLista.ItemMenu("btnDesativar").Enabled = bHabilita And PrLista.Item("situacao", PrLista.LinhaSelecionada) = "Ativa"
            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista.SelectionChanged
        Try
            HabilitarBotoes()
        Catch ex As System.Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
