Namespace Util

    ''' <summary>
    ''' Ordem de dados
    ''' </summary>
    Public Enum Ordenacao As Byte
        ''' <summary>
        ''' Starts at 1, so a zero value is neither ascending nor descending.
        ''' </summary>
        Ascendente = 1
        Descendente = 2
    End Enum

End Namespace
