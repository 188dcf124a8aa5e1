' Comparison operators, implicitly numbered from zero starting at Igual.
Namespace Util

    Public Enum OperadoresComparacao As Byte
        Igual
        Menor
        Maior
        MenorOuIgual
        MaiorOuIgual
        Diferente
        Contem
    End Enum

End Namespace
