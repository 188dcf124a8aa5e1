' Field alignment choices stored as one byte, where Auto is zero.
Namespace Mainframe

    Public Enum TipoAlinhamento As Byte
        Auto = 0
        Esquerda = 1
        Direita = 2
    End Enum

End Namespace
