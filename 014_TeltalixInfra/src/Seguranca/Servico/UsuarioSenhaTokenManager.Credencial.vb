Namespace Seguranca.Servico

    Partial Friend Class UsuarioSenhaTokenManager

        ''' <summary>
        ''' The service credential this manager refers to.
        ''' </summary>
        Private m_usuarioSenhaCredential As UsuarioSenhaCredential

    End Class

End Namespace
