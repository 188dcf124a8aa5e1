''' <summary>
''' The main window's Ações menu after a maximized window with a list is closed.
''' </summary>
Public Class JanelaFechadaTests

    ' A case's history, maximized, puts its list's items in Ações; once the window is closed, Ações
    ' holds none of them, and offers the case search's again.
    <Fact>
    Public Sub AcoesNaoGuardaItensDaJanelaFechada()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oLista.ItemMenuClick("btnHistorico")
                    Application.DoEvents()
                End Sub)
            Dim oHistorico As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmHistoricoPenalidade")
            oHistorico.WindowState = FormWindowState.Maximized
            oHistorico.Refresh()
            Application.DoEvents()
            Dim oAcoes As ToolStripMenuItem = CType(oMDI.MainMenuStrip.Items.Find("mnuAcoes", True).Single(), ToolStripMenuItem)
            Dim Itens As Func(Of ToolStripItem()) =
                Function()
                    oAcoes.ShowDropDown()
                    Application.DoEvents()
                    Dim aItens As ToolStripItem() = oAcoes.DropDownItems.Cast(Of ToolStripItem).ToArray()
                    oAcoes.HideDropDown()
                    Application.DoEvents()
                    Return aItens
                End Function
            Dim aDoHistorico As ToolStripItem() = Itens()
            Assert.NotEmpty(aDoHistorico)

            oHistorico.Close()
            Application.DoEvents()
            Dim aDepois As ToolStripItem() = Itens()
            Assert.Empty(aDepois.Intersect(aDoHistorico))
            Assert.True(oAcoes.Enabled)
            Assert.Contains(aDepois, Function(i) i.Text = "Histórico...")
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
