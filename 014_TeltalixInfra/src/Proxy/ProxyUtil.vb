Imports System.Reflection
Imports Teltalix.Infra.Seguranca
Imports Teltalix.Infra.Configuracao

Namespace Proxy
Public Class ProxyUtil

    ''' <summary>
    ''' Nome completo da classe que implementa a interface: "Ns.IClienteRN" dá "Ns.ClienteRN".
    ''' </summary>
    Public Shared Function GetNomeCompletoObjeto(ByVal nomeInterface As String) As String
        Dim pos As Integer = nomeInterface.LastIndexOf(".") + 1
        If nomeInterface.Substring(pos).StartsWith("I") Then
            Return nomeInterface.Remove(pos, 1)
        End If
        Return nomeInterface
    End Function

    ''' <summary>
    ''' Com a segurança do proxy ligada (prInfraConfig/proxy seguranca="true"), uma ação listada em
    ''' prInfraConfig/seguranca/acoes ("Interface.Metodo") só é executada com a credencial do
    ''' usuário. Retorna a credencial a usar na chamada.
    ''' </summary>
    Public Shared Function VerificaSeguranca(ByVal metodo As MethodBase, ByVal usuario As IUsuario) As IUsuario
        Dim cfg As PRInfraConfig = PRInfraConfig.GetPRInfraConfig
        Dim acao As SegurancaAcaoConfigElement

        If Not cfg.Proxy.Seguranca Then
            Return usuario
        End If

        acao = cfg.Seguranca.Acoes(metodo.DeclaringType.Name & "." & metodo.Name)
        If Not IsNothing(acao) AndAlso IsNothing(usuario) Then
            Throw New Security.SecurityException("A ação '" & acao.NomeAcaoSeg & "' exige a credencial do usuário.")
        End If

        Return usuario
    End Function

End Class
End Namespace
