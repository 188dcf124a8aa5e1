' Contract for an ED that carries a readable and writable system name string.
Namespace Mainframe.Mtm

    Public Interface IMtmED

        Property Sistema() As String

    End Interface

End Namespace
