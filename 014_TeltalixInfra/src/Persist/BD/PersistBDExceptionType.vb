Namespace Persist.BD

    ''' <summary>
    ''' Enumeração para categorizar as Exceptions de persistência em banco de dados
    ''' </summary>
    Public Enum PersistBDExceptionType
        ''' <summary>Chave primária duplicada</summary>
        CHPDuplicada = 0
        ''' <summary>Chave secundária duplicada</summary>
        CHSDuplicada = 1
        ''' <summary>Campo obrigatário do ED está nulo ou vazio</summary>
        CampoNulo = 2
        ''' <summary>Chave Estrangeira menor que alguma CHP da tab. referenciada</summary>
        CHE = 3
        ''' <summary>Chave Estrangeira menor que alguma CHP da tab. referenciada (no caso de Delete)</summary>
        CHEDelete = 4
        ''' <summary>Chave Estrangeira de livre escolha menor que alguma CHP da tab. referenciada</summary>
        CHPNaoEnc = 5
        ''' <summary>O select não encontrou registros</summary>
        NenhumRegEnc = 6
        ''' <summary>O nome da sequence é vazio ou inválido</summary>
        IdentInvalida = 7
        ''' <summary>O nome do Server name é inválido ou inexistente</summary>
        ServNaoEnc = 8
        ''' <summary>O nome do Database é inválido ou inexistente</summary>
        DBNaoEnc = 9
        ''' <summary>Um ou mais campos do ED não foram mapeados</summary>
        MapeamentoED = 10
        ''' <summary>Erro não identificado no bloco try/catch de execução de comandos no Banco</summary>
        <Obsolete("Utilize a opção PersistBDExceptionType.ErroInterno ao invés desta.")> _
        ErroInternoTrataExcecao = 11
        ''' <summary>Erro não identificado no bloco try/catch de execução de comandos no Banco</summary>
        ErroInterno = 11
        ''' <summary>Atualização concorrente de registro</summary>
        AtualizacaoConcorrente = 12
    End Enum

End Namespace
