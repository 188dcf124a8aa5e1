''' <summary>
''' The program started as EVNOZO starts it: mdiPRP shown, logged on by its timer, its modules
''' registered and loaded, and its menus clicked as a user would.
''' </summary>
Public Class ProgramaTests
    Implements IClassFixture(Of Programa)

    Private ReadOnly moPrograma As Programa

    Public Sub New(ByVal oPrograma As Programa)
        moPrograma = oPrograma
    End Sub

    ' The start logs on without any error window, loads the three modules mdiPRP registers and
    ' shows their menus; the menus of modules not installed stay hidden.
    <Fact>
    Public Sub AbreFazOLogonECarregaOsModulos()
        With moPrograma
            Assert.Equal("", .Dialogos)
            Assert.True(.MDI.objSysCOM.Logado)
            Assert.Equal("GID Penalidades [TELTALIX/GPN]", .MDI.Text)
            For Each sModulo As String In {"PRILAREN", "PRAGPNREL", "PRAGPNOFI"}
                Assert.NotNull(.MDI.objPRP.Automodulo.PegaAutoModulo(sModulo))
            Next
            Assert.True(.Item("mnuTabEtapas").Available)
            Assert.True(.Item("mnuRelatoriosGPT").Available)
            Assert.True(.Item("mnuTabSetor").Available)
            Assert.False(.Item("mnuGPDReq").Available)
            Assert.False(.Item("mnuModSCACliente").Available)
        End With
    End Sub

    ' A menu of each module opens that module's window inside the main window.
    <Theory>
    <InlineData("mnuTabEtapas", "PRILAREN.frmListaEtapa")>
    <InlineData("mnuRelatoriosGPT", "PRAGPNREL.frmRelatoriosGPTLista")>
    <InlineData("mnuTabSetor", "PRAGPNOFI.frmListaSetor")>
    Public Sub MenuDoModuloAbreSuaJanela(ByVal sMenu As String, ByVal sJanela As String)
        With moPrograma
            Try
                Assert.Equal("", .Clica(sMenu))
                Assert.Contains(sJanela, .MDI.MdiChildren.Select(Function(f) f.GetType.FullName))
            Finally
                For Each oJanela As Form In .MDI.MdiChildren
                    oJanela.Close()
                Next
            End Try
        End With
    End Sub

    ' Arquivo > Preferências opens the GPN preferences (mdiPRP's own handler).
    <Fact>
    Public Sub PreferenciasAbreAsPreferenciasDoGPN()
        Assert.StartsWith("Preferências|", moPrograma.Clica("mnuPreferenciasToolStripMenuItem"))
    End Sub

    ' Logoff takes the modules' menus away; a new logon registers and loads the modules again and
    ' gives them back.
    <Fact>
    Public Sub LogoffELogonDeNovo()
        With moPrograma
            .Clica("mnuLogonToolStripMenuItem")
            Assert.False(.MDI.objSysCOM.Logado)
            Assert.Null(.Item("mnuGPNTabelas"))

            Assert.Equal("", .Clica("mnuLogonToolStripMenuItem"))
            Assert.True(.MDI.objSysCOM.Logado)
            Assert.True(.Item("mnuTabSetor").Available)
            Assert.True(.Item("mnuTabEtapas").Available)
        End With
    End Sub

End Class
