' Maps the seguranca element: the TipoSeguranca implementation, action-cache settings, the acoes
' list pairing system and security action names, and the sistema element.
Imports System.Configuration

Namespace Configuracao

	Public Class SegurancaConfigElement
		Inherits ConfigurationElement

		<ConfigurationProperty("implementacao", IsRequired:=False)> _
		Public Property Implementacao() As Seguranca.TipoSeguranca
			Get
				Return CType(Me("implementacao"), Seguranca.TipoSeguranca)
			End Get
			Set(ByVal value As Seguranca.TipoSeguranca)
				Me("implementacao") = value
			End Set
		End Property

		<ConfigurationProperty("cacheAcoes", IsRequired:=False)> _
		Public Property CacheAcoes() As SegurancaCacheAcoesConfigElement
			Get
				' When cacheAcoes is absent from the file, a new element set to True and 30 is
				' returned without being stored, so each read yields a separate instance and any
				' change made to it is lost.
				If Not CType(Me("cacheAcoes"), SegurancaCacheAcoesConfigElement).ElementInformation.IsPresent Then
					Dim configSegCacheEle As New SegurancaCacheAcoesConfigElement
					With configSegCacheEle
						.Habilitado = True
						.TempoExpiracao = 30
					End With
					Return configSegCacheEle
				End If
				Return CType(Me("cacheAcoes"), SegurancaCacheAcoesConfigElement)
			End Get
			Set(ByVal value As SegurancaCacheAcoesConfigElement)
				Me("cacheAcoes") = value
			End Set
		End Property
		
		''' <summary>
		''' acoes is not the default collection, so entries must sit inside an acoes element and use
		''' the addAcao tag.
		''' </summary>
		<ConfigurationProperty("acoes", IsDefaultCollection:=False), _
		ConfigurationCollection(GetType(SegurancaAcaoConfigElementCollection), AddItemName:="addAcao")> _
		Public Property Acoes() As SegurancaAcaoConfigElementCollection
			Get
				Return CType(Me("acoes"), SegurancaAcaoConfigElementCollection)
			End Get
			Set(ByVal value As SegurancaAcaoConfigElementCollection)
				Me("acoes") = value
			End Set
		End Property

		<ConfigurationProperty("sistema", IsRequired:=False)> _
		Public Property Sistema() As SegurancaSistemaConfigElement
			Get
				Return CType(Me("sistema"), SegurancaSistemaConfigElement)
			End Get
			Set(ByVal value As SegurancaSistemaConfigElement)
				Me("sistema") = value
			End Set
		End Property

	End Class
End Namespace
