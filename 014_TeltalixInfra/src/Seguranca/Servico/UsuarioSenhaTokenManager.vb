' WCF service token manager that hands user name tokens to a custom authenticator built from the
' stored credential. It passes every other token type to the base manager unchanged.
Imports System.IdentityModel.Selectors
Imports System.ServiceModel.Security
Imports System.ServiceModel.Description
Imports System.IdentityModel.Tokens
Imports System.ServiceModel

Namespace Seguranca.Servico

    Partial Friend Class UsuarioSenhaTokenManager
        Inherits ServiceCredentialsSecurityTokenManager

        Public Sub New(ByVal usuarioSenhaCredential As UsuarioSenhaCredential)
            MyBase.New(usuarioSenhaCredential)
            ' Kept so that each user name authenticator receives this same credential.
            m_usuarioSenhaCredential = usuarioSenhaCredential
        End Sub

        Public Overrides Function CreateSecurityTokenAuthenticator(ByVal tokenRequirement As SecurityTokenRequirement,
                                                                   ByRef outOfBandTokenResolver As SecurityTokenResolver) As SecurityTokenAuthenticator
            If tokenRequirement.TokenType = SecurityTokenTypes.UserName Then
                ' User name tokens here use no out-of-band token resolver.
                outOfBandTokenResolver = Nothing
                Return New UsuarioSenhaTokenAuthenticator(m_usuarioSenhaCredential)
            End If
            Return MyBase.CreateSecurityTokenAuthenticator(tokenRequirement, outOfBandTokenResolver)
        End Function

    End Class


End Namespace
