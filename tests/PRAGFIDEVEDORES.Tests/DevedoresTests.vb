''' <summary>
''' The jobs of the debtors' module, each clicked through the module host as its main window does,
''' on the records the SOAP stand-in holds (DadosDevedores.xml).
''' </summary>
Public Class DevedoresTests

    ' A value as the lists show money.
    Private Shared Function V(ByVal dValor As Double) As String
        Return Format(dValor, "#,##0.00")
    End Function

    ' Resumo: each total goes to the tab of its kind of debt, the fines are summed by OTR, and the
    ' Total tab has a row per kind of debt with its collectable part and its whole debt.
    <Fact>
    Public Sub ResumoMostraOsTotaisDeCadaTipoDeDebito()
        Dim oJanela As Form = Nothing
        Assert.Equal("", Programa.FechaDialogos(Sub() oJanela = Programa.ClicaMenu("mnuGfiDvdResumo")))
        Assert.IsType(Of PRAGFIDEVEDORES.frmListaTotalCalmetec)(oJanela)

        Assert.Equal({"2|" & V(300) & "|" & V(500) & "|" & V(650)}, Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlDeposito"), "qtdRemocao", "vlrRemocao", "totalCobravel", "totalDiariasValor"))
        Assert.Equal({"CALMETEC|3", "PREFEITURA|1"}, Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlMultasDesvinc"), "otrResponsavel", "qtdMultaNaoPrescrita"))
        Assert.Equal({"CALMETEC|2"}, Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlMultasRpv"), "otrResponsavel", "qtdMultaNaoPrescrita"))
        Assert.Equal({"Total CALMETEC||5|" & V(650.5) & "|1|" & V(100), "Total PREFEITURA||1|" & V(85.25) & "|0|" & V(0)},
                     Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlMultasTotal"), "tpDebito", "otrResponsavel", "qtdMultaNaoPrescrita", "vlrMultaNaoPrescrita", "qtdMultaPrescrita", "vlrMultaPrescrita"))
        Assert.Equal({"1|" & V(900)}, Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlLeilao"), "qtdLeilaoVeiculo", "vlrLeilaoTotalDebito"))
        ' Deposit (1), fines (4 and 5), auction (6): collectable quantity and value, then the debt.
        Assert.Equal({"2|" & V(500) & "|2|" & V(650), "4|" & V(535.75) & "|5|" & V(635.75), "2|" & V(200) & "|2|" & V(200), "1|" & V(470) & "|1|" & V(900)},
                     Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlTotal"), "qtdeCobravel", "valorCobravel", "Quantidade", "Valor"))
        oJanela.Close()
    End Sub

    ' Consulta: the debts of one CPF, by its number typed and Localizar.
    <Fact>
    Public Sub ConsultaMostraODevedorEOsDebitosDeUmCpf()
        Dim oJanela As Form = Programa.ClicaMenu("mnuGfiDvdConsulta")
        Programa.Controle(Of prCombo)(oJanela, "prDocumento").Value = 1
        Programa.Controle(Of prCombo)(oJanela, "cboDoc").Text = "11122233344"
        Dim oLista = Programa.Controle(Of prLista)(oJanela, "PrLista1")
        Assert.Equal("", Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar")))

        Assert.Equal("JOSE DA SILVA", Programa.Controle(Of prTextBox)(oJanela, "txtNome").Text)
        Assert.Equal(2, oLista.ContaItens)
        Assert.Contains("JOSE DA SILVA", oLista.BarraCriteriosInfoMsg)
        oJanela.Close()
    End Sub

    ' Maiores devedores: the debtors of the combination chosen, numbered, with their document
    ' formatted by its length.
    <Fact>
    Public Sub MaioresDevedoresListaOsDevedoresDaCombinacaoEscolhida()
        Dim oJanela As Form = Programa.ClicaMenu("mnuGfiDvdMaioresDev")
        Programa.Controle(Of CheckBox)(oJanela, "chkMultas").Checked = True
        Programa.Controle(Of prTextBox)(oJanela, "txtQuantDevedores").Text = "10"
        Dim oLista = Programa.Controle(Of prLista)(oJanela, "prLista")
        Assert.Equal("", Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar")))

        Assert.Equal({"1|12.345.678/0001-90|TRANSPORTES EXEMPLO LTDA", "2|111.222.333-44|JOSE DA SILVA"}, Programa.Linhas(oLista, "ordem", "documento", "nome"))
        oJanela.Close()
    End Sub

End Class
