' Lists external document types fetched from a web service and drives New, Edit, Deactivate and
' Print menu items from user permissions and the selected row. The constructor opens a service
' client, loads every row with an empty filter and sets the initial menu state. The menu handler
' dispatches on the clicked item's name and keeps the list in sync with what the detail form or
' the service returns. The constructor and the menu handler each build their own client and close
' it in Finally.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports JalsaRia.CFunGen
Public Class frmListaTipoDocExterno

    Public Sub New()

        ' Esta chamada é necessária para o Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim svc As GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient = Nothing
        ' svc is declared before Try so that the Finally block can still reach it when
        ' construction or the call fails.
        Try
            svc = New GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient(GetBind(), _
                    GetEndpointAddress("GpnTipoDocumentoExterno"))
            gSubSetaDadosSessao(svc)
            Dim objED As New GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
            Dim ListaED As New GpnTipoDocumentoExternoWS.propriedadesLista
            ' An empty entity and empty list properties are sent as the filter, and the result is
            ' either an array or Nothing.
            Dim rows() As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED = svc.lista(objED, ListaED)
            If Not rows Is Nothing Then
                ' With rows present, Edit and Deactivate follow the "A" and "DES" permission
                ' codes, while Print is always enabled.
                PrLista1.AddElemento(rows, True)
                PrLista1.ItemMenu("btnEditar").Enabled = PossuiPerm("GPN", "TIPO-DOC-EXT", "A")
                PrLista1.ItemMenu("btnDesativar").Enabled = PossuiPerm("GPN", "TIPO-DOC-EXT", "DES")
                PrLista1.ItemMenu("btnImprimir").Enabled = True
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
                PrLista1.ItemMenu("btnEditar").Enabled = False
                PrLista1.ItemMenu("btnDesativar").Enabled = False
                PrLista1.ItemMenu("btnImprimir").Enabled = False
            End If
            ' New depends only on the "I" permission, whether or not any rows came back.
            PrLista1.ItemMenu("btnNovo").Enabled = PossuiPerm("GPN", "TIPO-DOC-EXT", "I")
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(svc)
        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Dim svc As GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient = Nothing
        Try
            Select Case texto
                Case "btnNovo"
                    Dim frm As New frmTipoDocExterno
                    ' The list is appended to only when the detail form returns an entity; a
                    ' Nothing result leaves it unchanged.
                    Dim tipoDocEd As GpnTipoDocumentoExternoWS.tipoDocumentoExternoED = frm.CarregaForm(Nothing)
                    If Not tipoDocEd Is Nothing Then
                        PrLista1.AddElemento(tipoDocEd, True)
                    End If
                Case "btnEditar"
                    If Not PrLista1.ItemEDSelecionado Is Nothing Then
                        Dim frm As New frmTipoDocExterno
                        Dim tipoDocEd As GpnTipoDocumentoExternoWS.tipoDocumentoExternoED = _
                                                frm.CarregaForm(PrLista1.ItemEDSelecionado)
                        ' The entity returned by the form replaces the selected row in place.
                        PrLista1.AtualizaElemento(tipoDocEd, PrLista1.LinhaSelecionada, True)
                    End If
                Case "btnDesativar"
                    If Not PrLista1.ItemEDSelecionado Is Nothing Then
                        ' The client is opened before the confirmation prompt, so Finally closes
                        ' it even when the user answers No.
                        svc = New GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient(GetBind(), _
                            GetEndpointAddress("GpnTipoDocumentoExterno"))
                        gSubSetaDadosSessao(svc)

                        Dim res = MsgBox("O tipo de documento externo será desativado. Confirma?", MsgBoxStyle.YesNo)
                        If res = MsgBoxResult.Yes Then
                            Dim tipoDocEd As GpnTipoDocumentoExternoWS.tipoDocumentoExternoED = _
                                svc.desativa(PrLista1.ItemEDSelecionado)
                            goGeral.FunGen.Aviso("Tipo de documento externo desativado com sucesso!", Nothing)
                            PrLista1.AtualizaElemento(tipoDocEd, PrLista1.LinhaSelecionada, True)
                        End If
                    End If
            End Select
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(svc)
        End Try
    End Sub

    Private Sub PrLista1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles PrLista1.SelectionChanged
        Try
            If Not PrLista1.ItemEDSelecionado Is Nothing Then
                ' Edit and Deactivate are allowed only when the row's indAtivo is "S". A row with
                ' "N" disables both even with permission. VB's And evaluates both sides, so
                ' PossuiPerm is called either way.
                PrLista1.ItemMenu("btnEditar").Enabled = (PrLista1.ItemEDSelecionado.indAtivo = "S" _
                                    And PossuiPerm("GPN", "TIPO-DOC-EXT", "A"))
                PrLista1.ItemMenu("btnDesativar").Enabled = (PrLista1.ItemEDSelecionado.indAtivo = "S" _
                                     And PossuiPerm("GPN", "TIPO-DOC-EXT", "DES"))
            Else
                ' With no selection, only Edit and Deactivate are disabled; New and Print keep
                ' their state.
                PrLista1.ItemMenu("btnEditar").Enabled = False
                PrLista1.ItemMenu("btnDesativar").Enabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
