' Attribute for properties that records whether the property is persisted and which comparison
' operator goes with it. Persiste is True unless it is set.
Namespace Persist
    <AttributeUsage(AttributeTargets.Property)> _
    Public Class PersistProprAttribute
        Inherits Attribute
        Private _persiste As Boolean = True
        ''' <summary>
        ''' The value is kept as an Integer and cast back to OperadoresComparacao in the getter. If
        ''' it is never set, it stays 0.
        ''' </summary>
        Private _comparacao As Integer

        Public Property Persiste() As Boolean
            Get
                Return _persiste
            End Get
            Set(ByVal value As Boolean)
                _persiste = value
            End Set
        End Property

        Public Property Comparacao() As Util.OperadoresComparacao
            Get
                Return CType(_comparacao, Util.OperadoresComparacao)
            End Get
            Set(ByVal value As Util.OperadoresComparacao)
                _comparacao = value
            End Set
        End Property
    End Class
End Namespace
