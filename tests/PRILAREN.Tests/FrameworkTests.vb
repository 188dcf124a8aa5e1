Imports ZALVORO

''' <summary>
''' JalsaRia's framework under the module's screens: the main window's Ações menu, a date typed on
''' a screen that stores it, and the driver search's window.
''' </summary>
Public Class FrameworkTests

    ' With a case selected in the search, the main window's Ações menu holds the case's actions
    ' (CTrataMenu moves the list's menu into it); an action chosen there runs, and the items go
    ' back to the list's menu, each on a strip again.
    <Fact>
    Public Sub AcoesDoProcessoNoMenuAcoes()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    CType(oMDI.AutoModulos, Object).ClickMenu("mnuProcessoPenalidade")
                    Application.DoEvents()
                End Sub)
            Dim oPesquisa As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmPesquisaPenalidade")
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()

            Dim oAcoes As ToolStripMenuItem = CType(oMDI.MainMenuStrip.Items.Find("mnuAcoes", True).Single(), ToolStripMenuItem)
            Assert.True(oAcoes.Enabled)
            oAcoes.ShowDropDown()
            Application.DoEvents()
            Dim aNomes As String() = oAcoes.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Name).ToArray()
            Assert.Contains("btnHistorico", aNomes)
            Assert.Contains("btnJulgamento", aNomes)
            Assert.True(oAcoes.DropDownItems("btnHistorico").Enabled)

            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oAcoes.DropDownItems("btnHistorico").PerformClick()
                    Application.DoEvents()
                End Sub)
            Assert.True(oMDI.MdiChildren.Any(Function(f) f.GetType.Name = "frmHistoricoPenalidade"), sDialogos)
            Assert.Equal(0, oAcoes.DropDownItems.Count)
            Dim oHistorico As ToolStripMenuItem = oLista.ItemMenu("btnHistorico").oControle
            Assert.IsAssignableFrom(Of ContextMenuStrip)(oHistorico.Owner)
            Assert.Same(oHistorico.Owner, oHistorico.GetCurrentParent())
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Tabelas > Autorização, Novo: a deadline typed dd/MM/yyyy (5 June) is stored as typed, neither
    ' refused nor read month first.
    <Fact>
    Public Sub DataDigitadaGravadaComoDiaMesAno()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    CType(oMDI.AutoModulos, Object).ClickMenu("mnuAutorizacao")
                    Application.DoEvents()
                End Sub)
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmListaAutorizacao"))
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmAutorizacao" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prCodProcesso").Text = "1002"
                    Programa.Controle(Of prCombo)(oJanela, "prTpAutorizacao").SelectedIndex = 0
                    Programa.Controle(Of prDataHora)(oJanela, "prPrazoValidade").Text = "05/06/2026"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Registro incluído com sucesso"), sDialogos)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnAutorizacao.inclui: stored") AndAlso l.Contains("dthPrazoValidade=2026-06-05T00:00:00"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' TELTALIX > Manutenção > Cumprimento Condutor opens the driver search as a dialog at its
    ' designed size, with the list's Localizar inside the window.
    <Fact>
    Public Sub PesquisaCondutorAbreComTamanhoUtil()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTamanho As Drawing.Size
            Dim bLocalizarVisivel As Boolean
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    CType(oMDI.AutoModulos, Object).ClickMenu("mnuManutCumprimentoCondutor")
                    Application.DoEvents()
                End Sub,
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmPesquisaCondutor" Then Return False
                    oTamanho = oJanela.ClientSize
                    Dim oLocalizar As Button = Programa.Controle(Of Button)(oJanela, "btnLocalizar")
                    bLocalizarVisivel = oJanela.ClientRectangle.Contains(oJanela.RectangleToClient(oLocalizar.RectangleToScreen(oLocalizar.ClientRectangle)))
                    Return False
                End Function)
            Assert.True(oTamanho.Width >= 698 AndAlso oTamanho.Height >= 521, oTamanho.ToString & " " & sDialogos)
            Assert.True(bLocalizarVisivel, sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
