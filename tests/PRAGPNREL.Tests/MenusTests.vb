Public Class MenusTests

    Private Shared ReadOnly Menus As String() = {"mnuObjAguardaRetorno", "mnuProcEncamLoc", "mnuQuantCondSuspCass", "mnuCondutoresSuspensos",
                                                 "mnuRelatoriosGPT", "mnuRelMedidaAdm", "mnuRecListaCnhsCofre", "mnuConsultaProcessosArquivamento"}

    ' The main window loads PRAGPNREL through the module host; each of its menus is enabled by its
    ' permission. The operator of the settings has every GPN tool, is a Teltalix operator and has
    ' GID/INF-MED/REL (the report of administrative measures); a menu of no module stays off.
    <Fact>
    Public Sub ModuloCarregadoHabilitaOsMenusPelasPermissoes()
        Dim oModulo As JalsaRia.CGeralPRA = Hospedeiro.Modulo
        Assert.IsType(Of PRAGPNREL.Geral)(oModulo)
        For Each sMenu In Menus
            Assert.True(oModulo.HabilitaItem(sMenu), sMenu)
        Next
        Assert.False(oModulo.HabilitaItem("mnuOutroModulo"))
    End Sub

    ' A click on each menu, through the module host, opens its screen.
    <Fact>
    Public Sub CadaMenuAbreSuaTela()
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oTelas As New Dictionary(Of String, String) From {
            {"mnuObjAguardaRetorno", "frmObjAguardaRetornoCorreiosLista"}, {"mnuProcEncamLoc", "frmProcessosEncaminhadosLocalLista"},
            {"mnuQuantCondSuspCass", "frmQuantCondSuspCass"}, {"mnuCondutoresSuspensos", "frmCondutoresSuspensosLista"},
            {"mnuRelatoriosGPT", "frmRelatoriosGPTLista"}, {"mnuRelMedidaAdm", "frmRelatorioMedidaAdm"},
            {"mnuRecListaCnhsCofre", "frmCNHCofreLista"}, {"mnuConsultaProcessosArquivamento", "frmConsultaProcessosArquivamento"}}
        For Each oPar In oTelas
            Dim sDialogos As String = Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu(oPar.Key))
            Assert.Equal("", sDialogos)
            Dim oTela As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = oPar.Value)
            Assert.NotNull(oTela)
            oTela.Close()
        Next
    End Sub

End Class
