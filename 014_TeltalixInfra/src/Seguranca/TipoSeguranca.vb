Namespace Seguranca

    ''' <summary>
    ''' Tipos de Seguranca
    ''' </summary>
    Public Enum TipoSeguranca As Byte
        SoeWeb = 0
        SoeIbm = 1
        ''' <summary>
        ''' Externo is 9, not 2; values 2 to 8 have no name.
        ''' </summary>
        Externo = 9
    End Enum

End Namespace
