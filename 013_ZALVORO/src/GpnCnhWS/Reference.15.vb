Option Strict On
Option Explicit On


Namespace GpnCnhWS
    
    ''' <summary>
    ''' This response wrapper has no body members, so a successful reply carries no data back. The
    ''' wrapper name and namespace must match the element the service returns, or deserializing the
    ''' reply fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoCnhHABResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoCnhHABResponse1
        
        ''' <summary>
        ''' The message formatter creates this reply object through the public parameterless
        ''' constructor when it reads the response. With no body members, it has no other state to
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped means arg0 is sent inside an element named after WrapperName. That name must equal
    ''' the service operation's element name exactly, including case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCNHAutomatico", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCNHAutomatico1
        
        ''' <summary>
        ''' The field name becomes the element name "arg0". Because the form is Unqualified, it is
        ''' written without a namespace even though the wrapper has one. Renaming the field changes
        ''' the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 stays Nothing until it is assigned. A request built this way and sent unchanged
        ''' therefore looks the same as one built with a Nothing argument.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nothing is checked here, so a Nothing argument is accepted and the arg0 element is
        ''' omitted from the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            ' The argument is stored as given. The client's convenience Sub builds the wrapper
            ' with the parameterless constructor and sets arg0 afterwards, which produces the same
            ' request.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This response is empty as well. Completion is signalled only by the call returning without
    ''' an exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCNHAutomaticoResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCNHAutomaticoResponse1
        
        ''' <summary>
        ''' Created by the formatter when the reply is read. The client's recolheCNHAutomatico Sub
        ''' assigns it to a local and does not pass it back to its caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the recolhe operation. It carries one cnhED as arg0 inside an element
    ''' named recolhe. Several wrappers here share this exact layout, so only the wrapper name tells
    ''' the service which operation is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolhe", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolhe1
        
        ''' <summary>
        ''' Order 0 makes arg0 the first element inside the wrapper. With a single member this has
        ''' no visible effect. If another body member is added, the Order values decide the element
        ''' sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client's recolhe Sub uses this constructor and then assigns
        ''' the field itself.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            ' No check is made, so a Nothing cnhED is accepted here and only reaches the service
            ' when the request is sent.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for recolhe. The service signals success only by replying without a fault. A
    ''' fault becomes an exception in the caller, not a flag on this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheResponse1
        
        ''' <summary>
        ''' Needed so the formatter can build the reply. There is nothing to populate after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for corrigeAlteracaoRecolheCnh. Its body is a single cnhED under arg0, laid
    ''' out like recolhe1; the wrapper element name is the only difference on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="corrigeAlteracaoRecolheCnh", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class corrigeAlteracaoRecolheCnh1
        
        ''' <summary>
        ''' This has the same cnhED type as the recolhe request, so one cnhED instance can be handed
        ''' to either operation without conversion.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' arg0 remains Nothing until set. The client's corrigeAlteracaoRecolheCnh Sub sets it
        ''' directly after calling this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            ' Stores the caller's cnhED without validating it. Any content rules are left to the
            ' service side.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper. The element name must match the service's response element, or reading
    ''' the reply fails even though it carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="corrigeAlteracaoRecolheCnhResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class corrigeAlteracaoRecolheCnhResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for verificarDevolucoesPendentes. Unlike most wrappers here, its single body
    ''' member is an andamentoProcessoED rather than a cnhED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificarDevolucoesPendentes", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificarDevolucoesPendentes1
        
        ''' <summary>
        ''' The element name is arg0 and it is written without a namespace prefix, matching the
        ''' other request wrappers in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        ''' <summary>
        ''' Used by the client's verificarDevolucoesPendentes Sub, which assigns arg0 after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            ' Stores the andamentoProcessoED as given. Nothing is rejected here.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for cancelaRecolhimento. It carries one cnhED as arg0, the same layout as
    ''' recolhe1 and cancelaRecolhimentoCnh1; only the wrapper name selects this operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimento", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimento1
        
        ''' <summary>
        ''' Order 0 and unqualified form match the other single-argument wrappers. Changing either
        ''' alters the request XML the service parses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client's cancelaRecolhimento Sub fills it in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            ' The value passed in is kept as is, and a Nothing argument is allowed.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for cancelaRecolhimento. Returning without an exception is the only success
    ''' signal the caller gets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for substituiRecolhimentoInterno. It has the same single-cnhED body as the
    ''' other replace and cancel wrappers, told apart only by its wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimentoInterno", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimentoInterno1
        
        ''' <summary>
        ''' The body member is a cnhED serialized as an unqualified arg0 element, first in the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' Used by the client's substituiRecolhimentoInterno Sub before it sets arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            ' Stores the argument unchecked.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for substituiRecolhimentoInterno. It is read by the formatter and then
    ''' discarded by the convenience Sub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimentoInternoResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimentoInternoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for cancelaRecolhimentoCnh. It takes a cnhED, whereas the similarly named
    ''' cancelaRecolhimentoCnhHAB takes a recRecolhimentoCnhCobolED; the two wrapper names differ
    ''' only by that suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoCnh", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoCnh1
        
        ''' <summary>
        ''' The single cnhED body member, first in order and unqualified like every request member
        ''' in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        ''' <summary>
        ''' arg0 starts as Nothing. The client's cancelaRecolhimentoCnh Sub sets it after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            ' Keeps the caller's cnhED reference without any checks.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy over a WCF channel. A service fault or transport failure surfaces as an exception from
    ''' the calling method. After such a failure the channel is left faulted, and the client must be
    ''' aborted and replaced, not reused.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnCnhRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnCnhWS.GpnCnhRNImpl)
        Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl
        
        ''' <summary>
        ''' The parameterless form needs exactly one client endpoint for this contract in the
        ''' application configuration, or construction fails.
        ''' </summary>
        Public Sub New()
            ' ClientBase resolves the endpoint from configuration here. Building the client does
            ' not contact the service; the first operation call does.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects a client endpoint entry from configuration. Binding and behaviours come
        ''' from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' If no client endpoint entry with this name exists for the contract, the constructor
            ' throws instead of returning a half-built client.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named configuration entry. Binding
        ''' settings still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string has to form a valid endpoint address. An invalid one fails here, at
            ' construction, before any call is made.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string form, but an EndpointAddress can also carry identity and address
            ' headers, which are then applied to every call made through this client.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This form reads no configuration at all. The caller supplies the binding and address,
        ''' which must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing here is read from configuration, so any binding mismatch, such as message
            ' version or security mode, only shows up when the first call is made.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract method, hidden from IntelliSense by
        ''' EditorBrowsable. It forwards the wrapped request message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_substituiRecolhimento(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimento1) As ZALVORO.GpnCnhWS.substituiRecolhimentoResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.substituiRecolhimento
            ' ClientBase.Channel is the typed channel behind this client. If Open was not called,
            ' the first call through it opens the client, and later calls reuse the same channel.
            Return MyBase.Channel.substituiRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that builds the request wrapper from a single argument. The reply is
        ''' not returned, so callers learn only success or an exception.
        ''' </summary>
        Public Sub substituiRecolhimento(ByVal arg0 As cnhED)
            ' A new wrapper is built for each call, so separate calls never share a request
            ' object. For example, substituiRecolhimento(x) sends a substituiRecolhimento element
            ' whose arg0 is x.
            Dim inValue As ZALVORO.GpnCnhWS.substituiRecolhimento1 = New ZALVORO.GpnCnhWS.substituiRecolhimento1()
            ' The field is set directly instead of using the one-argument constructor, with the
            ' same effect on the request.
            inValue.arg0 = arg0
            ' Casting to the contract interface routes the call through the explicit
            ' implementation above and so onto the channel. Calling the public Sub of the same
            ' name here would recurse.
            Dim retVal As ZALVORO.GpnCnhWS.substituiRecolhimentoResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).substituiRecolhimento(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the wrapped request to the channel and returns its reply wrapper. This is the
        ''' only path on which the caller can see that reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_verificaRecolhimentosDivergentes(ByVal request As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes1) As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.verificaRecolhimentosDivergentes
            Return MyBase.Channel.verificaRecolhimentosDivergentes(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in verificaRecolhimentosDivergentes1 and sends it. To inspect the reply
        ''' wrapper, call the operation through a GpnCnhRNImpl reference, because this Sub keeps the
        ''' reply in a local.
        ''' </summary>
        Public Sub verificaRecolhimentosDivergentes(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes1 = New ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes1()
            inValue.arg0 = arg0
            ' Going through the interface reaches the explicit implementation above, which is the
            ' method that touches the channel.
            Dim retVal As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).verificaRecolhimentosDivergentes(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the devolveCnh request to the channel unchanged and returns the channel's reply
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_devolveCnh(ByVal request As ZALVORO.GpnCnhWS.devolveCnh1) As ZALVORO.GpnCnhWS.devolveCnhResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.devolveCnh
            Return MyBase.Channel.devolveCnh(request)
        End Function
        
        ''' <summary>
        ''' Builds a devolveCnh1 around the cnhED and sends it. Like the other Subs here, it reports
        ''' failure only by throwing.
        ''' </summary>
        Public Sub devolveCnh(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.devolveCnh1 = New ZALVORO.GpnCnhWS.devolveCnh1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.devolveCnhResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).devolveCnh(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the cancelaRecolhimentoInterno request straight through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_cancelaRecolhimentoInterno(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.cancelaRecolhimentoInterno
            Return MyBase.Channel.cancelaRecolhimentoInterno(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED for cancelaRecolhimentoInterno. It is not the same operation as
        ''' cancelaRecolhimento, despite taking the same argument type.
        ''' </summary>
        Public Sub cancelaRecolhimentoInterno(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno1 = New ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).cancelaRecolhimentoInterno(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the substituiRecolhimentoCnh request through to the channel and returns the
        ''' channel's reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_substituiRecolhimentoCnh(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimentoCnh1) As ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.substituiRecolhimentoCnh
            Return MyBase.Channel.substituiRecolhimentoCnh(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in substituiRecolhimentoCnh1 and sends it through the interface cast.
        ''' The reply is kept in a local and not returned.
        ''' </summary>
        Public Sub substituiRecolhimentoCnh(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.substituiRecolhimentoCnh1 = New ZALVORO.GpnCnhWS.substituiRecolhimentoCnh1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).substituiRecolhimentoCnh(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the cancelaRecolhimentoCnhHAB request, whose arg0 is a
        ''' recRecolhimentoCnhCobolED, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_cancelaRecolhimentoCnhHAB(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.cancelaRecolhimentoCnhHAB
            Return MyBase.Channel.cancelaRecolhimentoCnhHAB(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other cancel and replace operations, this one takes a
        ''' recRecolhimentoCnhCobolED, not a cnhED. Passing the record of another type will not
        ''' compile.
        ''' </summary>
        Public Sub cancelaRecolhimentoCnhHAB(ByVal arg0 As recRecolhimentoCnhCobolED)
            ' The wrapper is created empty and arg0 is assigned next, the same two-step pattern as
            ' every convenience Sub here.
            Dim inValue As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB1 = New ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).cancelaRecolhimentoCnhHAB(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the recolheCNHAutomatico request, carrying a processoPenalidadeED, to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_recolheCNHAutomatico(ByVal request As ZALVORO.GpnCnhWS.recolheCNHAutomatico1) As ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.recolheCNHAutomatico
            Return MyBase.Channel.recolheCNHAutomatico(request)
        End Function
        
        ''' <summary>
        ''' This operation takes a processoPenalidadeED rather than a cnhED.
        ''' </summary>
        Public Sub recolheCNHAutomatico(ByVal arg0 As processoPenalidadeED)
            ' The processoPenalidadeED is placed in recolheCNHAutomatico1, whose empty reply the
            ' call then discards.
            Dim inValue As ZALVORO.GpnCnhWS.recolheCNHAutomatico1 = New ZALVORO.GpnCnhWS.recolheCNHAutomatico1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).recolheCNHAutomatico(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the recolhe request to the channel and returns the empty recolheResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_recolhe(ByVal request As ZALVORO.GpnCnhWS.recolhe1) As ZALVORO.GpnCnhWS.recolheResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.recolhe
            Return MyBase.Channel.recolhe(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in recolhe1. This is a different operation from recolheCnh below, even
        ''' though both take a cnhED.
        ''' </summary>
        Public Sub recolhe(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.recolhe1 = New ZALVORO.GpnCnhWS.recolhe1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.recolheResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).recolhe(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the recolheCnh request to the channel and returns the channel's reply wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_recolheCnh(ByVal request As ZALVORO.GpnCnhWS.recolheCnh1) As ZALVORO.GpnCnhWS.recolheCnhResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.recolheCnh
            Return MyBase.Channel.recolheCnh(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in recolheCnh1. Choosing between this Sub and recolhe selects the
        ''' service operation, since the argument type is the same.
        ''' </summary>
        Public Sub recolheCnh(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.recolheCnh1 = New ZALVORO.GpnCnhWS.recolheCnh1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.recolheCnhResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).recolheCnh(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the corrigeAlteracaoRecolheCnh request through and returns the empty reply
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_corrigeAlteracaoRecolheCnh(ByVal request As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh1) As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.corrigeAlteracaoRecolheCnh
            Return MyBase.Channel.corrigeAlteracaoRecolheCnh(request)
        End Function
        
        ''' <summary>
        ''' Builds corrigeAlteracaoRecolheCnh1 from the cnhED and sends it. Success is known only
        ''' from the absence of an exception.
        ''' </summary>
        Public Sub corrigeAlteracaoRecolheCnh(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh1 = New ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).corrigeAlteracaoRecolheCnh(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the verificarDevolucoesPendentes request, holding an andamentoProcessoED, to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_verificarDevolucoesPendentes(ByVal request As ZALVORO.GpnCnhWS.verificarDevolucoesPendentes1) As ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.verificarDevolucoesPendentes
            Return MyBase.Channel.verificarDevolucoesPendentes(request)
        End Function
        
        ''' <summary>
        ''' This operation is driven by an andamentoProcessoED, not a cnhED.
        ''' </summary>
        Public Sub verificarDevolucoesPendentes(ByVal arg0 As andamentoProcessoED)
            ' Wraps the andamentoProcessoED. Any reply content stays in the local retVal and is
            ' not returned to the caller.
            Dim inValue As ZALVORO.GpnCnhWS.verificarDevolucoesPendentes1 = New ZALVORO.GpnCnhWS.verificarDevolucoesPendentes1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).verificarDevolucoesPendentes(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the cancelaRecolhimento request through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_cancelaRecolhimento(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimento1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.cancelaRecolhimento
            Return MyBase.Channel.cancelaRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in cancelaRecolhimento1 and sends it. The empty reply is discarded.
        ''' </summary>
        Public Sub cancelaRecolhimento(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.cancelaRecolhimento1 = New ZALVORO.GpnCnhWS.cancelaRecolhimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).cancelaRecolhimento(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the substituiRecolhimentoInterno request to the channel and returns its empty
        ''' reply wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_substituiRecolhimentoInterno(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimentoInterno1) As ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.substituiRecolhimentoInterno
            Return MyBase.Channel.substituiRecolhimentoInterno(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED for substituiRecolhimentoInterno, which is distinct from
        ''' substituiRecolhimento and substituiRecolhimentoCnh, though all three take a cnhED.
        ''' </summary>
        Public Sub substituiRecolhimentoInterno(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.substituiRecolhimentoInterno1 = New ZALVORO.GpnCnhWS.substituiRecolhimentoInterno1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).substituiRecolhimentoInterno(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the cancelaRecolhimentoCnh request to the channel and returns the channel's
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCnhWS_GpnCnhRNImpl_cancelaRecolhimentoCnh(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse1 Implements ZALVORO.GpnCnhWS.GpnCnhRNImpl.cancelaRecolhimentoCnh
            Return MyBase.Channel.cancelaRecolhimentoCnh(request)
        End Function
        
        ''' <summary>
        ''' Wraps the cnhED in cancelaRecolhimentoCnh1. If a cancel of the recRecolhimentoCnhCobolED
        ''' kind is needed, use cancelaRecolhimentoCnhHAB instead.
        ''' </summary>
        Public Sub cancelaRecolhimentoCnh(ByVal arg0 As cnhED)
            Dim inValue As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh1 = New ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse1 = CType(Me,ZALVORO.GpnCnhWS.GpnCnhRNImpl).cancelaRecolhimentoCnh(inValue)
        End Sub
    End Class
End Namespace
