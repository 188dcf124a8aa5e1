' Lets the user link infractions to one penalty process type through the PrAssoc dual list, and
' saves the changes through the GpnTipoProcessoPenalidade web service. CarregaForm must run first:
' it stores the type, loads every infraction-to-type association and splits them into two lists.
' The right side shows this type's infractions, and the codes tied to other types are kept for
' later searches. Each Amparo Legal search refills the left side. OK sends the added and removed
' items in one service call.
Imports JalsaRia
Imports ZALVORO

Public Class frmAssociarTpPenInfracao

    Private msFuncao As String = ""
    ''' <summary>
    ''' Set only by CarregaForm and sent unchanged with the OK call, so OK depends on CarregaForm
    ''' having run.
    ''' </summary>
    Private moTipoProcPenED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
    ''' <summary>
    ''' Infractions already linked to some other type. It is built once in CarregaForm and passed to
    ''' every search as the set the search receives.
    ''' </summary>
    Private moLstInfrNaoDispED As List(Of InfracaoED) = New List(Of InfracaoED)
    ''' <summary>
    ''' Infractions already linked to this type. They are used only to build the initial right-hand
    ''' list.
    ''' </summary>
    Private moLstInfrAssocED As List(Of InfracaoED) = New List(Of InfracaoED)
    Private moInfracaoRN As InfracaoRN = New InfracaoRN()

    Public Sub New()
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub CarregaForm(ByVal oTipoProcPenED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
        Dim oGpnTipoProcessoPenalidadeRN As GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient = Nothing
        Dim aoInfrTipPent() As GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        Dim oInfr As GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED

        Try
            moTipoProcPenED = oTipoProcPenED
            prTipoProcPenalidade.Text = moTipoProcPenED.codTpProcPenl & " - " & moTipoProcPenED.descricao
            CGpnGen.goMontaCombo.MontaComboAmparoLegal(prAmparoLegal)

            oGpnTipoProcessoPenalidadeRN = New GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oGpnTipoProcessoPenalidadeRN)
            ' An empty filter record with default list properties is sent, and the reply is split
            ' locally by type code.
            aoInfrTipPent = oGpnTipoProcessoPenalidadeRN.listaInfracoesAssociadas(New GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED, New GpnTipoProcessoPenalidadeWS.propriedadesLista())
            CGpnGen.FechaCliente(oGpnTipoProcessoPenalidadeRN)
            If Not aoInfrTipPent Is Nothing Then
                'Separação das infrações ja associadas ao tipo processo penalidade.
                For Each oInfr In aoInfrTipPent
                    ' With a type code of 5, a record with code 5 goes to the associated list and
                    ' one with code 7 goes to the unavailable list.
                    If oInfr.codTpProcPenl = oTipoProcPenED.codTpProcPenl Then
                        moLstInfrAssocED.Add(New InfracaoED(oInfr.codInfrKsit502))
                    Else
                        moLstInfrNaoDispED.Add(New InfracaoED(oInfr.codInfrKsit502))
                    End If
                Next
                ' The left side is passed as Nothing, so the form opens showing only the current
                ' associations.
                PrAssoc.AddElementos(Nothing, moInfracaoRN.ListaAssociadas(moLstInfrAssocED).ToArray, True, True)
            End If

            goGeral.ShowForm(Me, True)
        Catch ex As Exception
            ' The exception is rethrown wrapped for the caller to handle, whereas the event
            ' handlers below report errors through TrataErro.
            Throw New Exception(ex.Message, ex)
        Finally
            ' Runs even when the service call throws, so the client is closed on every path.
            CGpnGen.FechaCliente(oGpnTipoProcessoPenalidadeRN)
        End Try
    End Sub

    Private Sub prAmparoLegal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prAmparoLegal.SelectedIndexChanged
        Try
            ' Clears the left list whenever the filter changes, so results from an earlier Amparo
            ' Legal are never shown.
            PrAssoc.ListaEsquerda.LimpaLista()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        Try
            If prAmparoLegal.Text <> "" Then

                ' The current right-side items are passed back so they stay on the right while the
                ' left side is refilled.
                Call PrAssoc.AddElementos(moInfracaoRN.ListaDisponiveis(moLstInfrNaoDispED, prAmparoLegal.Text.Trim).ToArray, CType(PrAssoc.ListaDireita.ItemED, List(Of Object)).ToArray, True, True)

                ' A search that leaves the left list empty produces a notice instead of silently
                ' showing nothing.
                If PrAssoc.ListaEsquerda.ContaItens = 0 Then
                    goGeral.FunGen.Aviso("Não há infrações disponíveis para o Amparo Legal informado.", Nothing)
                End If

            Else
                goGeral.FunGen.Aviso("O filtro Amparo Legal deve ser preenchido.", prAmparoLegal)
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim oItemEDAdicionados As List(Of Object)
        Dim oItemEDRemovidos As List(Of Object)
        Dim aoInfrTipPentAdicionados() As GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        Dim aoInfrTipPentRemovidos() As GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED
        Dim oGpnTipoProcessoPenalidadeRN As GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient = Nothing
        Dim ni As Integer
        Try
            oItemEDAdicionados = New List(Of Object)
            oItemEDRemovidos = New List(Of Object)

            'Recupera os itens em tela e os qeu foram excluidos.
            oItemEDAdicionados.AddRange(CType(PrAssoc.ItensAdicionados, List(Of Object)))
            oItemEDRemovidos.AddRange(CType(PrAssoc.ItensRemovidos, List(Of Object)))

            ni = 0
            oGpnTipoProcessoPenalidadeRN = New GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oGpnTipoProcessoPenalidadeRN)

            ' Both arrays start with zero length, so a side with no changes is sent as an empty
            ' array rather than Nothing.
            ReDim aoInfrTipPentAdicionados(-1)
            ReDim aoInfrTipPentRemovidos(-1)
            'Adicionados
            For ni = 0 To oItemEDAdicionados.Count - 1
                ' Each pass grows the array by one while keeping earlier entries. Three added
                ' items fill indices 0 to 2.
                ReDim Preserve aoInfrTipPentAdicionados(ni)
                aoInfrTipPentAdicionados(ni) = New GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED()
                aoInfrTipPentAdicionados(ni).codInfrKsit502 = CType(CType(PrAssoc.ItensAdicionados, List(Of Object)).Item(ni), InfracaoED).Codigo
                ' The Specified flag must be set for the code value to be serialized into the
                ' request.
                aoInfrTipPentAdicionados(ni).codInfrKsit502Specified = True
            Next ni

            'Removidos
            For ni = 0 To oItemEDRemovidos.Count - 1
                ReDim Preserve aoInfrTipPentRemovidos(ni)
                aoInfrTipPentRemovidos(ni) = New GpnTipoProcessoPenalidadeWS.infracaoTipoPenalidadeED()
                aoInfrTipPentRemovidos(ni).codInfrKsit502 = CType(CType(PrAssoc.ItensRemovidos, List(Of Object)).Item(ni), InfracaoED).Codigo
                aoInfrTipPentRemovidos(ni).codInfrKsit502Specified = True
            Next ni

            ' Additions and removals travel together in a single call for the stored type.
            Call oGpnTipoProcessoPenalidadeRN.associaInfracaoTipoPenalidade(moTipoProcPenED, aoInfrTipPentAdicionados, aoInfrTipPentRemovidos)
            goGeral.FunGen.Aviso("Infrações associadas com sucesso.", Nothing)
            ' The form closes only after the call succeeds. On an error it stays open with the
            ' user's changes.
            Me.Close()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(oGpnTipoProcessoPenalidadeRN)
        End Try
    End Sub

End Class
