Namespace Persist.BD

    ''' <summary>
    ''' Enumeração com os tipos de JOIN que podem ser utilizados em tabelas opcionais
    ''' </summary>
    Public Enum TipoJoin
        ''' <summary>
        ''' No explicit values: INNER is 0 and the default, LEFT 1, RIGHT 2.
        ''' </summary>
        [INNER]
        LEFT
        RIGHT
    End Enum

End Namespace
