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

    ' The password the service takes, as it sets it on the credential (the sign-in service's part).
    Private Class SenhaUnica
        Inherits UserNamePasswordValidator
        Public Overrides Sub Validate(ByVal usuario As String, ByVal senha As String)
            If senha <> "TCK=t1" Then Throw New SecurityTokenValidationException("Senha inválida.")
        End Sub
    End Class

    ' With the service's password check on the credential, the right password passes and a wrong
    ' one is refused.
    <Fact>
    Public Sub ACredencialConfereASenha()
        Dim credencial As New UsuarioSenhaCredential
        credencial.UserNameAuthentication.UserNamePasswordValidationMode = ServiceModel.Security.UserNamePasswordValidationMode.Custom
        credencial.UserNameAuthentication.CustomUserNamePasswordValidator = New SenhaUnica
        Dim autenticador As SecurityTokenAuthenticator = credencial.CreateSecurityTokenManager().CreateSecurityTokenAuthenticator(New SecurityTokenRequirement With {.TokenType = SecurityTokenTypes.UserName}, Nothing)

        Assert.NotNull(autenticador.ValidateToken(New UserNameSecurityToken("ABC#123", "TCK=t1")))
        Assert.Throws(Of SecurityTokenValidationException)(Function() autenticador.ValidateToken(New UserNameSecurityToken("ABC#123", "TCK=t2")))
    End Sub
End Class
