' The tests share CGpnGen's module and ZALVORO's settings: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CGpnGenTests

    <Fact>
    Public Sub UmClienteFeitoPeloCGpnGenIncluiListaEConsultaNoEnderecoQueAConfiguracaoDa()
        ' Environment 2 is pointed at the stub. Using stops the stub when the test ends.
        Using oServidor = ModuloTeste.IniciaServicos(2)
            Dim oWS As New GpnSetorWS.GpnSetorRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnSetor"))
            ' Session data is attached to the client before any call is made.
            CGpnGen.gSubSetaDadosSessao(oWS)

            Dim oSetor = oWS.inclui(New GpnSetorWS.setorED With {.descricao = "ARQUIVO GERAL", .indAtivo = "S"})
            ' The server assigns the setor number, so it must come back positive.
            Assert.True(oSetor.nroIntSetor > 0)
            Dim aSetores = oWS.lista(New GpnSetorWS.setorED With {.descricao = "ARQUIVO GERAL"}, New GpnSetorWS.propriedadesLista)
            Assert.Equal(oSetor.nroIntSetor, aSetores.Single.nroIntSetor)
            ' nroIntSetorSpecified must be True, or the serializer leaves the number out of the
            ' request.
            Dim oConsulta = oWS.consultaSimples(New GpnSetorWS.setorED With {.nroIntSetor = oSetor.nroIntSetor, .nroIntSetorSpecified = True})
            Assert.Equal("ARQUIVO GERAL", oConsulta.descricao)
        End Using
    End Sub

    <Fact>
    Public Sub OEnderecoEASegurancaDaLigacaoSeguemAConfiguracaoDoAmbiente()
        ModuloTeste.Ativa(1)
        ModuloTeste.DefineEndereco(1, "https://servicos.test:8443/gpn/")
        ' The service name expands to Name+RNImpl/Name+RNImplService under the base address,
        ' whether given as an enum value or a string.
        Assert.Equal("https://servicos.test:8443/gpn/GpnOficioRNImpl/GpnOficioRNImplService", CGpnGen.GetEndpointAddress(CGpnGen.e_servico.GpnOficio).Uri.ToString)
        ' An https base address gives Transport security; the http one below gives None.
        Assert.Equal(ServiceModel.BasicHttpSecurityMode.Transport, CGpnGen.GetBind.Security.Mode)

        ModuloTeste.Ativa(0)
        ModuloTeste.DefineEndereco(0, "http://127.0.0.1:8089/")
        Assert.Equal("http://127.0.0.1:8089/GpnVaraRNImpl/GpnVaraRNImplService", CGpnGen.GetEndpointAddress("GpnVara").Uri.ToString)
        Assert.Equal(ServiceModel.BasicHttpSecurityMode.None, CGpnGen.GetBind.Security.Mode)
    End Sub

    <Fact>
    Public Sub UmAmbienteSemEnderecoConfiguradoNaoDaEndereco()
        ' 5 is outside the three address settings, so the lookup fails with this generic message.
        ModuloTeste.Ativa(5)
        Dim ex = Assert.Throws(Of Exception)(Function() CGpnGen.GetEndpointAddress("GpnVara"))
        Assert.Equal("Erro na tentativa de setar a localização do servidor!", ex.Message)
    End Sub

    <Fact>
    Public Sub SemTicketDeSessaoOClienteNaoRecebeDadosDeSessao()
        ModuloTeste.Ativa(0, Nothing)
        ModuloTeste.DefineEndereco(0, "http://127.0.0.1:8089/")
        Dim oWS As New GpnVaraWS.GpnVaraRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnVara"))
        Dim ex = Assert.Throws(Of Exception)(Sub() CGpnGen.gSubSetaDadosSessao(oWS))
        Assert.Equal("Erro na tentativa de setar os dados da sessão", ex.Message)
        Assert.Equal("Não foi possível buscar o Ticket", ex.InnerException.Message)
        ' A failed session setup must leave no SecurityBehavior on the endpoint.
        Assert.Empty(oWS.Endpoint.Behaviors.OfType(Of Teltalix.Infra.Servico.Cliente.SecurityBehavior))
    End Sub

End Class
