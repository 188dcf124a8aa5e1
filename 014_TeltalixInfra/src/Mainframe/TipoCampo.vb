' Says whether a field is sent, returned, both, or additional.
Namespace Mainframe

    Public Enum TipoCampo As Byte
        EnvioRetorno = 0
        Envio = 1
        Retorno = 2
        Adicional = 3
    End Enum

End Namespace
