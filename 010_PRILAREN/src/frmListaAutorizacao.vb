' Lists authorization records from the GpnAutorizacao web service and lets the user add, edit,
' view or cancel them through the menu buttons of the prListaAutorizacao list. The constructor
' sets each button's permission, fetches the records and fills the list. The
' HabilitaItensMenuLista handler then limits the buttons to when the list has rows. MenuClick
' opens frmAutorizacao in mode "I", "A" or "D" and writes any returned record back into the list,
' while cancelling sends an update that clears the validity deadline and then reloads the record.
Imports System.ServiceModel
Imports JalsaRia
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnAutorizacaoWS

Public Class frmListaAutorizacao

    Private Sub prListaAutorizacao_HabilitaItensMenuLista() Handles prListaAutorizacao.HabilitaItensMenuLista

        Try

            ' Details needs at least one row, while Edit and Cancel also need the "A" permission;
            ' since And does not short-circuit, PossuiPerm is called even on an empty list.
            prListaAutorizacao.ItemMenu("btnDetalhes").Enabled = prListaAutorizacao.ContaItens > 0
            prListaAutorizacao.ItemMenu("btnEditar").TemPermissao = prListaAutorizacao.ContaItens > 0 And goGeral.PossuiPerm("GPN", "REC-AUT", "A", Nothing)
            prListaAutorizacao.ItemMenu("btnCancelar").TemPermissao = prListaAutorizacao.ContaItens > 0 And goGeral.PossuiPerm("GPN", "REC-AUT", "A", Nothing)

        Catch ex As Exception
            ' Errors are reported here instead of escaping the event handler.
            CFunGen.TrataErro(ex)

        End Try

    End Sub

    Private Sub prListaAutorizacao_MenuClick(ByRef texto As String) Handles prListaAutorizacao.MenuClick

        Dim frmAutorizacao As frmAutorizacao
        Dim eAutorizacao As autorizacaoED

        Try

            Select Case texto
                Case "btnNovo"
                    frmAutorizacao = New frmAutorizacao
                    ' A Nothing result leaves the list untouched; otherwise the new record is
                    ' appended.
                    eAutorizacao = frmAutorizacao.CarregaForm(Nothing, "I")
                    If Not eAutorizacao Is Nothing Then
                        prListaAutorizacao.AddElemento(eAutorizacao, True)
                    End If

                Case "btnEditar"

                    frmAutorizacao = New frmAutorizacao
                    eAutorizacao = frmAutorizacao.CarregaForm(prListaAutorizacao.ItemEDSelecionado, "A")
                    If Not eAutorizacao Is Nothing Then
                        ' The edited record replaces the row that was selected when the button was
                        ' clicked.
                        prListaAutorizacao.AtualizaElemento(eAutorizacao, prListaAutorizacao.LinhaSelecionada, False)
                    End If

                Case "btnDetalhes"
                    frmAutorizacao = New frmAutorizacao
                    ' Detail mode is view-only, so its return value is ignored.
                    frmAutorizacao.CarregaForm(prListaAutorizacao.ItemEDSelecionado, "D")

                Case "btnCancelar"
                    ' DefaultButton2 makes "No" the default, so pressing Enter does not cancel.
                    If MsgBox("Confirma o cancelamento do registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        Cancelar()
                    End If

            End Select


        Catch ex As Exception
            CFunGen.TrataErro(ex)

        End Try


    End Sub

    Private Sub Cancelar()
        Dim eAutorizacao As autorizacaoED
        Dim oRN As GpnAutorizacaoRNImplClient

        Try


            oRN = New GpnAutorizacaoRNImplClient(GetBind, GetEndpointAddress("GpnAutorizacao"))
            gSubSetaDadosSessao(oRN)
            eAutorizacao = New autorizacaoED

            ' This replaces the object created on the line above, so the selected item itself is
            ' what gets changed.
            eAutorizacao = prListaAutorizacao.ItemEDSelecionado

            Dim dPrazoAnt As Date = eAutorizacao.dthPrazoValidade
            Dim bPrazoSpecifiedAnt As Boolean = eAutorizacao.dthPrazoValidadeSpecified
            ' Cancelling is sent as an update with the deadline set to Nothing, and the Specified
            ' flag is set to True so that the field is included in the request.
            eAutorizacao.dthPrazoValidade = Nothing
            eAutorizacao.dthPrazoValidadeSpecified = True
            Try
                oRN.altera(eAutorizacao)
            Catch
                ' If altera fails, the old deadline and flag are restored so the selected item is
                ' not left looking cancelled, and the error is rethrown to the outer handler.
                eAutorizacao.dthPrazoValidade = dPrazoAnt
                eAutorizacao.dthPrazoValidadeSpecified = bPrazoSpecifiedAnt
                Throw
            End Try

            goGeral.FunGen.Aviso("Registro cancelado com sucesso", Nothing)

            ' The record is reloaded so the row shows what the service stored.
            eAutorizacao = oRN.consultaSimples(eAutorizacao)

            prListaAutorizacao.AtualizaElemento(eAutorizacao, prListaAutorizacao.LinhaSelecionada, False)

        Catch ex As Exception
            CFunGen.TrataErro(ex)

        Finally
            ' The client is closed whether or not the cancel succeeded.
            FechaCliente(oRN)

        End Try


    End Sub

    Public Sub New()

        Dim paramConsulta As propriedadesLista
        Dim paramObjeto As autorizacaoED
        Dim parametroPaginacao() As autorizacaoED
        Dim oRN As GpnAutorizacaoRNImplClient

        InitializeComponent()

        Try

            oRN = New GpnAutorizacaoRNImplClient(GetBind, GetEndpointAddress("GpnAutorizacao"))
            gSubSetaDadosSessao(oRN)

            paramObjeto = New autorizacaoED

            prListaAutorizacao.SetTrataBD(goTrataBD)

            ' Permissions are fixed here, and HabilitaItensMenuLista later narrows Edit and Cancel
            ' by row count.
            prListaAutorizacao.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "REC-AUT", "I", Nothing)
            prListaAutorizacao.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "REC-AUT", "C", Nothing)
            prListaAutorizacao.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "REC-AUT", "A", Nothing)
            prListaAutorizacao.ItemMenu("btnCancelar").TemPermissao = goGeral.PossuiPerm("GPN", "REC-AUT", "A", Nothing)

            ' An empty autorizacaoED is passed as the filter, and the returned array may be
            ' Nothing.
            parametroPaginacao = oRN.lista(paramObjeto, paramConsulta)
            If parametroPaginacao IsNot Nothing Then
                For Each paramObjeto In parametroPaginacao
                    If paramObjeto.dthPrazoValidade.Year = 1 Then
                        paramObjeto.dthPrazoValidade = Nothing
                    End If
                    prListaAutorizacao.AddElemento(paramObjeto, True)
                Next
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)

        Finally
            FechaCliente(oRN)

        End Try

    End Sub


End Class
