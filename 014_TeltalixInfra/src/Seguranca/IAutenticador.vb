Namespace Seguranca

    ''' <summary>
    ''' Interface para gerenciamento da autenticação e senhas (logon) dos usuarios
    ''' </summary>
    Public Interface IAutenticador

        ''' <summary>
        ''' Takes credentials with a password and returns an IUsuario, which carries no Senha.
        ''' </summary>
        Function Logon(ByVal autenticacao As IAutenticacao) As IUsuario
        Sub AlteraSenha(ByVal autenticacao As IAutenticacao, ByVal credencial As Credencial)

    End Interface

End Namespace
