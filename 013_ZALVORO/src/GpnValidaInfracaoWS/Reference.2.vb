' Defines the request and response message objects for the listaValidaInfracao and
' cancelaValidaInfracao operations, and a client class that sends them over a channel typed by
' GpnValidaInfracaoRNImpl. A caller passes a validaInfracaoED to one of the client's plain
' methods. That method wraps it in a request message and calls the matching explicit interface
' implementation, which forwards the message to MyBase.Channel. The method then unwraps the
' response message and returns its [return] member. The message classes hold no shared state: each
' carries one body member, set through its second constructor or directly.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnValidaInfracaoWS
    
    ''' <summary>
    ''' IsWrapped makes the serializer put the body inside a listaValidaInfracaoResponse element in
    ''' the given namespace, so the element names here must match what the service sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValidaInfracaoResponse", WrapperNamespace:="http://validainfracao.gpn.det.teltalix.com/",  _
     IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaValidaInfracaoResponse
        
        ''' <summary>
        ''' The element name "return" is given explicitly because the VB field name needs brackets
        ''' as a keyword. Unqualified means the child element carries no namespace, and a response
        ''' with several results arrives as an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://validainfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As validaInfracaoED()
        
        ''' <summary>
        ''' The parameterless constructor lets the message be created empty before it is filled
        ''' during deserialization; [return] stays Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As validaInfracaoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The request message for cancelaValidaInfracao: the wrapper element is cancelaValidaInfracao
    ''' and its single child is arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaValidaInfracao", WrapperNamespace:="http://validainfracao.gpn.det.teltalix.com/",  _
     IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class cancelaValidaInfracao1
        
        ''' <summary>
        ''' No element name is given, so the field name arg0 becomes the XML element name; renaming
        ''' the field changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://validainfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As validaInfracaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As validaInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The response message for cancelaValidaInfracao; unlike the list response, it carries a
    ''' single validaInfracaoED rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaValidaInfracaoResponse", WrapperNamespace:="http://validainfracao.gpn.det.teltalix.com/",  _
     IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class cancelaValidaInfracaoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://validainfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As validaInfracaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As validaInfracaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel and endpoint handling. Implementing the same contract
    ''' interface lets the plain methods below call the channel through the interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnValidaInfracaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnValidaInfracaoRNImpl)
        Implements GpnValidaInfracaoRNImpl
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The endpoint, binding and address are read from the configuration entry with this name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Use this overload to set up the client entirely in code, with no configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is hidden from IntelliSense as Advanced because callers are expected to use the
        ''' unwrapped overload. It sends the whole request message through the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnValidaInfracaoWS_GpnValidaInfracaoRNImpl_listaValidaInfracao(ByVal request As listaValidaInfracao1) As listaValidaInfracaoResponse Implements GpnValidaInfracaoRNImpl.listaValidaInfracao
            Return MyBase.Channel.listaValidaInfracao(request)
        End Function
        
        ''' <summary>
        ''' Builds the request, calls the service and returns the response's array. The result is
        ''' whatever the response deserialized to, including Nothing if no return elements came
        ''' back.
        ''' </summary>
        Public Function listaValidaInfracao(ByVal arg0 As validaInfracaoED) As validaInfracaoED()
            Dim inValue As listaValidaInfracao1 = New listaValidaInfracao1()
            inValue.arg0 = arg0
            ' The cast to the interface is needed because the class member implementing
            ' listaValidaInfracao has a different name. Calling listaValidaInfracao on Me would
            ' resolve to this same method.
            Dim retVal As listaValidaInfracaoResponse = CType(Me,GpnValidaInfracaoRNImpl).listaValidaInfracao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnValidaInfracaoWS_GpnValidaInfracaoRNImpl_cancelaValidaInfracao(ByVal request As cancelaValidaInfracao1) As cancelaValidaInfracaoResponse1 Implements GpnValidaInfracaoRNImpl.cancelaValidaInfracao
            Return MyBase.Channel.cancelaValidaInfracao(request)
        End Function
        
        ''' <summary>
        ''' Works the same way as listaValidaInfracao, but for cancelaValidaInfracao: it returns a
        ''' single validaInfracaoED taken from the response message.
        ''' </summary>
        Public Function cancelaValidaInfracao(ByVal arg0 As validaInfracaoED) As validaInfracaoED
            Dim inValue As cancelaValidaInfracao1 = New cancelaValidaInfracao1()
            inValue.arg0 = arg0
            ' The call again goes through the interface cast so that it reaches the explicit
            ' implementation and the channel.
            Dim retVal As cancelaValidaInfracaoResponse1 = CType(Me,GpnValidaInfracaoRNImpl).cancelaValidaInfracao(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
