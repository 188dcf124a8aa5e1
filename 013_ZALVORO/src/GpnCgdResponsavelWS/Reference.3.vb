' Declares the WCF service contract for the cgdresponsavel service, with two lookups,
' buscaAssinaturaResponsavel and buscaAssinaturaResponsavelCalmetecPorCargoSetor, each taking a
' request message and returning a response message. Both use XmlSerializer and an empty SOAP
' action. Each operation lists the request and response types of both operations as known types,
' so the four types must stay serializable together. The client class below is inside an #If False
' block and is not compiled, so changes to it have no effect.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnCgdResponsavelWS

    ''' <summary>
    ''' The contract named by a client endpoint in the config file must equal ConfigurationName,
    ''' otherwise configuration-based clients cannot find their endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cgdresponsavel.gpn.det.servico.example/", ConfigurationName:="GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl")> _
    Public Interface GpnCgdResponsavelRNImpl

        ''' <summary>
        ''' The order of these attributes does not matter; the four known types are the same set as
        ''' on buscaAssinaturaResponsavel.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavel)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelCalmetecPorCargoSetor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")> _
        Function buscaAssinaturaResponsavelCalmetecPorCargoSetor(ByVal request As buscaAssinaturaResponsavelCalmetecPorCargoSetor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse1

        ''' <summary>
        ''' An empty Action sends the request with an empty SOAP action header, and ReplyAction "*"
        ''' stops WCF from requiring a particular action on the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelCalmetecPorCargoSetor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavel)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse))> _
        Function buscaAssinaturaResponsavel(ByVal request As buscaAssinaturaResponsavel1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> buscaAssinaturaResponsavelResponse1
    End Interface

' A second copy of the client: the complete one (raw and convenience methods) is in Reference.2.vb, so this one stays out of the build.
#If False Then
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Partial Public Class GpnCgdResponsavelRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl)
        Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request straight to the channel and returns whatever response message the
        ''' service sends; a fault surfaces as an exception.
        ''' </summary>
        Public Function buscaAssinaturaResponsavelCalmetecPorCargoSetor(ByVal request As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetor1) As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse1 Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl.buscaAssinaturaResponsavelCalmetecPorCargoSetor
            Return MyBase.Channel.buscaAssinaturaResponsavelCalmetecPorCargoSetor(request)
        End Function
        
        ''' <summary>
        ''' Works the same pass-through way as the other operation, using the
        ''' buscaAssinaturaResponsavel request and response types.
        ''' </summary>
        Public Function buscaAssinaturaResponsavel(ByVal request As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavel1) As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelResponse1 Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl.buscaAssinaturaResponsavel
            Return MyBase.Channel.buscaAssinaturaResponsavel(request)
        End Function
    End Class
#End If
End Namespace
