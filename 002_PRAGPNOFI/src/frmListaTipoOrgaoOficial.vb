''' <summary>
''' Lists official organ types from a web service and lets the user create, view, edit or delete
''' them through the list control's menu. The constructor sets each button's permission from the
''' "GPN"/"TIPO-ORGAO" codes and then loads the active records. The inactive checkbox reloads the
''' list through Localizar, and menu clicks open frmTipoOrgaoOficial in mode "I", "A" or "D", or
''' delete the selected record. Each web service call builds its own client, sets the session data
''' on it and closes it in a Finally block.
''' </summary>
Public Class frmListaTipoOrgaoOficial

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try

            'seta permissões de segurança
            prListaTipoOrgao.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-ORGAO", "I", Nothing)
            prListaTipoOrgao.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-ORGAO", "C", Nothing)
            prListaTipoOrgao.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-ORGAO", "A", Nothing)
            prListaTipoOrgao.ItemMenu("btnExcluir").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-ORGAO", "E", Nothing)


            ' The first load asks only for active records ("S") and does not clear the list first.
            Localizar(False, False)

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkInativos.CheckedChanged

        Try
            ' Checking the box adds the inactive records to the active ones already shown, because
            ' the list is not cleared; unchecking clears the list and reloads only the active
            ' ones.
            If chkInativos.Checked Then
                Localizar(True, False)
            Else
                Localizar(False, True)
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' bInativos picks the indAtivo filter sent to the service ("N" or "S"), and bLimpaLista
    ''' decides whether current rows are dropped first. Errors go back to the caller, which reports
    ''' them.
    ''' </summary>
    Private Sub Localizar(ByVal bInativos As Boolean, Optional ByVal bLimpaLista As Boolean = False)

        Dim oGpnTipoOrgaoOficialCL As ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient = Nothing

        Try

            ' Deixa em uma variavel local, dá um ganho de performance, pois evita consulta ao WS toda vez
            oGpnTipoOrgaoOficialCL = New ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoOrgaoOficial"))
            ' The session data must be on the client before lista is called.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnTipoOrgaoOficialCL)

            Dim oTipoOrgaoOficial As New ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED, olista() As ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED, oPropLista As New ZALVORO.GpnTipoOrgaoOficialWS.propriedadesLista

            If bInativos Then
                oTipoOrgaoOficial.indAtivo = "N"
            Else
                oTipoOrgaoOficial.indAtivo = "S"
            End If

            If bLimpaLista Then
                prListaTipoOrgao.LimpaLista()
            End If

            olista = oGpnTipoOrgaoOficialCL.lista(oTipoOrgaoOficial, oPropLista)

            ' A Nothing result adds no rows, but the buttons below are still refreshed from the
            ' current row count.
            If Not olista Is Nothing Then
                prListaTipoOrgao.AddElemento(olista, True)
            End If

            prListaTipoOrgao.ItemMenu("btnDetalhes").Enabled = prListaTipoOrgao.ContaItens > 0
            prListaTipoOrgao.ItemMenu("btnEditar").Enabled = prListaTipoOrgao.ContaItens > 0
            prListaTipoOrgao.ItemMenu("btnExcluir").Enabled = prListaTipoOrgao.ContaItens > 0

        Catch ex As Exception
            Throw ex
        Finally
            ZALVORO.CGpnGen.FechaCliente(oGpnTipoOrgaoOficialCL)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike Localizar, this always enables btnNovo and also switches btnImprimir with the row
    ''' count.
    ''' </summary>
    Private Sub prListaTipoOrgao_HabilitaItensMenuLista() Handles prListaTipoOrgao.HabilitaItensMenuLista

        Try

            Dim bAtivo As Boolean = prListaTipoOrgao.ContaItens > 0
            prListaTipoOrgao.ItemMenu("btnNovo").Enabled = True
            prListaTipoOrgao.ItemMenu("btnImprimir").Enabled = bAtivo
            prListaTipoOrgao.ItemMenu("btnDetalhes").Enabled = bAtivo
            prListaTipoOrgao.ItemMenu("btnEditar").Enabled = bAtivo
            prListaTipoOrgao.ItemMenu("btnExcluir").Enabled = bAtivo

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' texto is the name of the clicked menu item, the same keys passed to ItemMenu.
    ''' </summary>
    Private Sub prListaTipoOrgao_MenuClick(ByRef texto As String) Handles prListaTipoOrgao.MenuClick

        Try

            ' A new form and an empty record are created on every click, even for delete, where
            ' the form is not used.
            Dim frm As New ZALVORO.frmTipoOrgaoOficial, oAux As New ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED

            Select Case texto
                Case "btnNovo"

                    ' When CarregaForm returns True, the same object that was passed in is added,
                    ' so any values the form set on it appear in the new row.
                    If frm.CarregaForm(oAux, "I") Then
                        prListaTipoOrgao.AddElemento(oAux, True)
                    End If

                Case "btnEditar"

                    ' The record is the Tag of the first selected row. It is edited in place, and
                    ' that row is then refreshed.
                    oAux = prListaTipoOrgao.LinhaSelecionada(0).Tag

                    If frm.CarregaForm(oAux, "A") Then
                        prListaTipoOrgao.AtualizaElemento(oAux, prListaTipoOrgao.LinhaSelecionada, True)
                    End If

                Case "btnDetalhes"
                    oAux = prListaTipoOrgao.LinhaSelecionada(0).Tag
                    frm.CarregaForm(oAux, "D")

                Case "btnExcluir"

                    ' DefaultButton2 makes "No" the default answer.
                    If MsgBox("O Tipo Órgão será excluído. Confirma?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        Dim oDataSrv As New ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoOrgaoOficial"))
                        Try
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(oDataSrv)

                        oAux = prListaTipoOrgao.LinhaSelecionada(0).Tag

                        Dim sIndAtivoAnterior As String = oAux.indAtivo
                        ' Deletion sends the record with indAtivo set to "N". If exclui fails, the
                        ' old value is restored so the row's object keeps its previous state, and
                        ' the error reaches the outer handler.
                        oAux.indAtivo = "N"
                        Try
                            oDataSrv.exclui(oAux)
                        Catch
                            oAux.indAtivo = sIndAtivoAnterior
                            Throw
                        End Try

                        ' The row is removed only after exclui succeeds.
                        prListaTipoOrgao.RemoveRegistro(prListaTipoOrgao.LinhaSelecionada)
                        Finally
                            ZALVORO.CGpnGen.FechaCliente(oDataSrv)
                        End Try
                    End If

            End Select

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub

End Class
