Public Class MenusTests

    ' The host loads FENROREL through the module host; each TEM menu is enabled by its permission.
    ' The operator of the settings holds the SIT and SCA ones of the five (the history types are free).
    <Fact>
    Public Sub ModuloCarregadoHabilitaOsMenusPelasPermissoes()
        Dim oModulo As JalsaRia.CGeralPRA = Hospedeiro.Modulo
        Assert.IsType(Of FENROREL.Geral)(oModulo)
        For Each sMenu In {"mnuTEMAutoAnalise", "mnuTEMEquipamentos", "mnuTEMTaloes", "mnuTEMTiposTalao", "mnuTEMRelConflitoSessao", "mnuTEMTiposHistorico"}
            Assert.True(oModulo.HabilitaItem(sMenu), sMenu)
        Next
    End Sub

    ' A click on each menu, through the module host, opens its screen.
    <Fact>
    Public Sub CadaMenuAbreSuaTela()
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oTelas As New Dictionary(Of String, String) From {
            {"mnuTEMAutoAnalise", "FrmLoteAITSelecao"}, {"mnuTEMEquipamentos", "FrmLocalizarEquiptoTEM"},
            {"mnuTEMTaloes", "FrmTaloes"}, {"mnuTEMTiposTalao", "FrmLocalizarTipoTalao"},
            {"mnuTEMTiposHistorico", "FrmLocalizarTipoHistorico"}, {"mnuTEMRelConflitoSessao", "FrmRelConflitosAIT"}}
        For Each oPar In oTelas
            Dim sDialogos As String = Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu(oPar.Key))
            Assert.True(sDialogos = "", oPar.Key & ": " & sDialogos)
            Dim oTela As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = oPar.Value)
            Assert.NotNull(oTela)
            oTela.Close()
        Next
    End Sub

End Class
