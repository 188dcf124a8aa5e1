Imports System.IdentityModel.Selectors
Imports System.ServiceModel.Description

Namespace Seguranca.Servico

    ''' <summary>
    ''' Credenciais do serviço que autenticam o UsernameToken (usuário "sigla#matricula") pelo
    ''' UsuarioSenhaTokenManager.
    ''' </summary>
    Public Class UsuarioSenhaCredential
        Inherits ServiceCredentials

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The base copy constructor copies the configured settings, so a clone keeps its
        ''' UserNameAuthentication and validator.
        ''' </summary>
        Protected Sub New(ByVal other As UsuarioSenhaCredential)
            MyBase.New(other)
        End Sub

        ''' <summary>
        ''' Passes itself so the manager can reach the validation settings set on this instance.
        ''' </summary>
        Public Overrides Function CreateSecurityTokenManager() As SecurityTokenManager
            Return New UsuarioSenhaTokenManager(Me)
        End Function

        ''' <summary>
        ''' WCF works on clones of the credentials; returning this type keeps the custom token
        ''' manager in the clone.
        ''' </summary>
        Protected Overrides Function CloneCore() As ServiceCredentials
            Return New UsuarioSenhaCredential(Me)
        End Function

    End Class

End Namespace
