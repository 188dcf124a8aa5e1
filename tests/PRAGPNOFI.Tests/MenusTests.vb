Public Class MenusTests

    ' After logon the module host has loaded PRAGPNOFI, and each of mdiPRP's five menu items
    ' opens its screen in the main window.
    <Fact>
    Public Sub CadaMenuAbreSuaTela()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Assert.IsType(Of PRAGPNOFI.Geral)(Programa.Modulo(oMDI))
            Dim aMenus = {"mnuOficio", "mnuDestinatarioVocativo", "mnuOrgaoOficial", "mnuTabSetor", "mnuTabTpOrgaoOficial"}
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    For Each sMenu As String In aMenus
                        oMDI.AutoModulos.ClickMenu(sMenu)
                        Application.DoEvents()
                    Next
                End Sub)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal({"frmPesquisaOficio", "frmListaDestinatarioVocativo", "frmListaOrgaoOficial", "frmListaSetor", "frmListaTipoOrgaoOficial"},
                         oMDI.MdiChildren.Select(Function(f) f.GetType.Name).ToArray())
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
