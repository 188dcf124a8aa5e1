''' <summary>
''' The criteria of the TEM searches: the choice of a criterion shows its fields, and a device is
''' picked in the device search to search ticket books by it.
''' </summary>
Public Class CriteriosTests

    ''' <summary>
    ''' Returns the screen a TEM menu opens through the module host. The forms open before the click
    ''' are subtracted from those open after it, and Single fails the test unless exactly one new
    ''' form appeared. The click itself must raise no dialog.
    ''' </summary>
    Private Shared Function AbreTela(ByVal sMenu As String) As Form
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu(sMenu)))
        Return Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
    End Function

    <Fact>
    Public Sub TaloesPorSerieMostramOsCamposDaSerie()
        Using oTela = AbreTela("mnuTEMTaloes")
            Dim oCriterio = Hospedeiro.Controle(Of JalsaRia.prCombo)(oTela, "prCriterio")
            ' Value 2 must show the series frame and hide the device one. Going back to 1 checks
            ' that the switch works in both directions, not just from the screen's starting state.
            oCriterio.Value = 2
            Assert.True(Hospedeiro.Controle(Of Control)(oTela, "fraSerie").Visible)
            Assert.False(Hospedeiro.Controle(Of Control)(oTela, "fraEquipto").Visible)
            oCriterio.Value = 1
            Assert.False(Hospedeiro.Controle(Of Control)(oTela, "fraSerie").Visible)
            Assert.True(Hospedeiro.Controle(Of Control)(oTela, "fraEquipto").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LotesPorCriterioMostramSeuPainel()
        Using oTela = AbreTela("mnuTEMAutoAnalise")
            Dim oCriterio = Hospedeiro.Controle(Of JalsaRia.prCombo)(oTela, "cboCriterio")
            Dim asPaineis = {"pnlEquipto", "pnlAutoInfr", "pnlPlacaVeic", "pnlLote"}
            ' The panels are listed in criterion order, so criterion 3, for example, expects
            ' asPaineis(2), pnlPlacaVeic. Single also fails when two panels or none are visible.
            For iCriterio As Integer = 1 To 4
                oCriterio.Value = iCriterio
                Assert.Equal(asPaineis(iCriterio - 1), asPaineis.Single(Function(p) Hospedeiro.Controle(Of Control)(oTela, p).Visible))
            Next
        End Using
    End Sub

    ' The device search opened from the ticket books' criterion: a device listed, chosen and OK
    ' fills the criterion, and the search finds the device's book.
    <Fact>
    Public Sub TaloesDoEquipamentoEscolhido()
        Using oTela = AbreTela("mnuTEMTaloes")
            Hospedeiro.Controle(Of JalsaRia.prCombo)(oTela, "prCriterio").Value = 1
            Dim oEquipto = Hospedeiro.Controle(Of FENROREL.PrLocalizaEquipto)(oTela, "prEquipto")
            Dim sOK As String = Nothing
            Dim sDialogos = Hospedeiro.FechaDialogos(
                Sub() Hospedeiro.Clica(oEquipto, "cmdLocalizar"),
                Function(oBusca)
                    ' Only the device search window is handled here; any other window gets False.
                    If TypeOf oBusca IsNot FENROREL.FrmLocalizarEquiptoTEM Then Return False
                    Dim oEquiptos = Hospedeiro.Controle(Of JalsaRia.prLista)(oBusca, "dtgEquiptos")
                    Hospedeiro.Clica(oEquiptos, "btnLocalizar")
                    oEquiptos.SelecionarLinha(0)
                    ' The close button's text is read while the window is still open, and it is
                    ' checked to be OK after the call returns.
                    sOK = Hospedeiro.Controle(Of Button)(oEquiptos, "btnFechar").Text
                    Hospedeiro.ClicaDepois(oEquiptos, "btnFechar")
                    Return True
                End Function)
            Assert.DoesNotContain("Erro", sDialogos)
            Assert.Equal("OK", sOK)
            ' The locator now holds code 10, the device of the chosen row.
            Assert.Equal(10, oEquipto.Codigo)
            Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
            sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(100, CType(oLista.ItemED(0), FENROREL.SitTalonarioWS.talaoED).nroIntTalao)
        End Using
    End Sub

End Class
