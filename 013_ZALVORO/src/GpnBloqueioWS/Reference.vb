' Declares the WCF service contract for the bloqueio service, with the
' consultaBloqueiosAtivosCondutor query and a parameterless init operation. Both operations use
' XmlSerializer with an empty SOAP action, so the request and response types listed as known types
' must keep their XML attributes in step with the service. The client class below sits inside an
' #If False block and is never compiled, so edits there have no effect.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnBloqueioWS

    ''' <summary>
    ''' A client endpoint's contract attribute in the config file must match ConfigurationName, and
    ''' Namespace sets the XML namespace of the messages.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://bloqueio.gpn.det.servico.example/", ConfigurationName:="GpnBloqueioWS.GpnBloqueioRNImpl"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    Public Interface GpnBloqueioRNImpl

        ''' <summary>
        ''' XmlSerializerFormat makes the System.Xml.Serialization attributes on the message types
        ''' decide the XML, not data contract rules. The known types let the serializer handle each
        ''' of these types in either operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaBloqueiosAtivosCondutor))> _
        Function consultaBloqueiosAtivosCondutor(ByVal request As consultaBloqueiosAtivosCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaBloqueiosAtivosCondutorResponse

        ''' <summary>
        ''' Although init returns nothing, it is not marked one-way, so the call still waits for the
        ''' service's reply and reports faults as exceptions.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaBloqueiosAtivosCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")> _
        Sub init()
    End Interface

' A second copy of the client: the complete one (raw and convenience methods) is in GpnBloqueioWS.vb, so this one stays out of the build.
#If False Then
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Partial Public Class GpnBloqueioRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnBloqueioWS.GpnBloqueioRNImpl)
        Implements ZALVORO.GpnBloqueioWS.GpnBloqueioRNImpl
        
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
        
        Public Function consultaBloqueiosAtivosCondutor(ByVal request As ZALVORO.GpnBloqueioWS.consultaBloqueiosAtivosCondutor1) As ZALVORO.GpnBloqueioWS.consultaBloqueiosAtivosCondutorResponse Implements ZALVORO.GpnBloqueioWS.GpnBloqueioRNImpl.consultaBloqueiosAtivosCondutor
            Return MyBase.Channel.consultaBloqueiosAtivosCondutor(request)
        End Function
        
        Public Sub init() Implements ZALVORO.GpnBloqueioWS.GpnBloqueioRNImpl.init
            MyBase.Channel.init
        End Sub
    End Class
#End If
End Namespace
