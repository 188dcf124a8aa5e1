' Holds the addAcao entries of the seguranca element, keyed by nomeAcaoSis and reachable by
' position or by key.
Imports System.Configuration

Namespace Configuracao

	Public Class SegurancaAcaoConfigElementCollection
		Inherits ConfigurationElementCollection

		Public Overrides ReadOnly Property CollectionType() As ConfigurationElementCollectionType
			Get
				' AddRemoveClearMap lets the file use add, remove and clear tags; the add tag is
				' renamed addAcao on SegurancaConfigElement.Acoes.
				Return ConfigurationElementCollectionType.AddRemoveClearMap
			End Get
		End Property

		Protected Overloads Overrides Function CreateNewElement() As System.Configuration.ConfigurationElement
			Return New SegurancaAcaoConfigElement
		End Function

		Protected Overloads Overrides Function GetElementKey(ByVal element As System.Configuration.ConfigurationElement) As Object
			Return CStr(CType(element, SegurancaAcaoConfigElement).NomeAcaoSis)
		End Function

		Default Overloads Property Item(ByVal index As Integer) As SegurancaAcaoConfigElement
			Get
				Return CType(BaseGet(index), SegurancaAcaoConfigElement)
			End Get
			Set(ByVal value As SegurancaAcaoConfigElement)
				' Setting an index removes any entry already there and then inserts the new one at
				' the same position.
				If Not (Me.BaseGet(index) Is Nothing) Then
					MyBase.BaseRemoveAt(index)
				End If
				Me.BaseAdd(index, value)
			End Set
		End Property

		Default Overloads ReadOnly Property Item(ByVal nomeAcaoSis As String) As SegurancaAcaoConfigElement
			Get
				' Returns Nothing when no entry has that nomeAcaoSis.
				Return CType(BaseGet(nomeAcaoSis), SegurancaAcaoConfigElement)
			End Get
		End Property

		Public Overloads Function IndexOf(ByVal acao As SegurancaAcaoConfigElement) As Integer
			Return BaseIndexOf(acao)
		End Function

		Public Overloads Sub Add(ByVal acao As SegurancaAcaoConfigElement)
			BaseAdd(acao)
		End Sub

		Protected Overrides Sub BaseAdd(ByVal element As System.Configuration.ConfigurationElement)
			' Passing False asks the base class not to throw when an entry with the same key
			' already exists.
			BaseAdd(element, False)
		End Sub

	End Class
End Namespace
