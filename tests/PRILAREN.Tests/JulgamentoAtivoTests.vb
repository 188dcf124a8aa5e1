Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The judgment's actions of the case search act on the case's active judgment, the latest one
''' stored, and its Detalhes show a judgment with no result (a Revelia) read-only.
''' </summary>
Public Class JulgamentoAtivoTests

    ' Case 1006 holds two judgments, 1007 none.
    Private Shared Sub CarregaRegistros()
        ' Programa.Servidor() is called before Registros.Carrega, so the records below are loaded
        ' for the server this test uses.
        Programa.Servidor()
        ' Case 1006 has judgments 4 and 5, stored in that order; the active one is the later,
        ' number 5. No record names case 1007, so it starts with no judgment.
        SoapServices.Registros.Carrega(Dados.Com("JulgamentoAtivo",
            <servico nome="GpnJulgamento">
                <julgamentoED><codProcessoPenalidade>1006</codProcessoPenalidade><codigoResultado>1</codigoResultado><nroIntJulgamento>4</nroIntJulgamento><parecer>PRIMEIRO</parecer></julgamentoED>
                <julgamentoED><codProcessoPenalidade>1006</codProcessoPenalidade><codigoResultado>2</codigoResultado><nroIntJulgamento>5</nroIntJulgamento><parecer>SEGUNDO</parecer></julgamentoED>
            </servico>))
    End Sub

    ' The search's list with the case lCodigo selected.
    Private Shared Function ListaComProcesso(ByVal oPesquisa As Form, ByVal lCodigo As Long) As prLista
        Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
        Dim oProcesso As pesquisaProcessoED = Dados.Processo()
        oProcesso.codProcessoPenalidade = lCodigo
        ' Clearing the list first makes the one case added here row 0, which is the row selected
        ' next.
        oLista.LimpaLista()
        oLista.AddElemento(oProcesso, True)
        oLista.SelecionarLinha(0)
        ' Lets the selection's event handling run before the caller opens a menu item on the row.
        Application.DoEvents()
        Return oLista
    End Function

    ' Confirma Deferimento confirms the second judgment of case 1006, which Detalhes shows; Revelia
    ' on case 1007 makes its judgment, with no result, which Detalhes shows read-only.
    <Fact>
    Public Sub AcoesDoJulgamentoNoJulgamentoAtivo()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = ListaComProcesso(oPesquisa, 1006)
            Dim oSim As Func(Of Form, Boolean) =
                Function(j)
                    ' The "&" accelerator marker is removed before comparing, so a button labelled
                    ' "&Yes" or "&Sim" matches in either language.
                    Dim oBotao As Button = j.Controls.OfType(Of Button)().FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                    If oBotao Is Nothing Then Return False
                    ' The click is posted with BeginInvoke rather than made inside the callback,
                    ' so it runs after the callback has returned True.
                    j.BeginInvoke(New Action(AddressOf oBotao.PerformClick))
                    Return True
                End Function
            ' The call count is taken before the action, so the assertion below looks only at
            ' calls made from this point on.
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnConfDefer"), oSim)
            ' Judgment 5, not 4, must be the one replaced, which shows the action picked the
            ' latest stored judgment.
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnJulgamento.confirmaDeferimento: replaced") AndAlso l.Contains("nroIntJulgamento=5"))

            ' These are set by the callback only when the case's panel opens; the assertions read
            ' them afterwards.
            Dim sResultado As String = Nothing
            Dim bSomenteLeitura As Boolean
            Dim oDetalhes As Func(Of Form, Boolean) =
                Function(j)
                    ' Any other window returns False, so only the panel's fields are read.
                    If j.GetType.Name <> "frmPainelProcesso" Then Return False
                    Dim oResultado As prCombo = Programa.Controle(Of prCombo)(j, "prResultado")
                    sResultado = oResultado.Text
                    bSomenteLeitura = oResultado.ReadOnly
                    j.BeginInvoke(New Action(AddressOf j.Close))
                    Return True
                End Function
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhesJulg"), oDetalhes)
            Assert.Equal("DEFERIDO", sResultado)

            ' The list is rebuilt with case 1007, which has no judgment in the loaded records.
            oLista = ListaComProcesso(oPesquisa, 1007)
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnReveliaJulg"), oSim)
            ' Reset so the "DEFERIDO" left from the first panel cannot pass for the second panel's
            ' reading.
            sResultado = Nothing
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhesJulg"), oDetalhes)
            Assert.DoesNotContain("Valor informado", sDialogos)
            Assert.Equal("", sResultado)
            Assert.True(bSomenteLeitura)
        Finally
            ' Loading Dados.Arquivo() puts back the records that Dados.Arquivo() supplies, so
            ' tests that run later do not see this test's two judgments.
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
