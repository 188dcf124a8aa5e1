''' <summary>
''' The driver search: Condutor > Condutor shows the driver found with the consultation's buttons
''' and his cases; as a picker, Cancelar chooses no driver.
''' </summary>
Public Class ConsultaCondutorTests

    ' Condutor > Condutor is the driver consultation: the driver found is shown with its buttons,
    ' each one within the panel, and Relação Processos opens the case search listing his cases,
    ' with its items in Ações.
    <Fact>
    Public Sub CondutorConsultadoComSeusBotoesEProcessos()
        Programa.CarregaCondutor()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuCondutor", "frmPesquisaCondutor", sDialogos)
            sDialogos &= Programa.FechaDialogos(Sub() Programa.LocalizaCondutor(oPesquisa, "Cpf", "11122233344"))
            Dim oConsulta As Control = Programa.Controle(Of Control)(oPesquisa, "btnRelacaoProcessos").Parent
            For Each sBotao As String In {"btnRelacaoProcessos", "btnRelacaoCumprimento", "btnImpedimento", "btnHistorico", "btnOficio", "btnObservacao", "btnImprimir"}
                Dim oBotao As Button = Programa.Controle(Of Button)(oConsulta, sBotao)
                Assert.True(oBotao.Visible AndAlso oBotao.Bottom <= oConsulta.Height, sBotao)
            Next

            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oConsulta, "btnRelacaoProcessos"))
            Assert.True(oMDI.MdiChildren.Any(Function(f) f.GetType.Name = "frmPesquisaPenalidade"), sDialogos)
            Dim oProcessos As prLista = Programa.Controle(Of prLista)(oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmPesquisaPenalidade"), "prLista")
            Assert.Equal({"1001/2024"}, Programa.Linhas(oProcessos, "CodProcessoPenalidade"))
            ' The list, made before its window is given to the main window, holds Ações.
            Application.RaiseIdle(EventArgs.Empty)
            Assert.True(oMDI.MainMenuStrip.Items.Find("mnuAcoes", True).Single().Enabled)
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' TELTALIX > Manutenção > Cumprimento Condutor: Cancelar in the search, after a driver was
    ' found, chooses none, so his list does not open.
    <Fact>
    Public Sub CancelarNaoEscolheCondutor()
        Programa.CarregaCondutor()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            sDialogos = Programa.FechaDialogos(
                Sub() CType(oMDI.AutoModulos, Object).ClickMenu("mnuManutCumprimentoCondutor"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmPesquisaCondutor" Then Return False
                    Programa.LocalizaCondutor(oJanela, "Cpf", "11122233344")
                    Programa.ClicaDepois(Programa.Controle(Of prLista)(oJanela, "PrLista1"), "btnCancelar")
                    Return True
                End Function)
            Assert.Contains(Programa.Chamadas(), Function(l) l.Contains("pesquisaIndividuoHABRest: returned 1 record"))
            Assert.DoesNotContain(oMDI.MdiChildren, Function(f) f.GetType.Name = "frmListaCumprimentoPena")
            Assert.True(Not sDialogos.Contains("cumprimento"), sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Informações Pessoais asks for the driver's name: a name of blanks is refused, and no search is
    ' sent.
    <Fact>
    Public Sub NomeEmBrancoRecusado()
        Programa.CarregaCondutor()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuCondutor", "frmPesquisaCondutor", sDialogos)
            Programa.Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 2
            Programa.Controle(Of prCombo)(oPesquisa, "prNomeCondutor").Text = "   "
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim sBusca As String = Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of prLista)(oPesquisa, "PrLista1"), "btnLocalizar"))
            Assert.True(sBusca.Contains("Nome deve ser informado."), sBusca)
            Assert.DoesNotContain(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnCondutor."))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
