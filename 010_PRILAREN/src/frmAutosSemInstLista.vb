' Loads the list of records without installation from the GpnAutoInfrSemInst service when the form
' is built, and lets the user add, view or edit them through frmAutosSemInst. The constructor
' opens a service client, lists the records, fills prLstAutoInfr and sets menu permissions, then
' closes the client. Menu clicks open the detail form and write its returned record back into the
' list.
Imports JalsaRia.CFunGen

Public Class frmAutosSemInstLista
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim objRN As ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImplClient = Nothing
        Try
            objRN = New ZALVORO.GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImplClient(ZALVORO.CGpnGen.GetBind(), _
                                                                         ZALVORO.CGpnGen.GetEndpointAddress("GpnAutoInfrSemInst"))
            ' Session data is put on the client before the listing call is made.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(objRN)

            ' A new, unfilled record is sent, so the listing is not narrowed by any field set
            ' here.
            Dim objED As New ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED
            ' The service lists by the record alone (listaAutoInfrSemInst).
            Dim itens() As ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED = objRN.listaAutoInfrSemInst(objED)

            ' When the service returns Nothing the list stays empty, and the item counts below
            ' then disable Detalhes and Editar.
            If itens IsNot Nothing Then
                prLstAutoInfr.AddElemento(itens, True)
            End If

            ' Verifica o direito do usuário de Incluir delegando para o controle
            prLstAutoInfr.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "AUTO-INST", "I", Nothing)

            ' Verifica o direito do usuário de Consultar delegando para o controle
            prLstAutoInfr.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "AUTO-INST", "C", Nothing)

            ' Verifica o direito do usuário de Alterar delegando para o controle
            prLstAutoInfr.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "AUTO-INST", "A", Nothing)

            ' Both actions need a row to act on, so they stay disabled while the list is empty;
            ' this is separate from the TemPermissao rights above.
            prLstAutoInfr.ItemMenu("btnDetalhes").Enabled = prLstAutoInfr.ContaItens() > 0
            prLstAutoInfr.ItemMenu("btnEditar").Enabled = prLstAutoInfr.ContaItens() > 0

        Catch objException As Exception
            TrataErro(objException)
        Finally
            ' Runs after success or error; objRN is still Nothing if the client constructor threw.
            ZALVORO.CGpnGen.FechaCliente(objRN)
        End Try
    End Sub

    Private Sub prLstAutoInfr_MenuClick(ByRef texto As String) Handles prLstAutoInfr.MenuClick
        Try
            Dim frmAutoSemInst As New frmAutosSemInst

            Select Case texto
                Case "btnNovo"
                    ' The second argument of CarregaForm is the mode: "I" here, "D" for details,
                    ' "A" for edit.
                    Dim objED As ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED = CType(frmAutoSemInst.CarregaForm(New ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED, "I"), ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED)

                    ' When the form returns Nothing the list is left as it was. Adding the first
                    ' record takes the count from 0 to 1, which enables both buttons.
                    If objED IsNot Nothing Then
                        prLstAutoInfr.AddElemento(objED, True)
                        prLstAutoInfr.ItemMenu("btnDetalhes").Enabled = prLstAutoInfr.ContaItens() > 0
                        prLstAutoInfr.ItemMenu("btnEditar").Enabled = prLstAutoInfr.ContaItens() > 0
                    End If

                Case "btnDetalhes"
                    ' The returned record is not used, so viewing details never changes the list.
                    Dim objED As ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED = CType(frmAutoSemInst.CarregaForm(CType(prLstAutoInfr.ItemEDSelecionado, ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED), "D"), ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED)

                Case "btnEditar"
                    Dim objED As ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED = CType(frmAutoSemInst.CarregaForm(CType(prLstAutoInfr.ItemEDSelecionado, ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED), "A"), ZALVORO.GpnAutoInfrSemInstWS.autoInfrSemInstED)

                    If objED IsNot Nothing Then
                        ' Replaces the record in the selected row instead of appending a new one.
                        prLstAutoInfr.AtualizaElemento(objED, prLstAutoInfr.LinhaSelecionada(), True)
                    End If

            End Select
        Catch objException As Exception
            ' Errors from the form or the list go to TrataErro and are not rethrown.
            TrataErro(objException)
        End Try
    End Sub

End Class
