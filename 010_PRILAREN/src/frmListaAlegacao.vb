' Lists alegacaoED records fetched page by page from the GpnAlegacao web service, and lets the
' user create, edit, view or deactivate them through frmAlegacao, or pick one when the form is
' opened as a dialog. The constructor sets menu permissions and loads the first page. btnLocalizar
' advances miContinuacao, the offset sent on the next list call. Each service call opens a client,
' sets session data on it and closes it in a Finally block. HabilitarBotoes recomputes menu state
' after loads, selection changes and edits, and mbOK records for SelecionaAlegacao whether OK
' accepted a selection.
Imports ZALVORO.tagPesquisa
Imports JalsaRia.CFunGen
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnAlegacaoWS
Imports System.ServiceModel
Public Class frmListaAlegacao
    ''' <summary>
    ''' Page size sent as quantidade on each list call; a page returned with exactly this many
    ''' records is taken to mean more may follow.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request: reset to 0 on a fresh search and raised by miQtdReg
    ''' after each non-Nothing result, giving 0, 50, 100.
    ''' </summary>
    Private miContinuacao As Integer = 0
    Dim mbOK As Boolean = False
    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Try
            'Monta as opções de menu
            prLista.ItemMenu("btnDetalhes").Visible = True
            prLista.ItemMenu("btnExcluir").Titulo = "Desativar"

            prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "ALEGACAO", "I")
            prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "ALEGACAO", "C")
            prLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "ALEGACAO", "A")
            prLista.ItemMenu("btnExcluir").TemPermissao = goGeral.PossuiPerm("GPN", "ALEGACAO", "DES")

            btnLocalizar(False)
        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            ' A new detail form and an empty record are created on every click; only btnNovo uses
            ' the empty record, while the other cases replace it with the selected item.
            Dim frmAlegacao As New frmAlegacao
            Dim EDAlegacao As New alegacaoED
            Select Case texto
                Case "btnNovo"
                    frmAlegacao.CarregaForm(EDAlegacao, "I")
                    ' After an insert the list is reloaded from offset 0 instead of appending the
                    ' new row, so paging restarts.
                    btnLocalizar(False)
                Case "btnEditar"
                    If prLista.ItemEDSelecionado IsNot Nothing Then
                        EDAlegacao = prLista.ItemEDSelecionado
                        If frmAlegacao.CarregaForm(EDAlegacao, "A") Then
                            prLista.AtualizaElemento(EDAlegacao, prLista.LinhaSelecionada, True)
                            btnLocalizar(False)
                        End If
                    Else
                        goGeral.FunGen.Aviso("Selecione um item na lista.")
                    End If
                Case "btnDetalhes"
                    If prLista.ItemEDSelecionado IsNot Nothing Then
                        EDAlegacao = prLista.ItemEDSelecionado
                        If frmAlegacao.CarregaForm(EDAlegacao, "D") Then
                            prLista.AtualizaElemento(EDAlegacao, prLista.LinhaSelecionada, True)
                            HabilitarBotoes()
                        End If
                    Else
                        goGeral.FunGen.Aviso("Selecione um item na lista.")
                    End If
                Case "btnExcluir"
                    If prLista.ItemEDSelecionado IsNot Nothing Then
                        ' DefaultButton2 makes No the default answer, so pressing Enter does not
                        ' deactivate.
                        If MsgBox("A Alegação será desativada. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                            Dim ClienteWS As New GpnAlegacaoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAlegacao"))
                            Try
                            gSubSetaDadosSessao(ClienteWS)
                            EDAlegacao = prLista.ItemEDSelecionado
                            ' The old flag is kept so the record gets its original value back if
                            ' desativa throws; the exception then reaches TrataErro and the row is
                            ' not refreshed.
                            Dim sIndAtivo As String = EDAlegacao.indAtivo
                            EDAlegacao.indAtivo = "N"
                            Try
                                ClienteWS.desativa(EDAlegacao)
                            Catch
                                EDAlegacao.indAtivo = sIndAtivo
                                Throw
                            End Try
                            Finally
                                CGpnGen.FechaCliente(ClienteWS)
                            End Try

                            ' Writes the record with indAtivo "N" back into the selected row, then
                            ' recomputes the menu from that row's situacao column.
                            prLista.AtualizaElemento(EDAlegacao, prLista.LinhaSelecionada, True)
                            HabilitarBotoes()
                        End If
                    Else
                        goGeral.FunGen.Aviso("Selecione um item na lista.")
                    End If
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub
    Private Sub btnLocalizar(ByVal bMais As Boolean)
        Try
            If Not bMais Then
                prLista.LimpaLista()
                miContinuacao = 0
            End If
            Dim ClienteWS As New GpnAlegacaoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAlegacao"))
            Dim edsAlegacao As alegacaoED()
            Try
            gSubSetaDadosSessao(ClienteWS)

            Dim propriedadesLista As New propriedadesLista
            propriedadesLista.primeiro = miContinuacao
            propriedadesLista.quantidade = miQtdReg

            ' No fields are set on this criteria object before it is sent.
            Dim alegacaoEDFiltro As New alegacaoED

            edsAlegacao = ClienteWS.lista(alegacaoEDFiltro, propriedadesLista)
            Finally
                CGpnGen.FechaCliente(ClienteWS)
            End Try
            ' A Nothing result leaves the offset unchanged and turns off the footer button.
            If edsAlegacao IsNot Nothing Then
                prLista.AddElemento(edsAlegacao, True)
                miContinuacao += miQtdReg
                ' A full page keeps the footer button on and a short one turns it off: 50 results
                ' enable it, 37 disable it. When the total is an exact multiple of 50, the button
                ' stays on and the next request comes back short or empty.
                prLista.BotaoRodapeEnable = (miQtdReg = edsAlegacao.Length)
                HabilitarBotoes()
            Else
                prLista.BotaoRodapeEnable = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            ' Print and the selection-based actions need at least one row in the grid.
            Dim bEnable As Boolean = (prLista.DgvListaNroRegistros > 0)
            prLista.ItemMenu("btnNovo").Enabled = True
            prLista.ItemMenu("btnImprimir").Enabled = bEnable
            ' With no selected item, Detalhes, Editar and Excluir keep whatever enabled state they
            ' had before.
            If prLista.ItemEDSelecionado IsNot Nothing Then
                prLista.ItemMenu("btnDetalhes").Enabled = bEnable
                ' Edit and deactivate need the row's situacao text to equal "Ativo" exactly; the
                ' non-short-circuit And evaluates both sides.
                prLista.ItemMenu("btnEditar").Enabled = (bEnable And (prLista.Item("situacao", prLista.LinhaSelecionada) = "Ativo"))
                prLista.ItemMenu("btnExcluir").Enabled = (bEnable And (prLista.Item("situacao", prLista.LinhaSelecionada) = "Ativo"))
            End If
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        Try
            HabilitarBotoes()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Function SelecionaAlegacao() As alegacaoED
        Try
            prLista.Dialogo = True
            Me.StartPosition = FormStartPosition.CenterScreen
            goGeral.ShowForm(Me, True)
            ' mbOK is read right after ShowForm returns, so the selection is returned only when
            ' the OK handler accepted it.
            If mbOK Then
                Return (prLista.ItemEDSelecionado)
            Else
                Return (Nothing)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
        Try
            ' A negative row index and a row with no item object both count as no selection, and
            ' either one sets bCancelaUnloadAutomatico so the form stays open.
            If prLista.LinhaSelecionada >= 0 Then
                If prLista.ItemEDSelecionado Is Nothing Then
                    goGeral.FunGen.Aviso("Selecione um item da lista.")
                    bCancelaUnloadAutomatico = True
                End If
            Else
                goGeral.FunGen.Aviso("Selecione um item da lista.")
                bCancelaUnloadAutomatico = True
            End If
            ' mbOK becomes true only when neither check cancelled the unload.
            mbOK = Not bCancelaUnloadAutomatico
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
