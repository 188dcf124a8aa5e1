' Creates IPersist(Of T) for BaseED types, and BD.PersistBD is the only implementation it ever
' builds. The overloads without a PersistImplem always return a PersistBD, with or without a
' source id.
Imports Teltalix.Infra.ED

Namespace Persist
Public Class PersistFactory
    Public Shared Function CreatePersist(Of T As {New, BaseED})() As IPersist(Of T)
        Return New BD.PersistBD(Of T)()
    End Function

    Public Shared Function CreatePersist(Of T As {New, BaseED})(ByVal idFonte As String) As IPersist(Of T)
        Return New BD.PersistBD(Of T)(idFonte)
    End Function

    Public Shared Function CreatePersist(Of T As {New, BaseED})(ByVal implem As PersistImplem) As IPersist(Of T)
        ' Any PersistImplem other than BD returns Nothing rather than throwing, so callers must
        ' check the result.
        If implem = PersistImplem.BD Then
            Return New BD.PersistBD(Of T)
        Else
            Return Nothing
        End If
    End Function

    Public Shared Function CreatePersist(Of T As {New, BaseED})(ByVal implem As PersistImplem, ByVal idFonte As String) As IPersist(Of T)
        If implem = PersistImplem.BD Then
            Return New BD.PersistBD(Of T)(idFonte)
        Else
            Return Nothing
        End If
    End Function
End Class
End Namespace
