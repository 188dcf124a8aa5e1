Imports System.Collections.ObjectModel
Imports System.IdentityModel.Policy
Imports System.IdentityModel.Selectors
Imports System.IdentityModel.Tokens
Imports System.ServiceModel.Security

Namespace Seguranca.Servico

    ''' <summary>
    ''' Autentica o UsernameToken enviado pelo cliente (Teltalix.Infra.Servico.Cliente): usuário
    ''' "sigla#matricula" e senha (o ticket da sessão, ou "$" e a senha fora de sessão). A senha é
    ''' validada pelo validador que o serviço põe na credencial (UserNameAuthentication, modo Custom),
    ''' como nos serviços WCF; o serviço de segurança que a valida não faz parte desta biblioteca.
    ''' </summary>
    Friend Class UsuarioSenhaTokenAuthenticator
        Inherits UserNameSecurityTokenAuthenticator

        Private ReadOnly m_credencial As UsuarioSenhaCredential

        Public Sub New(ByVal credencial As UsuarioSenhaCredential)
            m_credencial = credencial
        End Sub

        Protected Overrides Function ValidateUserNamePasswordCore(ByVal userName As String, ByVal password As String) As ReadOnlyCollection(Of IAuthorizationPolicy)
            If IsNothing(userName) OrElse Not userName.Contains("#") Then
                Throw New SecurityTokenValidationException("Usuário '" & userName & "' fora do formato 'sigla#matricula'.")
            End If
            If String.IsNullOrEmpty(password) Then
                Throw New SecurityTokenValidationException("Senha não informada para o usuário '" & userName & "'.")
            End If
            Dim autenticacao = m_credencial.UserNameAuthentication
            If autenticacao.UserNamePasswordValidationMode = UserNamePasswordValidationMode.Custom AndAlso autenticacao.CustomUserNamePasswordValidator IsNot Nothing Then
                autenticacao.CustomUserNamePasswordValidator.Validate(userName, password)
            End If
            Return New List(Of IAuthorizationPolicy)().AsReadOnly()
        End Function

    End Class

End Namespace
