' Attribute whose named arguments describe a message field: its size, decimal places, whether it
' is sent, returned or both, its alignment, date/time format, list occurrences, whether it ends a
' list, and its fill character. It only stores these values.
Imports System

Namespace Mainframe
	Public Class CampoMensagemAttribute
		Inherits Attribute

#Region " Atributos "
		''' <summary>
		''' Defaults for omitted arguments: size and decimals 0, Tipo EnvioRetorno, Alinhamento
		''' Auto, CampoParadaLista False, FormatoDateTime Nothing, OcorrenciasLista 0 and
		''' CaracterPreench Chr(0).
		''' </summary>
		Private m_tamanho As Integer = 0
		Private m_decimais As Integer = 0
		Private m_tipo As TipoCampo = TipoCampo.EnvioRetorno
		Private m_alinhamento As TipoAlinhamento = TipoAlinhamento.Auto
		Private m_formato As String
		Private m_ocorrencias As Integer
		Private m_campoParadaLista As Boolean = False
		Private m_caracterPreench As Char
#End Region

#Region " Getters/Setters "
		Public Property Tamanho() As Integer
			Get
				Return m_tamanho
			End Get
			Set(ByVal value As Integer)
				m_tamanho = value
			End Set
		End Property

		Public Property Tipo() As TipoCampo
			Get
				Return m_tipo
			End Get
			Set(ByVal value As TipoCampo)
				m_tipo = value
			End Set
		End Property

		Public Property Decimais() As Integer
			Get
				Return m_decimais
			End Get
			Set(ByVal value As Integer)
				m_decimais = value
			End Set
		End Property

		Public Property Alinhamento() As TipoAlinhamento
			Get
				Return m_alinhamento
			End Get
			Set(ByVal value As TipoAlinhamento)
				m_alinhamento = value
			End Set
		End Property

		''' <summary>
		''' Stored as given; nothing here checks that it is a valid date/time format string.
		''' </summary>
		Public Property FormatoDateTime() As String
			Get
				Return m_formato
			End Get
			Set(ByVal value As String)
				m_formato = value
			End Set
		End Property

        Public Property OcorrenciasLista() As Integer
            Get
                Return m_ocorrencias
            End Get
            Set(ByVal value As Integer)
                m_ocorrencias = value
            End Set
        End Property

		Public Property CampoParadaLista() As Boolean
			Get
				Return m_campoParadaLista
			End Get
			Set(ByVal value As Boolean)
				m_campoParadaLista = value
			End Set
		End Property

		Public Property CaracterPreench() As Char
			Get
				Return m_caracterPreench
			End Get
			Set(ByVal value As Char)
				m_caracterPreench = value
			End Set
		End Property
#End Region

	End Class
End Namespace
