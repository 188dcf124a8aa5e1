Namespace Seguranca

    ''' <summary>
    ''' Interface para gerenciamento da autorizacao das operacoes e info do utilizador
    ''' </summary>
    Public Interface IAutorizador

        Function VerificaPermissao(ByVal credencial As IUsuario, ByVal acao As IAcao) As Boolean

        ''' <summary>
        ''' qtd defaults to 1, so a call without it counts one use of acao.
        ''' </summary>
        Sub ContaUsoAcao(ByVal credencial As IUsuario, ByVal acao As IAcao, Optional ByVal qtd As Integer = 1)

        Function ValidaSessao(credencial As IUsuario) As Boolean

    End Interface

End Namespace
