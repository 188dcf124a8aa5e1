Option Strict Off
Option Explicit On

' Types this service's callers use and the other pieces of the folder lack, written from the
' callers, in the style of the sibling files.
Namespace GpnDetalhesProcessoPenalidadeWS
    
    ''' <summary>
    ''' The document a CNH seizure rests on (tpDocto, sent as a number).
    ''' </summary>
    Public Enum tipoRecolhimentoGpnEnum
        CNH = 1
        BO = 2
        Recibo = 3
    End Enum
End Namespace
