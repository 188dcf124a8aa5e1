Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The judgment of a case's defence from the case search: its GPD request is judged through the
''' requests module PRAGPDREQ (installed beside the program, see ComServers.settings.xml), and the
''' penalty system runs the judgment's event on the case.
''' </summary>
Public Class JulgamentoTests

    ' The defence of case 1001 (DEF-SDD), awaiting judgment in the requests module's seed.
    Private Const NroDefesa As Long = 202600000011

    ' Julgamento > Executar (MenuClick) on the case opens the judgment screen for its request; OK
    ' judges it (executed, the result and opinion in its history), the back end gets the
    ' judgment's event for the case, and the case's row is read again.
    <Fact>
    Public Sub DefesaJulgadaDaPesquisa()
        ' The requests' store starts from its seed: the local database is built again.
        IO.File.Delete(IO.Path.Combine(New ComServers.CPaths().RetornaCaminho(ObveTra.GIDpaths.PathBancodeDados, ""), "Dominios.db"))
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
            Dim oCaso As pesquisaProcessoED = Dados.Processo()
            oCaso.nroRequerimentoGpd = NroDefesa
            oCaso.nroRequerimentoGpdSpecified = True
            oCaso.tipoServicoGpd = "DEF-SDD"
            oLista.AddElemento(oCaso, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim iLinhas As Integer = Programa.Chamadas().Length

            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnExecutarJulg"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmExecRecurso" Then Return False
                    Dim oResultado As prCombo = Programa.Controle(Of prCombo)(oJanela, "prResultado")
                    oResultado.SelectedIndex = oResultado.IndexOfText("INDEFERIDO")
                    Programa.Controle(Of ZALVORO.prTextoOBS)(oJanela, "txtParecer").Text = "Defesa sem provas novas."
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Recurso executado com sucesso."), sDialogos)

            Dim oRequerimentos As Object = CType(oMDI.AutoModulos, Object).PegaAutoModulo("PRAGPDREQ")
            Assert.Equal("EXECUTADO", CreateObject("PRGPDLIB.CGpdGen").BuscaSituacao(oRequerimentos.ConsultaSimples(NroDefesa).codSituacao))
            Dim oHistorico As Collection = oRequerimentos.LocalizarHistoricos2(NroDefesa).lista
            Assert.Equal("EXECUTADO - INDEFERIDO: Defesa sem provas novas.", oHistorico(oHistorico.Count).txtHist)

            Dim asChamadas As String() = Programa.Chamadas(iLinhas)
            Dim iEvento As Integer = Array.FindIndex(asChamadas, Function(l) l.Contains("GpnEvento.executaOperacao") AndAlso l.Contains("codProcesso=1001") AndAlso l.Contains("kept its julgamentoED"))
            Assert.True(iEvento >= 0, String.Join(vbNewLine, asChamadas))
            Assert.Contains(asChamadas.Skip(iEvento), Function(l) l.Contains("GpnProcessoPenalidade.pesquisaProcessoPenalidade") AndAlso l.Contains("codProcessoPenalidade=1001"))
            ' The row now holds the case as the back end gives it after the judgment.
            Assert.NotSame(oCaso, oLista.ItemED(0))
            Assert.Equal(Dados.CodProcesso, CType(oLista.ItemED(0), pesquisaProcessoED).codProcessoPenalidade)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
