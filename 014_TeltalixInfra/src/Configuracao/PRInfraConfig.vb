' Reads the prInfraConfig section of the application's web.config or app.config and exposes its
' three optional child elements, proxy, persist and seguranca, each mapped by its own
' ConfigurationElement class. GetPRInfraConfig is the entry point, and it never returns Nothing
' because a missing section is replaced by a default instance.
Imports System.Configuration

Namespace Configuracao

	Public Class PRInfraConfig
		Inherits ConfigurationSection

		Public Const SectionName As String = "prInfraConfig"

		''' <summary>
		''' Recupera uma instância da classe PRInfraConfig, com as informações de configuração lidas do arquivo 
		''' de configuração (web.config ou app.config) da aplicação.
		''' </summary>
		Public Shared Function GetPRInfraConfig() As PRInfraConfig
			Dim cfg As ConfigurationSection
			Try
				' GetSection yields Nothing when the section is not declared; a malformed section
				' throws and is wrapped below.
				cfg = CType(ConfigurationManager.GetSection(SectionName), ConfigurationSection)
				If IsNothing(cfg) Then
					cfg = New PRInfraConfig
				End If
			Catch ex As Exception
				Throw New ConfigurationErrorsException("Erro ao obter seção ' prInfraConfig' do arquivo de configuração da aplicação.", ex)
			End Try

			' Throws InvalidCastException, outside the Try, if the name is registered to a
			' different section type.
			Return CType(cfg, PRInfraConfig)
		End Function

		<ConfigurationProperty("proxy", IsRequired:=False)> _
		Public Property Proxy() As ProxyConfigElement
			Get
				Return CType(Me("proxy"), ProxyConfigElement)
			End Get
			Set(ByVal value As ProxyConfigElement)
				Me("proxy") = value
			End Set
		End Property

		<ConfigurationProperty("persist", IsRequired:=False)> _
		Public Property Persist() As PersistConfigElement
			Get
				Return CType(Me("persist"), PersistConfigElement)
			End Get
			Set(ByVal value As PersistConfigElement)
				Me("persist") = value
			End Set
		End Property
		<ConfigurationProperty("seguranca", IsRequired:=False)> _
		Public Property Seguranca() As SegurancaConfigElement
			Get
				Return CType(Me("seguranca"), SegurancaConfigElement)
			End Get
			Set(ByVal value As SegurancaConfigElement)
				Me("seguranca") = value
			End Set
		End Property

	End Class
End Namespace
