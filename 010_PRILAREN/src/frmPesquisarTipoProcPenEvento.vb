' Search form that lists the events of a chosen penalty process type and opens their parameters.
' The constructor fills the type combo from a web service and applies the user's permission to the
' parameters button, which starts disabled. The locate handler queries the event service for the
' selected type and fills the list. The parameters button is enabled only while the list has rows.
' Changing the combo clears the list again. Each handler opens its own service client and closes
' it in a Finally block.
Option Explicit On
Public Class frmPesquisarTipoProcPenEvento

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Permission is stored separately from Enabled, which is set to False below and turned
            ' on only after a search returns rows.
            PrLista1.ItemMenu("btnParametros").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "LPE", Nothing)

            Dim poServico As ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient
            poServico = New ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            Try
            ZALVORO.CGpnGen.gSubSetaDadosSessao(poServico)

            Dim ed As New ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim poPropCon As New ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
            Dim vTpProc() As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED

            ' An empty filter entity and default list properties are sent; a Nothing result leaves
            ' the combo without items.
            vTpProc = poServico.listaAtivos(ed, poPropCon)

            If Not vTpProc Is Nothing Then
                With prTpProcPenalidade
                    .DisplayMember = "descricao"
                    .AddItem(vTpProc)
                End With
            End If
            PrLista1.ItemMenu("btnParametros").Enabled = False
            Finally
                ' The client is closed even when a call throws; the outer Catch then hands the
                ' exception to TrataErro.
                ZALVORO.CGpnGen.FechaCliente(poServico)
            End Try
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_BotaoLocalizarEnvia() Handles PrLista1.BotaoLocalizarEnvia
        Try
            PrLista1.LimpaLista()

            Dim poServico As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient
            poServico = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidadeEvento"))
            Try
            ZALVORO.CGpnGen.gSubSetaDadosSessao(poServico)

            Dim ed As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED
            Dim poPropCon As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista
            Dim vPE() As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED

            ' A type must be selected; otherwise the user is warned and Exit Sub leaves, still
            ' running the Finally that closes the client.
            If Not prTpProcPenalidade.SelectedItem Is Nothing Then
                ed.codTpProcPenl = prTpProcPenalidade.SelectedItem.codTpProcPenl
                ' The Specified flag marks the numeric code as set so the proxy sends it, and
                ' indAtivo "S" restricts the filter further.
                ed.codTpProcPenlSpecified = True
                ed.indAtivo = "S"
            Else
                goGeral.FunGen.Aviso("Selecione um Tipo Processo Penalidade.", Nothing)
                Exit Sub
            End If

            vPE = poServico.lista(ed, poPropCon)

            If Not vPE Is Nothing Then
                PrLista1.AddElemento(vPE, True)
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado.", Nothing)
            End If
            ' With zero rows the button stays disabled, so parameters are never opened without a
            ' selected row.
            PrLista1.ItemMenu("btnParametros").Enabled = (PrLista1.DgvListaNroRegistros > 0)
            Finally
                ZALVORO.CGpnGen.FechaCliente(poServico)
            End Try
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Dim oListaParam As frmListaParametro

            Select Case texto
                Case "btnParametros"
                    oListaParam = New frmListaParametro
                    ' The selected row's entity is passed to the parameter form.
                    oListaParam.CarregaForm(PrLista1.ItemEDSelecionado)
            End Select
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prTpProcPenalidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prTpProcPenalidade.SelectedIndexChanged
        Try
            ' Rows from the previously chosen type are cleared so they cannot be used with the new
            ' selection.
            PrLista1.LimpaLista()
            PrLista1.ItemMenu("btnParametros").Enabled = False
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
