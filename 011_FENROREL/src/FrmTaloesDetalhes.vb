''' <summary>
''' Shows one talao, fetched by its internal number, and the autos it holds, which the user can
''' filter by status and open in further detail views. CarregaForm stores the number, queries the
''' service, fills the screen through MontaTela and only then shows the form. LocalizaAutos reuses
''' the stored number each time the grid's search button fires. The status of the selected row
''' decides which of the two menu items are enabled, and a click opens either FrmAutoDetalhes or a
''' call on goSitInf.
''' </summary>
Public Class FrmTaloesDetalhes

#Region "Variaveis"

    ''' <summary>
    ''' Created once in the constructor and shared by the consultaTalao and listaAuto calls.
    ''' </summary>
    Private mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
    ''' <summary>
    ''' Set by CarregaForm and read by LocalizaAutos, so a search sends whatever talao was last
    ''' loaded.
    ''' </summary>
    Private mlNroIntTalao As Long

#End Region

    Public Sub New()

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        mTalonarioRN = CType(Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)

    End Sub

#Region "Metodos Publicos"

    Public Sub CarregaForm(ByVal nroIntTalao As Long)

        Try
            mlNroIntTalao = nroIntTalao

            Dim talao As New SitTalonarioWS.talaoED
            With talao
                .nroIntTalao = mlNroIntTalao
                ' Without the Specified flag the SOAP proxy leaves this value-typed field out of
                ' the request.
                .nroIntTalaoSpecified = True
            End With

            Dim lTalonarioED As SitTalonarioWS.talaoED = mTalonarioRN.consultaTalao(talao)

            ' Filling the screen before ShowForm means the form appears already populated.
            MontaTela(lTalonarioED)

            JalsaRia.CFunGen.ShowForm(Me, False)

        Catch ex As Exception
            ' Rethrows with the same message and keeps the original as the inner exception,
            ' leaving display to the caller.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub MontaTela(ByVal talaoED As SitTalonarioWS.talaoED)

        Try
            prSerieIni.Text = talaoED.nroSerieIni
            prSerieFim.Text = talaoED.nroSerieFim

            ' Rebuilding the combo on each load resets the filter to "Todas".
            MontaComboSituacoes()

            dtgLista.LimpaLista()
            ' The first grid contents come unfiltered from the talao's own listaAutos, not from
            ' listaAuto.
            dtgLista.AddElemento(talaoED.listaAutos, True)
            With dtgLista
                .ItemMenu("mnuPRLObjDetalhesTEM").SetaPermissao( _
                    New JalsaRia.CPermTrans("SIT", _
                                              "TEM-TAL-AIT-CS", "C"))
                .ItemMenu("mnuPRLObjDetalhesSIT").SetaPermissao( _
                    New JalsaRia.CPermTrans("SIT", _
                                              "AIF-CON-CS", ""))
            End With

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


#End Region

#Region "Metodos Privados"

    Private Sub dtgLista_BotaoLocalizarEnvia() _
            Handles dtgLista.BotaoLocalizarEnvia

        LocalizaAutos()

    End Sub

    Private Sub dtgLista_HabilitaItensMenuLista() Handles dtgLista.HabilitaItensMenuLista
        Try
            If dtgLista.ItemEDSelecionado IsNot Nothing Then
                Dim lAutoED As SitTalonarioWS.autoED = dtgLista.ItemEDSelecionado
                ' Status 1 or 2 disables both items, 3 enables only TEM, and 4 or 5 enable both.
                ' Any other value, such as 9, matches no case and leaves the items as they were.
                Select Case lAutoED.indSituacao
                    Case 1, 2
                        dtgLista.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = False
                        dtgLista.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = False
                    Case 3
                        dtgLista.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = True
                        dtgLista.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = False
                    Case 4, 5
                        dtgLista.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = True
                        dtgLista.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = True
                End Select
            Else
                dtgLista.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = False
                dtgLista.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = False
            End If
        Catch ex As Exception
            ' This is an event handler, so errors are reported through TrataErro instead of being
            ' rethrown.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgLista_ItemMenuClicado(ByRef sToolName As String) Handles dtgLista.MenuClick
        Dim lAutoED As SitTalonarioWS.autoED = dtgLista.ItemEDSelecionado
        Select Case sToolName
            Case "mnuPRLObjDetalhesTEM"
                Dim lAutoDet As New FrmAutoDetalhes(CInt(lAutoED.nroIntAuto))
                JalsaRia.CFunGen.ShowForm(lAutoDet, False)
            Case "mnuPRLObjDetalhesSIT"
                goSitInf.CarregaAutoDetalhes(lAutoED.codOat.ToString, lAutoED.nsuAinfr.ToString, True)
        End Select
    End Sub

    Private Sub MontaComboSituacoes()
        prSituacao.Clear()
        ' The text after "|" is the item's value. "Todas" uses 0 so that LocalizaAutos applies no
        ' status filter.
        prSituacao.AddItem("Todas|0", -1)
        prSituacao.AddItem("Gerado|1", -1)
        prSituacao.AddItem("Distribuído|2", -1)
        prSituacao.AddItem("Lavrado|3", -1)
        prSituacao.AddItem("Incluído|4", -1)
        prSituacao.AddItem("Anulado|5", -1)
        prSituacao.AddItem("Cancelado|9", -1)
        prSituacao.SelectedIndex = 0
    End Sub

    Private Sub LocalizaAutos()

        Try

            Dim autoPesqED As New SitTalonarioWS.autoPesqED
            With autoPesqED
                .tpLista = 4
                .tpListaSpecified = True
                .nroIntTalao = mlNroIntTalao
                .nroIntTalaoSpecified = True
                ' Choosing "Lavrado" gives Value 3, which is sent as indSituacao. Choosing "Todas"
                ' gives 0 and leaves the field unsent, so autos of every status come back.
                If prSituacao.Value > 0 Then
                    .indSituacao = prSituacao.Value
                    .indSituacaoSpecified = True
                End If
            End With

            Dim autoPesqEDRetorno As SitTalonarioWS.autoPesqED = mTalonarioRN.listaAuto(autoPesqED)

            ' When the service returns no list, the grid keeps its current rows and the user only
            ' gets a notice.
            If autoPesqEDRetorno.lista IsNot Nothing Then
                dtgLista.LimpaLista()
                dtgLista.AddElemento(autoPesqEDRetorno.lista, True)
            Else
                FunGen.Aviso("Nenhum auto encontrado.", Nothing)
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prSituacao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prSituacao.SelectedIndexChanged
        ' Clears the grid so rows from the previous filter aren't shown under the new status until
        ' the next search.
        dtgLista.LimpaLista()
    End Sub

#End Region

End Class
