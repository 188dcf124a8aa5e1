' Codes for the change applied to an ED; zero means none given.
Namespace ED
    Public Enum OperacaoED
        NaoInformada = 0
        Inclusao = 1
        Exclusao = 2
        Alteracao = 3
    End Enum
End Namespace
