Namespace Util

    ''' <summary>
    ''' Operador SQL de cada OperadoresComparacao; Contem gera LIKE.
    ''' </summary>
    Public Class OperadorComparacao

        ''' <summary>
        ''' Any value without its own case, including one cast from an out-of-range integer, yields
        ''' "=".
        ''' </summary>
        Public Shared Function GetOperadorComparacao(ByVal operador As OperadoresComparacao) As String
            Select Case operador
                Case OperadoresComparacao.Menor
                    Return "<"
                Case OperadoresComparacao.Maior
                    Return ">"
                Case OperadoresComparacao.MenorOuIgual
                    Return "<="
                Case OperadoresComparacao.MaiorOuIgual
                    Return ">="
                Case OperadoresComparacao.Diferente
                    Return "<>"
                ' Only the operator is produced; this method adds no wildcard to the value being
                ' compared.
                Case OperadoresComparacao.Contem
                    Return "LIKE"
                Case Else
                    Return "="
            End Select
        End Function

    End Class

End Namespace
