Option Strict Off
Option Explicit On

' Types this service's callers use and the other pieces of the folder lack, written from the
' callers, in the style of the sibling files.
Namespace GpnGpdWS
    
    ''' <summary>
    ''' Which appeals a batch query lists (tipoRecurso, sent as a number): all, those filed in time,
    ''' those filed late.
    ''' </summary>
    Public Enum enumTipoRecurso
        TODOS = 0
        TEMPESTIVO = 1
        INTEMPESTIVO = 2
    End Enum
End Namespace
