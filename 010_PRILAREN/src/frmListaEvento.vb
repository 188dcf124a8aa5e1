' Shows a paged list of events fetched from a web service, 50 records per request, with menu
' buttons for new, details, edit and deactivate. Each button needs a logged-in flag and a
' permission code. The selection-dependent buttons are re-enabled by HabilitarBotoes whenever data
' or the selection changes. Localizar either reloads from offset zero or appends the next page.
' Deactivation sets indAtivo to "N", calls the service and updates the row in place.
Imports JalsaRia
Imports ZALVORO

Public Class frmListaEvento

    ''' <summary>
    ''' Page size for each request. The footer button stays enabled only while a full page of this
    ''' size comes back.
    ''' </summary>
    Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page. It resets to 0 on a fresh search and grows by miQtdReg after each
    ''' non-empty page, so it is 100 after two loads.
    ''' </summary>
    Private miContinuacao As Integer = 0

    Public Sub New()

        ' Adicione quaisquer outros inicializadores após a chamada InitializeComponent().
        InitializeComponent()

        Me.prLista.ItemMenu("btnDetalhes").Visible = True
        Me.prLista.ItemMenu("btnExcluir").Titulo = "Desativar"

        ' Each button needs the logged-in flag And its own operation code for "EVENTO".
        Me.prLista.ItemMenu("btnNovo").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "EVENTO", "I", Nothing)
        Me.prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "EVENTO", "C", Nothing)
        Me.prLista.ItemMenu("btnEditar").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "EVENTO", "A", Nothing)
        Me.prLista.ItemMenu("btnExcluir").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "EVENTO", "DES", Nothing)
        ' These stay disabled until HabilitarBotoes finds a selected row.
        Me.prLista.ItemMenu("btnDetalhes").Enabled = False
        Me.prLista.ItemMenu("btnEditar").Enabled = False
        Me.prLista.ItemMenu("btnExcluir").Enabled = False
        Localizar(False)
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            ' A form and an empty eventoED are created on every click, even when the chosen button
            ' does not use them.
            Dim fPessoa As New frmEvento
            Dim oEvento As New GpnEventoWS.eventoED
            Select Case texto
                Case "btnAtualizar"
                    Localizar(False)
                Case "btnRodape"
                    Localizar(True)
                Case "btnNovo"
                    fPessoa.CarregaForm(oEvento, "I")
                    Localizar(False)
                Case "btnEditar"
                    ' The event is taken from the Tag of the first selected row. The list is only
                    ' refreshed when CarregaForm returns True.
                    oEvento = prLista.LinhaSelecionada(0).Tag
                    If fPessoa.CarregaForm(oEvento, "A") Then
                        prLista.AtualizaElemento(oEvento, prLista.LinhaSelecionada, True)
                        Localizar(False)
                    End If

                Case "btnDetalhes"
                    oEvento = prLista.LinhaSelecionada(0).Tag
                    If fPessoa.CarregaForm(oEvento, "D") Then
                        prLista.AtualizaElemento(oEvento, prLista.LinhaSelecionada, True)
                        Localizar(False)
                    End If
                Case "btnExcluir"
                    ' The default button is No, so pressing Enter cancels.
                    If MsgBox("O Evento será desativada. Confirma?", vbQuestion + vbYesNo + vbDefaultButton2) = vbYes Then
                        Dim goEvento As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                        Try
                            CGpnGen.gSubSetaDadosSessao(goEvento)
                            oEvento = prLista.LinhaSelecionada(0).Tag
                            ' The previous flag is kept so the local object is restored if the
                            ' service call fails. The error is then rethrown to the outer handler.
                            Dim sIndAtivoAnterior = oEvento.indAtivo
                            oEvento.indAtivo = "N"
                            Try
                                goEvento.desativa(oEvento)
                            Catch
                                oEvento.indAtivo = sIndAtivoAnterior
                                Throw
                            End Try
                            ' The row is updated in place instead of reloading the list, then the
                            ' buttons are re-evaluated.
                            prLista.AtualizaElemento(oEvento, prLista.LinhaSelecionada, True)
                            HabilitarBotoes()
                        Finally
                            ' The client is closed on every path, including failures.
                            CGpnGen.FechaCliente(goEvento)
                        End Try
                    End If
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            ' bMais False means a fresh search, so the list is cleared and the offset reset. True
            ' appends the next page.
            If Not bMais Then
                prLista.LimpaLista()
                miContinuacao = 0
            End If
            Dim goEvento As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
            Try
            CGpnGen.gSubSetaDadosSessao(goEvento)

            Dim goPropLista As New GpnEventoWS.propriedadesLista

            goPropLista.primeiro = miContinuacao
            goPropLista.quantidade = miQtdReg

            Dim oEventoED As New GpnEventoWS.eventoED

            Dim oEvento() As GpnEventoWS.eventoED
            oEvento = goEvento.lista(oEventoED, goPropLista)
            ' A Nothing reply leaves the offset unchanged and disables the footer.
            If Not oEvento Is Nothing Then
                prLista.AddElemento(oEvento, True)
                miContinuacao += miQtdReg
                ' 50 returned keeps the footer enabled, 37 disables it. An exact final page of 50
                ' stays enabled until the next call returns Nothing.
                prLista.BotaoRodapeEnable = (miQtdReg = oEvento.Length)

                HabilitarBotoes()
            Else
                HabilitarBotoes()
                prLista.BotaoRodapeEnable = False
            End If
            Finally
                CGpnGen.FechaCliente(goEvento)
            End Try


        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            Dim bTemReg = (prLista.DgvListaNroRegistros > 0)
            prLista.ItemMenu("btnNovo").Enabled = True
            prLista.ItemMenu("btnImprimir").Enabled = bTemReg
            ' With no selected row, the selection buttons keep their previous state.
            If prLista.LinhaSelecionada > -1 Then
                prLista.ItemMenu("btnDetalhes").Enabled = bTemReg
                ' Edit and deactivate also require the row's "situacao" cell to read "Ativa".
                prLista.ItemMenu("btnEditar").Enabled = bTemReg And prLista.Item("situacao", prLista.LinhaSelecionada) = "Ativa"
                prLista.ItemMenu("btnExcluir").Enabled = bTemReg And prLista.Item("situacao", prLista.LinhaSelecionada) = "Ativa"
            End If
        Catch ex As Exception
            ' Rethrows wrapped so the caller's TrataErro handles it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        Try
            HabilitarBotoes()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
