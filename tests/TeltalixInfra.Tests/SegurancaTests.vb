Imports System.IdentityModel.Selectors
Imports System.IdentityModel.Tokens
Imports Teltalix.Infra.Seguranca.Servico

Public Class SegurancaTests
    ' The service side of 004's UsernameToken: user "sigla#matricula" and a password.
    <Fact>
    Public Sub OTokenManagerAutenticaUsernameTokens()
        Dim requisito As New SecurityTokenRequirement With {.TokenType = SecurityTokenTypes.UserName}
        Dim resolver As SecurityTokenResolver = Nothing
        Dim autenticador As SecurityTokenAuthenticator = New UsuarioSenhaCredential().CreateSecurityTokenManager().CreateSecurityTokenAuthenticator(requisito, resolver)

        Assert.NotNull(autenticador.ValidateToken(New UserNameSecurityToken("ABC#123", "TCK=t1")))
        Assert.Throws(Of SecurityTokenValidationException)(Function() autenticador.ValidateToken(New UserNameSecurityToken("ABC", "x")))
        Assert.Throws(Of SecurityTokenValidationException)(Function() autenticador.ValidateToken(New UserNameSecurityToken("ABC#123", "")))
    End Sub
End Class
