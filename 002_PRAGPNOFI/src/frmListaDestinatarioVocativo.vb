' Shows destinatário vocativo records from a web service in a list control and handles the list's
' menu commands. The constructor sets each button's permission from goGeral.PossuiPerm, pairing
' btnNovo, btnDetalhes, btnEditar and btnExcluir with the codes I, C, A and E, and then loads
' active records. The checkbox reloads records with the matching indAtivo filter. Menu clicks open
' frmDestinatarioVocativo in mode I, A or D, or, after confirmation, call exclui and drop the row.
' Each service call opens its own client, sets session data on it and closes it in Finally.
Imports JalsaRia

Public Class frmListaDestinatarioVocativo

    Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        Try
            prListaDestVocativo.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "DEST-VOCATIVO", "I", Nothing)
            prListaDestVocativo.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "DEST-VOCATIVO", "C", Nothing)
            prListaDestVocativo.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "DEST-VOCATIVO", "A", Nothing)
            prListaDestVocativo.ItemMenu("btnExcluir").TemPermissao = goGeral.PossuiPerm("GPN", "DEST-VOCATIVO", "E", Nothing)

            ' A load failure here is caught and reported, so the form is still built.
            Localizar(False)
        Catch ex As System.Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInativos.CheckedChanged
        Try
            ' Only the unchecked path asks Localizar to clear the list before it reloads active
            ' records.
            If chkInativos.Checked Then Localizar(True) Else Localizar(False, True)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a filter object with only indAtivo set ("N" for inactive, "S" for active) and adds the
    ''' returned array to the list. Errors go up to the caller, which reports them through
    ''' TrataErro.
    ''' </summary>
    Private Sub Localizar(ByVal bInativos As Boolean, Optional ByVal bLimpaLista As Boolean = False)
        ' Starts as Nothing so the Finally block has a defined value even if the client
        ' constructor throws.
        Dim oRN As ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient = Nothing
        Dim oED As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
        Dim oEDs As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED()
        Dim ooPropRet As ZALVORO.GpnDestinatarioVocativoWS.propriedadesLista

        Try
            oRN = New ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnDestinatarioVocativo"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oRN)
            oED = New ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
            ooPropRet = New ZALVORO.GpnDestinatarioVocativoWS.propriedadesLista

            If bInativos Then
                oED.indAtivo = "N"
            Else
                oED.indAtivo = "S"
            End If

            If bLimpaLista Then prListaDestVocativo.LimpaLista()

            oEDs = oRN.lista(oED, ooPropRet)

            ' A Nothing result adds no rows, but the button states below are still refreshed.
            If Not oEDs Is Nothing Then prListaDestVocativo.AddElemento(oEDs, True)

            ' With zero rows, details, edit and delete are all disabled, because each of them
            ' reads the selected row's Tag.
            prListaDestVocativo.ItemMenu("btnDetalhes").Enabled = (prListaDestVocativo.ContaItens() > 0)
            prListaDestVocativo.ItemMenu("btnEditar").Enabled = (prListaDestVocativo.ContaItens() > 0)
            prListaDestVocativo.ItemMenu("btnExcluir").Enabled = (prListaDestVocativo.ContaItens() > 0)
        Catch ex As Exception
            Throw ex
        Finally
            ZALVORO.CGpnGen.FechaCliente(oRN)
        End Try
    End Sub

    Private Sub prListaTipoOrgao_HabilitaItensMenuLista() Handles prListaDestVocativo.HabilitaItensMenuLista
        Try
            Dim possuiItens As Boolean = (prListaDestVocativo.ContaItens() > 0)

            ' New and Print follow a different rule from Localizar: New is always enabled, and
            ' Print needs at least one row.
            prListaDestVocativo.ItemMenu("btnNovo").Enabled = True
            prListaDestVocativo.ItemMenu("btnImprimir").Enabled = possuiItens
            prListaDestVocativo.ItemMenu("btnDetalhes").Enabled = possuiItens
            prListaDestVocativo.ItemMenu("btnEditar").Enabled = possuiItens
            prListaDestVocativo.ItemMenu("btnExcluir").Enabled = possuiItens
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prListaTipoOrgao_MenuClick(ByRef texto As String) Handles prListaDestVocativo.MenuClick
        Dim oED As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
        Dim oForm As frmDestinatarioVocativo
        Dim oRN As ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient = Nothing

        Try
            ' The form and an empty record are created for every click, even when the text matches
            ' no case.
            oForm = New frmDestinatarioVocativo
            oED = New ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED

            Select Case texto
                Case "btnNovo"
                    If oForm.CarregaForm(oED, "I") Then prListaDestVocativo.AddElemento(oED, True)
                Case "btnEditar"
                    ' Editing works on the object stored in the first selected row's Tag. If the
                    ' form returns True, that row is refreshed with the same object.
                    oED = prListaDestVocativo.LinhaSelecionada(0).Tag
                    If oForm.CarregaForm(oED, "A") Then prListaDestVocativo.AtualizaElemento(oED, prListaDestVocativo.LinhaSelecionada, True)
                Case "btnDetalhes"
                    oED = prListaDestVocativo.LinhaSelecionada(0).Tag
                    oForm.CarregaForm(oED, "D")
                Case "btnExcluir"
                    If MsgBox("O Destinatário Vocativo será excluído. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        oRN = New ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnDestinatarioVocativo"))
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(oRN)
                        oED = prListaDestVocativo.LinhaSelecionada(0).Tag

                        ' exclui receives the record with indAtivo set to "N". If the call fails,
                        ' the old value is restored, so the row still held in the list keeps its
                        ' state.
                        Dim sIndAtivoAnterior As String = oED.indAtivo
                        oED.indAtivo = "N"
                        Try
                            oRN.exclui(oED)
                        Catch
                            oED.indAtivo = sIndAtivoAnterior
                            Throw
                        End Try

                        ' The row is removed only after exclui returns without error.
                        prListaDestVocativo.RemoveRegistro(prListaDestVocativo.LinhaSelecionada)
                    End If
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ' oRN is still Nothing here unless a delete was confirmed.
            ZALVORO.CGpnGen.FechaCliente(oRN)
        End Try
    End Sub

End Class
