' Maps the sistema element, whose only attribute, nomeSistemaSeg, is required and read as a
' String.
Imports System.Configuration

Namespace Configuracao

	Public Class SegurancaSistemaConfigElement
		Inherits ConfigurationElement

		<ConfigurationProperty("nomeSistemaSeg", IsRequired:=True)> _
		Public Property NomeSistemaSeg() As String
			Get
				Return CStr(Me("nomeSistemaSeg"))
			End Get
			Set(ByVal value As String)
				Me("nomeSistemaSeg") = value
			End Set
		End Property
	End Class
End Namespace
