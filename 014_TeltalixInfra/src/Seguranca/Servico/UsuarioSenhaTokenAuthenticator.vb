Imports System.Collections.ObjectModel
Imports System.IdentityModel.Policy
Imports System.IdentityModel.Selectors
Imports System.IdentityModel.Tokens

Namespace Seguranca.Servico

    ''' <summary>
    ''' Autentica o UsernameToken enviado pelo cliente (Teltalix.Infra.Servico.Cliente): usuário
    ''' "sigla#matricula" e senha (o ticket da sessão, ou "$" e a senha fora de sessão). A validação
    ''' da senha junto ao serviço de segurança não faz parte desta biblioteca.
    ''' </summary>
    Friend Class UsuarioSenhaTokenAuthenticator
        Inherits UserNameSecurityTokenAuthenticator

        Protected Overrides Function ValidateUserNamePasswordCore(ByVal userName As String, ByVal password As String) As ReadOnlyCollection(Of IAuthorizationPolicy)
            If IsNothing(userName) OrElse Not userName.Contains("#") Then
                Throw New SecurityTokenValidationException("Usuário '" & userName & "' fora do formato 'sigla#matricula'.")
            End If
            If String.IsNullOrEmpty(password) Then
                Throw New SecurityTokenValidationException("Senha não informada para o usuário '" & userName & "'.")
            End If
            Return New List(Of IAuthorizationPolicy)().AsReadOnly()
        End Function

    End Class

End Namespace
