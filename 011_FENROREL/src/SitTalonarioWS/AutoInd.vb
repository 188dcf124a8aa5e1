Option Strict Off
Option Explicit On

Namespace SitTalonarioWS

    ''' <summary>
    ''' Situation of an auto (autoED.indSituacao), as the batch analysis reads it: lavrado (3),
    ''' incluído (4), anulado (5), cancelado (9).
    ''' </summary>
    Public Enum AutoInd As Short
        LAVRADO = 3
        INCLUIDO = 4
        ANULADO = 5
        CANCELADO = 9
    End Enum

End Namespace
