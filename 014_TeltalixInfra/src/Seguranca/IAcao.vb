Namespace Seguranca

    ''' <summary>
    ''' Interface para operacao
    ''' </summary>
    Public Interface IAcao

        ''' <summary>
        ''' Implementers must bind a ToString to this member with an Implements clause.
        ''' </summary>
        Function ToString() As String

    End Interface

End Namespace
