' Sends one query as an HTTP GET built from a base URL, an action, a key and name-value
' parameters, and returns the CDATA text inside the reply's /ajax/valor element. Callers set URL
' and Key, then Action, then add parameters and call execute. Any failure comes back as an empty
' string.
Imports System.Net
Imports System.Text
Imports System.Xml
Public Class Remote
	Private _url As String
	Private _key As String
	Private _action As String
	Private parametros As List(Of ParametroED) = Nothing

	Public Sub New()
		parametros = New List(Of ParametroED)
		_action = ""
		_url = ""
		_key = ""
	End Sub

	Public Class ParametroED
		Private _chave As String
		Private _valor As String

		Public Sub New(ByVal c As String, ByVal v As String)
			_chave = c
			_valor = v
		End Sub
		
			Public Property Chave ( ) As Object
				Get
					Return Me._chave
				End Get
				Set
					Me._chave = value
				End Set
			End Property

			Public Property Valor ( ) As Object
				Get
					Return Me._valor
				End Get
				Set
					Me._valor = value
				End Set
			End Property
	End Class

	Public Sub addParameter(ByVal chave As String, ByVal valor As String)
		Try
			parametros.Add(New ParametroED(chave, valor))
		Catch ex As Exception

		End Try
	End Sub

	Public Sub addParameter(ByVal chave As String, ByVal valor As Integer)
		addParameter(chave, "" & valor)
	End Sub

	Public Sub addParameter(ByVal chave As String, ByVal valor As Long)
		addParameter(chave, "" & valor)
	End Sub

	Public WriteOnly Property Action ( ) As Object
		Set
			Me._action = value
			' Clearing here keeps one call's parameters out of the next.
			parametros.Clear()
		End Set
	End Property

	Public WriteOnly Property URL ( ) As Object
		Set
			_url = value
		End Set
	End Property
	Public WriteOnly Property Key ( ) As Object
		Set
			_key = value
		End Set
	End Property
	Private Function montaURI() As String
		Dim URI As New StringBuilder
		URI.Append(_url)
		' Every part is URL-encoded, so a value like Rua A&B goes out as Rua+A%26B instead of
		' splitting the query.
		URI.Append("?action=").Append(WebUtility.UrlEncode(_action))
		URI.Append("&key=").Append(WebUtility.UrlEncode(_key))
		For Each parametro As ParametroED In parametros
			URI.Append("&").Append(WebUtility.UrlEncode(CStr(parametro.Chave))).Append("=").Append(WebUtility.UrlEncode(CStr(parametro.Valor)))
		Next
		Return URI.ToString
	End Function

	Public Function execute() As String
		Dim doc As New XmlDocument
		Dim valor As String
		Try
			' With no resolver and DTDs ignored, the reply's DTD and external entities are neither
			' fetched nor expanded.
			doc.XmlResolver = Nothing
			Dim configuracao As New XmlReaderSettings()
			configuracao.DtdProcessing = DtdProcessing.Ignore
			Using leitor As XmlReader = XmlReader.Create(montaURI(), configuracao)
				doc.Load(leitor)
			End Using
			Dim nodes As XmlNodeList = doc.SelectNodes("/ajax/valor")
			' Only the first matching element is read, and its first child must be a CDATA
			' section. A missing element or a plain text child throws, which ends in the
			' empty-string return.
			Dim cd As XmlCDataSection = DirectCast(nodes(0).ChildNodes(0), XmlCDataSection)
			valor = cd.Value
			doc = Nothing
		Catch ex As Exception
			Return ""
		End Try
		Return valor
	End Function
    
End Class
