''' <summary>
''' The DNE stand-in (stubs/DneService) listens where 003's DneURL setting points by default.
''' </summary>
Public Class DneFixture
    Implements IDisposable

    ''' <summary>
    ''' One server serves the whole test class through IClassFixture: started in the constructor,
    ''' disposed after the class.
    ''' </summary>
    Private servidor As DneService.DneServidor

    Public Sub New()
        ' The tests never pass a URL, so this address must be the one the service uses by default.
        ' The data file is read from beside the test binaries.
        servidor = New DneService.DneServidor("http://127.0.0.1:18480/dne/", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dne.txt"))
        servidor.Inicia()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servidor.Dispose()
    End Sub
End Class

Public Class LogradouroRemoteServiceTests
    Implements IClassFixture(Of DneFixture)

    ''' <summary>
    ''' Builds an address search. nro defaults to 0, which the test without a number relies on.
    ''' </summary>
    Private Function Servico(ByVal uf As String, ByVal localidade As String, ByVal logradouro As String, Optional ByVal nro As Integer = 0) As LogradouroRemoteService
        Dim ed As New LogradouroED
        ed.uf = uf
        ed.localidade = localidade
        ed.logradouro = logradouro
        ed.nro = nro
        Dim srv As New LogradouroRemoteService("chave")
        srv.setED(ed)
        Return srv
    End Function

    <Fact>
    Public Sub ConsultaCepTrazOLogradouroDoCep()
        Dim srv As New LogradouroRemoteService("chave")
        Dim ed As New LogradouroED
        ed.cep = "01310100"
        srv.setED(ed)
        Dim ret As LogradouroED = srv.consultaCep()
        Assert.Equal("Avenida Paulista", ret.logradouroExtenso)
        Assert.Equal(610, ret.nroFimTrecho)
        ' The same ed changed after setED must reach the next query, and an unknown CEP gives
        ' Nothing.
        ed.cep = "99999999"
        Assert.Null(srv.consultaCep())
    End Sub

    <Fact>
    Public Sub ConsultaLogradouroFiltraPeloTrechoDoNumero()
        ' Number 1000 picks the stretch of Paulista that contains it: 01310200, not 01310100,
        ' whose stretch ends at 610.
        Dim lista = Servico("SP", "São Paulo", "Paulista", 1000).consultaLogradouro()
        Assert.Equal("01310200", Assert.Single(lista).cep)
    End Sub

    <Fact>
    Public Sub ConsultaFoneticaAchaGrafiasQueSoamIgual()
        ' The phonetic search finds a differently spelled street that the exact search, on the
        ' next line, does not.
        Dim lista = Servico("SP", "Sao Paulo", "Luiz Antonio").consultaFoneticaLogradouro()
        Assert.Equal("01317000", Assert.Single(lista).cep)
        Assert.Empty(Servico("SP", "Sao Paulo", "Luiz Antonio").consultaLogradouro())
    End Sub

    <Fact>
    Public Sub ConsultaPaisPorSigla()
        Dim pais As PaisED = New LogradouroRemoteService("chave").consultaPaisPorSigla("BRA")
        Assert.Equal("Brasil", pais.nomePO)
        Assert.Equal("BR", pais.sigla2)
    End Sub

    <Fact>
    Public Sub ConsultaPaisPorNome()
        ' A partial name matches; only one country must contain "uru".
        Dim lista = New LogradouroRemoteService("chave").consultaPaisPorNome("uru")
        Assert.Equal("URY", Assert.Single(lista).sigla3)
    End Sub

    <Fact>
    Public Sub ConsultaUFPorSigla()
        Assert.Equal("Minas Gerais", New LogradouroRemoteService("chave").consultaUFPorSigla("MG").nome)
    End Sub

    <Fact>
    Public Sub ConsultaUFPorNome()
        Dim lista = New LogradouroRemoteService("chave").consultaUFPorNome("Rio Grande")
        ' Both states start with "Rio Grande" and come back in sigla order, RN then RS.
        Assert.Equal({"RN", "RS"}, lista.Select(Function(u) CStr(u.sigla)).ToArray())
    End Sub
End Class
