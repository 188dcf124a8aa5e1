' Maps the proxy element of prInfraConfig: a ProxyImplem choice and two Boolean flags, seguranca
' and contabilizacao, both True unless the attribute says otherwise.
Imports System.Configuration
Imports Teltalix.Infra.Proxy

Namespace Configuracao

    Public Class ProxyConfigElement
        Inherits ConfigurationElement

        ''' <summary>
        ''' Has no DefaultValue and no IsRequired, so the attribute may be omitted.
        ''' </summary>
        <ConfigurationProperty("implementacao")> _
        Public Property Implementacao() As ProxyImplem
            Get
                Return CType(Me("implementacao"), ProxyImplem)
            End Get
            Set(ByVal value As ProxyImplem)
                Me("implementacao") = value
            End Set
        End Property

        ''' <summary>
        ''' A plain flag, distinct from the seguranca element that PRInfraConfig maps to
        ''' SegurancaConfigElement.
        ''' </summary>
        <ConfigurationProperty("seguranca", DefaultValue:=True)> _
        Public Property Seguranca() As Boolean
            Get
                Return CBool(Me("seguranca"))
            End Get
            Set(ByVal value As Boolean)
                Me("seguranca") = value
            End Set
        End Property
        <ConfigurationProperty("contabilizacao", DefaultValue:=True)> _
          Public Property Contabilizacao() As Boolean
            Get
                Return CBool(Me("contabilizacao"))
            End Get
            Set(ByVal value As Boolean)
                Me("contabilizacao") = value
            End Set
        End Property
    End Class
End Namespace
