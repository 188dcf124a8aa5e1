' One addAcao entry pairing a nomeAcaoSis name with a nomeAcaoSeg name; both attributes are
' required, and nomeAcaoSis is the key the owning collection uses to tell entries apart.
Imports System.Configuration
Namespace Configuracao

	Public Class SegurancaAcaoConfigElement
		Inherits ConfigurationElement

		<ConfigurationProperty("nomeAcaoSis", IsRequired:=True, IsKey:=True)> _
		Public Property NomeAcaoSis() As String
			Get
				Return CStr(Me("nomeAcaoSis"))
			End Get
			Set(ByVal value As String)
				Me("nomeAcaoSis") = value
			End Set
		End Property

		<ConfigurationProperty("nomeAcaoSeg", IsRequired:=True)> _
		Public Property NomeAcaoSeg() As String
			Get
				Return CStr(Me("nomeAcaoSeg"))
			End Get
			Set(ByVal value As String)
				Me("nomeAcaoSeg") = value
			End Set
		End Property
	End Class
End Namespace
