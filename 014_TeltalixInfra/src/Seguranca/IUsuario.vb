Namespace Seguranca

    ''' <summary>
    ''' Interface básica de Usuário
    ''' </summary>
    Public Interface IUsuario

        Property Usuario() As String

        ''' <summary>
        ''' Implementing classes must tie a ToString to this member through Implements.
        ''' </summary>
        Function ToString() As String

    End Interface

End Namespace
