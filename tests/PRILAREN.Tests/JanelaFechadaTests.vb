''' <summary>
''' The main window's Ações menu after a window with a list is closed, and after a switch. Under
''' Mono a list's window may get its Activated or Deactivate late, or not at all, after a close or
''' a switch; the tests raise such late events as Mono does.
''' </summary>
Public Class JanelaFechadaTests

    ' A case's history, maximized, puts its list's items in Ações; once the window is closed, Ações
    ' holds none of them, and offers the case search's again. So it does after a history restored
    ' is closed, also when the case search gets a late Deactivate.
    <Fact>
    Public Sub AcoesNaoGuardaItensDaJanelaFechada()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            Dim oAcoes As ToolStripMenuItem = Acoes(oMDI)
            For Each eEstado As FormWindowState In {FormWindowState.Maximized, FormWindowState.Normal}
                sDialogos &= Programa.FechaDialogos(
                    Sub()
                        oLista.ItemMenuClick("btnHistorico")
                        Application.DoEvents()
                    End Sub)
                Dim oHistorico As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmHistoricoPenalidade")
                oHistorico.WindowState = eEstado
                oHistorico.Refresh()
                Application.DoEvents()
                Dim aDoHistorico As ToolStripItem() = Itens(oAcoes)
                Assert.NotEmpty(aDoHistorico)

                oHistorico.Close()
                Application.DoEvents()
                If eEstado = FormWindowState.Normal Then Atrasado(oPesquisa, "Deactivate")
                Dim aDepois As ToolStripItem() = Itens(oAcoes)
                Assert.Empty(aDepois.Intersect(aDoHistorico))
                Assert.True(oAcoes.Enabled, eEstado.ToString())
                Assert.Contains(aDepois, Function(i) i.Text = "Notificação Pessoal")
            Next
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' After a maximized window is closed, the window brought forward (as Janela does) holds Ações,
    ' enabled, whatever late events the other list gets, and its items act on it: Histórico...
    ' opens the history of the case selected.
    <Fact>
    Public Sub AcoesSegueAJanelaTrazidaDepoisDeFechar()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            Dim oTipos As Form = Programa.AbreTela(oMDI, "mnuTabTipoProcessoPenalidade", "frmListaTipoPenalidade", sDialogos)
            Dim oEtapas As Form = Programa.AbreTela(oMDI, "mnuTabEtapas", "frmListaEtapa", sDialogos)
            oEtapas.WindowState = FormWindowState.Maximized
            Application.DoEvents()
            oEtapas.Close()
            Application.DoEvents()
            Dim oAcoes As ToolStripMenuItem = Acoes(oMDI)
            For Each oJanela As Form In {oTipos, oPesquisa}
                oJanela.Activate()
                Application.DoEvents()
                Dim oOutra As Form = If(oJanela Is oTipos, oPesquisa, oTipos)
                Atrasado(oOutra, "Activated")
                Atrasado(oOutra, "Deactivate")
                Assert.True(oAcoes.Enabled, oJanela.Name)
                Dim aItens As ToolStripItem() = Itens(oAcoes)
                Assert.Equal(oJanela Is oTipos, aItens.Any(Function(i) i.Text = "Associar Infração"))
                Assert.Equal(oJanela Is oPesquisa, aItens.Any(Function(i) i.Text = "Notificação Pessoal"))
            Next

            oAcoes.ShowDropDown()
            Application.DoEvents()
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oAcoes.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = "Histórico...").PerformClick()
                    Application.DoEvents()
                End Sub)
            oAcoes.HideDropDown()
            Assert.Contains(oMDI.MdiChildren, Function(f) f.GetType.Name = "frmHistoricoPenalidade")
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    Private Shared Function Acoes(ByVal oMDI As Programa.MDI) As ToolStripMenuItem
        Return CType(oMDI.MainMenuStrip.Items.Find("mnuAcoes", True).Single(), ToolStripMenuItem)
    End Function

    ' The items Ações shows when opened.
    Private Shared Function Itens(ByVal oAcoes As ToolStripMenuItem) As ToolStripItem()
        oAcoes.ShowDropDown()
        Application.DoEvents()
        Dim aItens As ToolStripItem() = oAcoes.DropDownItems.Cast(Of ToolStripItem).ToArray()
        oAcoes.HideDropDown()
        Application.DoEvents()
        Return aItens
    End Function

    ' The window's event sEvento (Activated, Deactivate) raised late, and then the program idle.
    Private Shared Sub Atrasado(ByVal oJanela As Form, ByVal sEvento As String)
        GetType(Form).GetMethod("On" & sEvento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oJanela, {EventArgs.Empty})
        Application.DoEvents()
        Application.RaiseIdle(EventArgs.Empty)
    End Sub

End Class
