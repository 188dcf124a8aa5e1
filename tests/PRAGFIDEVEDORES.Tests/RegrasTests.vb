''' <summary>
''' The rules the debtors' jobs rest on: the services' address and binding, the details of a
''' debtor's debts and the check of the number searched.
''' </summary>
Public Class RegrasTests

    ' A value as the lists show money.
    Private Shared Function V(ByVal dValor As Double) As String
        Return Format(dValor, "#,##0.00")
    End Function

    Private Shared Function Chama(ByVal sMetodo As String, ParamArray aArgs() As Object) As Object
        Return GetType(PRAGFIDEVEDORES.Geral).Assembly.GetType("PRAGFIDEVEDORES.Modulo").GetMethod(sMetodo).Invoke(Nothing, aArgs)
    End Function

    ' The base address is the environment's (the session's is development) in the module's
    ' settings; an https address takes transport security, an http one none.
    <Fact>
    Public Sub OEnderecoEASegurancaSeguemAConfiguracaoDoAmbiente()
        Programa.Modulo()
        Try
            Programa.Configuracao("EnderecoServicosDesenvolvimento") = "https://servicos.test:8443/gfi/"
            Assert.Equal("https://servicos.test:8443/gfi/GfiTotalDebitoRNImpl/GfiTotalDebitoRNImplService", CType(Chama("GetEndpointAddress", "GfiTotalDebito"), ServiceModel.EndpointAddress).Uri.ToString)
            Assert.Equal(ServiceModel.BasicHttpSecurityMode.Transport, CType(Chama("GetBind"), ServiceModel.BasicHttpBinding).Security.Mode)
        Finally
            Programa.Servidor()
        End Try
        Assert.Equal(Programa.Servidor.EnderecoBase & "GfiMultaDevedorRNImpl/GfiMultaDevedorRNImplService", CType(Chama("GetEndpointAddress", "GfiMultaDevedor"), ServiceModel.EndpointAddress).Uri.ToString)
        Assert.Equal(ServiceModel.BasicHttpSecurityMode.None, CType(Chama("GetBind"), ServiceModel.BasicHttpBinding).Security.Mode)
    End Sub

    ' Fines of a debtor: CALMETEC's (OTR 211) and the others' are summed apart, prescribed when
    ' their CTN prescription date has passed.
    <Fact>
    Public Sub AsMultasSeSomamPorOtrEPrescricao()
        Programa.Modulo()
        Using oJanela As New PRAGFIDEVEDORES.frmListaDividaMulta
            Assert.Equal("", Programa.FechaDialogos(Sub() oJanela.CarregaForm(#5/31/2024#, 4, 11122233344, "JOSE DA SILVA", 1)))
            Assert.Equal(3, Programa.Controle(Of prLista)(oJanela, "PrLista1").ContaItens)
            ' Its designer formats the counts as money and leaves the values as they are.
            Assert.Equal({"CALMETEC|" & V(1) & "|" & CStr(215.5) & "|" & V(1) & "|" & CStr(100), "OUTROS|" & V(1) & "|" & CStr(85.25) & "|" & V(0) & "|" & CStr(0)},
                         Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "prlMultasTotal"), "otrResponsavel", "quantidadeNPresc", "valorNPresc", "quantidadePresc", "valorPresc"))
        End Using
    End Sub

    ' The fines' summary copied where Excel is not installed: its header and rows reach the
    ' clipboard, with the totals row shown and with it turned off.
    <Fact>
    Public Sub OResumoDasMultasECopiadoSemExcel()
        Programa.Modulo()
        Using oJanela As New PRAGFIDEVEDORES.frmListaDividaMulta
            Assert.Equal("", Programa.FechaDialogos(Sub() oJanela.CarregaForm(#5/31/2024#, 4, 11122233344, "JOSE DA SILVA", 1)))
            Dim oResumo = Programa.Controle(Of prLista)(oJanela, "prlMultasTotal")
            ' The form's own copy of the summary's "Copiar para Excel" item.
            Dim oCopia = GetType(PRAGFIDEVEDORES.frmListaDividaMulta).GetMethod("prlMultasDesvinc_MenuClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each bTotal As Boolean In {True, False}
                If Not bTotal Then oResumo.ItemMenuClick("btnTotalizacao")
                Clipboard.Clear()
                Assert.Equal("", Programa.FechaDialogos(Sub() oCopia.Invoke(oJanela, {"btnCopiarExcel"})))
                Assert.Equal(String.Join(Environment.NewLine, {"Tipo de débito|OTR Responsável|Não prescrita Cobrável (quantidade)|Não prescrita Cobrável (valor)|Prescrita (quantidade)|Prescrita (valor)",
                                                               "4 - MULTAS DESVINCULADAS|CALMETEC|" & V(1) & "|" & CStr(215.5) & "|" & V(1) & "|" & CStr(100),
                                                               "4 - MULTAS DESVINCULADAS|OUTROS|" & V(1) & "|" & CStr(85.25) & "|" & V(0) & "|" & CStr(0), "", ""}),
                             Clipboard.GetText().Replace(vbTab, "|"))
            Next
        End Using
    End Sub

    ' Deposit debts of a debtor: collectable is removal and storage up to 30 days; the debt adds
    ' the 31-90 and over-90 days' storage.
    <Fact>
    Public Sub ODepositoMostraOCobravelEOTotalDevido()
        Programa.Modulo()
        Dim oJanela As PRAGFIDEVEDORES.frmListaDividaDeposito = Nothing
        Assert.Equal("", Programa.FechaDialogos(Sub() oJanela = New PRAGFIDEVEDORES.frmListaDividaDeposito(#5/31/2024#, 1, 11122233344, "JOSE DA SILVA", 1)))
        Using oJanela
            Assert.Equal({"ABC1234|" & FormatCurrency(450, 2) & "|" & FormatCurrency(750, 2)},
                         Programa.Linhas(Programa.Controle(Of prLista)(oJanela, "PrLista1"), "placa", "vlrCobravel", "vlrTotalDevedor"))
        End Using
    End Sub

    ' A search without the number is refused with a warning.
    <Fact>
    Public Sub UmaConsultaSemONumeroNaoEPesquisada()
        Dim oJanela As Form = Programa.ClicaMenu("mnuGfiDvdConsulta")
        Programa.Controle(Of prCombo)(oJanela, "prDocumento").Value = 1
        Programa.Controle(Of prCombo)(oJanela, "cboDoc").Text = ""
        Dim oLista = Programa.Controle(Of prLista)(oJanela, "PrLista1")
        Assert.Contains("Preencha o campo CPF/CNPJ corretamente", Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar")))
        Assert.Equal(0, oLista.ContaItens)
        oJanela.Close()
    End Sub

    ' Maiores devedores: a quantity typed with a point (the box lets a typed point through) is
    ' refused with the range warning, rather than passing the check and failing the search.
    <Fact>
    Public Sub UmaQuantidadeComPontoERecusadaNaValidacao()
        Dim oJanela As Form = Programa.ClicaMenu("mnuGfiDvdMaioresDev")
        Programa.Controle(Of CheckBox)(oJanela, "chkMultas").Checked = True
        ' Each key as typed: the box's KeyPress, then the edit it lets through.
        Dim oCaixa As TextBox = Programa.Controle(Of TextBox)(Programa.Controle(Of prTextBox)(oJanela, "txtQuantDevedores"), "TextBox1")
        For Each c As Char In "20.5"
            Dim e As New KeyPressEventArgs(c)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oCaixa, {e})
            oCaixa.Text &= e.KeyChar
        Next
        Dim oLista = Programa.Controle(Of prLista)(oJanela, "prLista")
        Assert.Contains("Favor informar a quantidade entre 10 e 10000 devedores", Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar")))
        Assert.Equal(0, oLista.ContaItens)
        oJanela.Close()
    End Sub

End Class
