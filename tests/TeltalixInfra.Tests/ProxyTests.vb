Imports Teltalix.Infra.Proxy
Imports Teltalix.Infra.Seguranca

''' <summary>
''' Valor is the only field the rules read; the credential is the one inherited from BaseED.
''' </summary>
Public Class ContaED
    Inherits BaseED
    Public Property Valor As Decimal
End Class

Public Interface IContaRN
    Function Debita(ByVal conta As ContaED) As Decimal
    Function Saldo(ByVal conta As ContaED) As Decimal
    Function Total(ByVal contas As List(Of ContaED)) As Decimal
End Interface

' Found by ProxyFactory from the interface's name (IContaRN -> ContaRN).
Public Class ContaRN
    Implements IContaRN

    Public Function Debita(ByVal conta As ContaED) As Decimal Implements IContaRN.Debita
        If conta.Valor <= 0 Then Throw New RNException("Valor do débito deve ser positivo.")
        ' The balance is fixed at 100, so a debit of 30 returns 70.
        Return 100 - conta.Valor
    End Function

    Public Function Saldo(ByVal conta As ContaED) As Decimal Implements IContaRN.Saldo
        Return 100
    End Function

    Public Function Total(ByVal contas As List(Of ContaED)) As Decimal Implements IContaRN.Total
        ' On an empty list Sum gives 0, the case the empty-list test sends through the proxy.
        Return contas.Sum(Function(c) c.Valor)
    End Function
End Class

''' <summary>
''' App.config turns the proxy's security on and lists IContaRN.Debita as an action that needs
''' the user's credential.
''' </summary>
Public Class ProxyTests
    ''' <summary>
    ''' Saldo needs no credential. Debita without one is stopped with SecurityException. With one it
    ''' reaches ContaRN, whose own RNException reaches the caller through the proxy.
    ''' </summary>
    Private Shared Sub VerificaProxy(ByVal conta As IContaRN)
        Assert.Equal(100D, conta.Saldo(New ContaED))
        Assert.Throws(Of Security.SecurityException)(Function() conta.Debita(New ContaED With {.Valor = 30}))
        Dim cred As New Credencial With {.TipoSeguranca = TipoSeguranca.SoeIbm, .SiglaOrganizacao = "ABC", .Matricula = 123}
        Assert.Equal(70D, conta.Debita(New ContaED With {.Valor = 30, .Credencial = cred}))
        Assert.Throws(Of RNException)(Function() conta.Debita(New ContaED With {.Valor = 0, .Credencial = cred}))
    End Sub

    <Fact>
    Public Sub ProxyDinamicoDaConfiguracao()
        ' Only the interface is given: the proxy creates ContaRN itself, and the object returned
        ' is not a ContaRN.
        Dim conta As IContaRN = CType(ProxyFactory.CreateProxy(GetType(IContaRN)), IContaRN)
        Assert.False(TypeOf conta Is ContaRN)
        VerificaProxy(conta)
    End Sub

    <Fact>
    Public Sub ListaVaziaPassaPeloProxyDinamico()
        Dim conta As IContaRN = CType(ProxyFactory.CreateProxy(GetType(IContaRN)), IContaRN)
        Assert.Equal(0D, conta.Total(New List(Of ContaED)))
    End Sub

    <Fact>
    Public Sub ProxyPeloRealProxy()
        ' Here the target object is passed in, and the RealProxy implementation must behave the
        ' same way.
        VerificaProxy(CType(ProxyFactory.CreateProxy(ProxyImplem.RealProxy, GetType(IContaRN), New ContaRN), IContaRN))
    End Sub
End Class
