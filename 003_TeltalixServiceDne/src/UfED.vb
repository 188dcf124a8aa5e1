''' <summary>
''' Holds one state's sigla and nome from the UF queries, stored as String behind Object-typed
''' properties.
''' </summary>
Public Class UfED
    Private _sigla As String
    Private _nome As String

    Public Property sigla ( ) As Object
	    Get
		     Return Me._sigla
	    End Get
	    Set
		    Me._sigla = value
	    End Set
    End Property

    Public Property nome ( ) As Object
	    Get
		     Return Me._nome
	    End Get
	    Set
		    Me._nome = value
	    End Set
    End Property

End Class
