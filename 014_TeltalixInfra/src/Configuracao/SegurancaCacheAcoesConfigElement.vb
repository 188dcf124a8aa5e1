' Settings for caching actions: a habilitado switch that is True by default, and tempoExpiracao,
' which is 30 by default; SegurancaConfigElement.CacheAcoes repeats these defaults when the
' element is absent.
Imports System.Configuration

Namespace Configuracao

	Public Class SegurancaCacheAcoesConfigElement
		Inherits ConfigurationElement

		<ConfigurationProperty("habilitado", DefaultValue:=True, IsRequired:=False)> _
		Public Property Habilitado() As Boolean
			Get
				Return CBool(Me("habilitado"))
			End Get
			Set(ByVal value As Boolean)
				Me("habilitado") = value
			End Set
		End Property

		''' <summary>
		''' No validator bounds this Integer.
		''' </summary>
		<ConfigurationProperty("tempoExpiracao", DefaultValue:=30, IsRequired:=False)> _
		Public Property TempoExpiracao() As Integer
			Get
				Return CInt(Me("tempoExpiracao"))
			End Get
			Set(ByVal value As Integer)
				Me("tempoExpiracao") = value
			End Set
		End Property
	End Class
End Namespace
