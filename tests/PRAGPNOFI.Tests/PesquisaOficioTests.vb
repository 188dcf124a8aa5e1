Imports ZALVORO

''' <summary>
''' Ofício → Ofício: the search of letters by their criteria.
''' </summary>
Public Class PesquisaOficioTests

    ' Runs the search of the letters' window with the code typed as the user types it.
    Private Shared Function Localiza(ByVal oMDI As Programa.MDI, ByVal sCodigo As String, ByRef oLista As prLista) As String
        oMDI.AutoModulos.ClickMenu("mnuOficio")
        Application.DoEvents()
        Dim oJanela As Form = oMDI.ActiveMdiChild
        Programa.Controle(Of prTextBox)(oJanela, "prCodOficio").Text = sCodigo
        oLista = Programa.Controle(Of prLista)(oJanela, "prPesqOficio")
        Dim oBotao As Button = Programa.Controle(Of Button)(oLista, "btnLocalizar")
        Return Programa.FechaDialogos(Sub() oBotao.PerformClick())
    End Function

    ' The letter 00001-2024 of the back end's data is found by its code and listed with its
    ' body's and driver's names.
    <Fact>
    Public Sub OficioLocalizadoPeloCodigo()
        Dim sDialogos As String = "", oLista As prLista = Nothing
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            sDialogos = Localiza(oMDI, "00001-2024", oLista)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens())
            Dim oOficio As GpnOficioWS.oficioED = oLista.ItemED(0)
            Assert.Equal(1, oOficio.seqOficio)
            Assert.Equal(2024, oOficio.anoOficio)
            Assert.Equal("JOSE DA SILVA", oLista("condutor", 0))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A search with no criterion asks for one and does not reach the service.
    <Fact>
    Public Sub PesquisaSemCriterioNaoConsultaOServico()
        Dim sDialogos As String = "", oLista As prLista = Nothing
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Localiza(oMDI, "", oLista)
            Assert.Contains("Preencha ao menos um campo de pesquisa", sDialogos)
            Assert.DoesNotContain(Programa.Chamadas(iLog), Function(l) l.Contains("GpnOficio.localizar"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
