''' <summary>
''' Recursos > Julgamento de Defesa em Lote, judged under the service chosen, and the case search's
''' AIT criterion, which names the issuing body typed.
''' </summary>
Public Class LoteOrgaoTests

    ' DEF-SDD chosen among the allowed defence services (the screen reads its choices on leaving
    ' each combo, as the user moves on): its results and standard texts are offered (DEFERIDO is
    ' its result 1, whose text orders the suspension case archived), and the request inserted is
    ' judged with them.
    <Fact>
    Public Sub DefesasJulgadasNoServicoEscolhido()
        ' The requests' store starts from its seed: the local database is built again.
        IO.File.Delete(IO.Path.Combine(New ComServers.CPaths().RetornaCaminho(ObveTra.GIDpaths.PathBancodeDados, ""), "Dominios.db"))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuGPNJugDefesaEmLote", "frmExecRecursoLote", sDialogos)
            Dim oServico As prCombo = Programa.Controle(Of prCombo)(oTela, "cboServico")
            Dim oResultado As prCombo = Programa.Controle(Of prCombo)(oTela, "prResultado")
            oServico.Focus()
            oServico.SelectedIndex = oServico.IndexOfText("DEFESA PRÉVIA - SUSPENSÃO DO DIREITO DE DIRIGIR")
            oResultado.Focus()
            Application.DoEvents()
            oResultado.SelectedIndex = oResultado.IndexOfText("DEFERIDO")
            Programa.Controle(Of prCombo)(oTela, "prTituloParecer").Focus()
            Dim oNumero As prTextBox = Programa.Controle(Of prTextBox)(oTela, "txtNroReq")
            oNumero.Focus()
            Application.DoEvents()
            oNumero.Text = "202600000011"
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oTela, "btnInserir"))
            Assert.Equal(1, Programa.Controle(Of prLista)(oTela, "prlRequerimentos").ContaItens())
            Dim iLinhas As Integer = Programa.Chamadas().Length

            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oTela, "btnOK"))
            ' Once every request is judged the window closes (the success message is Mono's
            ' MessageBox, which draws its text).
            Assert.True(oTela.IsDisposed, sDialogos)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnEvento.executaOperacao") AndAlso l.Contains("nroIntResultServGpd=1 "))
            Dim oHistorico As Collection = CType(oMDI.AutoModulos, Object).PegaAutoModulo("PRAGPDREQ").LocalizarHistoricos2(202600000011L).lista
            Assert.Equal("EXECUTADO - DEFERIDO: Defesa prévia deferida. Arquive-se o processo de suspensão.", oHistorico(oHistorico.Count).txtHist)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' The AIT tab: the code typed shows its body's name on leaving the field, and the search
    ' sends the code and names the body among its criteria.
    <Fact>
    Public Sub CriterioAITNomeiaOOrgao()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Programa.Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 2
            Application.DoEvents()
            Dim oCodigo As prTextBox = Programa.Primeiro(Of prTextBox)(Programa.Controle(Of Control)(oPesquisa, "prLocalizaOrgao"))
            Dim oSerie As prTextBox = Programa.Controle(Of prTextBox)(oPesquisa, "txtSerieAIT")
            oCodigo.Text = "100"
            oSerie.Text = "A123456789"
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oCodigo.Focus()
                    oSerie.Focus()
                    Application.DoEvents()
                End Sub)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("pesquisaProcessoPenalidade") AndAlso l.Contains("codOatKsit521=100"))
            Assert.Contains("Órgão Autuador: 100 - DETRAN/SP", oLista.BarraCriteriosInfoMsg)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
