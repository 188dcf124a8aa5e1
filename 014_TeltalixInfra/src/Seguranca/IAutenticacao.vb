Namespace Seguranca

    ''' <summary>
    ''' Interface para dados de autenticacao do usuario
    ''' </summary>
    Public Interface IAutenticacao
        Inherits IUsuario

        ''' <summary>
        ''' Adds Senha to IUsuario, so one object carries user name and password.
        ''' </summary>
        Property Senha() As String

    End Interface

End Namespace
