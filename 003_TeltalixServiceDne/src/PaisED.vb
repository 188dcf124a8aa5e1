''' <summary>
''' Holds one country record as returned by consultaPaisPorSigla and consultaPaisPorNome. The
''' properties are typed Object over String fields, so each setter depends on implicit conversion of
''' the assigned value to String, and that conversion throws when the value cannot convert.
''' </summary>
Public Class PaisED
	Private _sigla2 As String
	Private _sigla3 As String
	Private _nomePO As String
	Private _nomeIN As String
	Private _nomeFR As String
	
	Public Property sigla2 ( ) As Object
		Get
			 Return Me._sigla2
		End Get
		Set
			Me._sigla2 = value
		End Set
	End Property

	Public Property sigla3 ( ) As Object
		Get
			 Return Me._sigla3
		End Get
		Set
			Me._sigla3 = value
		End Set
	End Property

	Public Property nomePO ( ) As Object
		Get
			 Return Me._nomePO
		End Get
		Set
			Me._nomePO = value
		End Set
	End Property

	Public Property nomeIN ( ) As Object
		Get
			 Return Me._nomeIN
		End Get
		Set
			Me._nomeIN = value
		End Set
	End Property

	Public Property nomeFR ( ) As Object
		Get
			 Return Me._nomeFR
		End Get
		Set
			Me._nomeFR = value
		End Set
	End Property

End Class
