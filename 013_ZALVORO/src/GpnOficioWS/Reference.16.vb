Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnOficioWS
    
    ''' <summary>
    ''' Reply for the list-by-process operation. The wrapper name and namespace must match the
    ''' element the service sends, or the reply cannot be read into this type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="listaOficiosGeradosOuEnviadosPorCodProcResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class listaOficiosGeradosOuEnviadosPorCodProcResponse
        
        ''' <summary>
        ''' The element name comes from the Namespace and Order here, not from the VB field, so the
        ''' wire shape survives a rename of the field only while these attributes stay.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As oficioED()
        
        ''' <summary>
        ''' Leaves [return] as Nothing; the field is filled afterwards, either by assignment or when
        ''' a reply is read into the instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference itself, so later changes to that array's items show
        ''' through this wrapper until it is serialized.
        ''' </summary>
        Public Sub New(ByVal [return] As oficioED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consultaListProcessosPorOficio: the single oficioED goes inside a
    ''' consultaListProcessosPorOficio element. Only WrapperName reaches the wire, so the class
    ''' name, with its trailing 1, can change without changing the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaListProcessosPorOficio", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class consultaListProcessosPorOficio1
        
        ''' <summary>
        ''' With no name given, the body element takes the field name, so renaming arg0 changes the
        ''' element the service receives.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The bare-argument client overload creates the wrapper through
        ''' this constructor and sets arg0 on the next line.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same result as the parameterless constructor followed by setting arg0. The client's
        ''' bare-argument methods use the parameterless form instead.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper read by consultaListProcessosPorOficio in the client, which hands back only
    ''' the [return] array and drops the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaListProcessosPorOficioResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class consultaListProcessosPorOficioResponse
        
        ''' <summary>
        ''' Same unwrapped-array rule: every processoOficioED arrives as a separate "return"
        ''' element.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoOficioED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoOficioED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consultaSimples. The body is the consultaSimples element with one arg0
    ''' child holding an oficioED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaSimples", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples1
        
        ''' <summary>
        ''' Form Unqualified writes arg0 without a namespace, while the wrapper element around it
        ''' carries the service namespace. Every body member in these wrappers uses the same
        ''' pairing.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for consultaSimples. The client overload returns its [return] directly, so a
    ''' reply without that element gives the caller Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' A single object rather than an array; the element name "return" comes from the bracketed
        ''' field name.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As oficioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for gera, carrying one oficioED as arg0. In the client, gera, preview and
    ''' altera all take one oficioED and return a pdfED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="gera", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class gera1
        
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for gera. The client's gera returns only the pdfED it holds and drops the
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="geraResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class geraResponse1
        
        ''' <summary>
        ''' The generated document comes back inside a pdfED, the same type that preview and altera
        ''' return.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for enviarEmail, whose client overload is a Sub taking a single emailED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="enviarEmail", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class enviarEmail1
        
        ''' <summary>
        ''' The request body holds an emailED rather than an oficioED, unlike most operations in
        ''' this file.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As emailED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply has no body members: it is an empty wrapper. It carries no data, but the call
    ''' still waits for it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="enviarEmailResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class enviarEmailResponse1
        
        ''' <summary>
        ''' This is the only constructor because there is no field to set. The client never
        ''' constructs this type; instances come back from the channel call in enviarEmail.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for confirmaEmailEnviado. One oficioED goes in, and the matching reply
    ''' wrapper below returns an oficioED too.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="confirmaEmailEnviado", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class confirmaEmailEnviado1
        
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for confirmaEmailEnviado. Its [return] is a single oficioED, the same type the
    ''' request sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="confirmaEmailEnviadoResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class confirmaEmailEnviadoResponse1
        
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As oficioED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for localizar. Among the wrappers here it is the only one with two body
    ''' members, and those members differ only in type and Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="localizar", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class localizar1
        
        ''' <summary>
        ''' Order 0 writes arg0 first in the localizar body, ahead of arg1.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 in the body. Swapping the Order values changes the
        ''' element sequence the service reads.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Leaves both members Nothing. The client overload sets arg0 and arg1 one by one after
        ''' calling this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order here matches the Order values, but the element order on the wire
        ''' comes only from the attributes, not from this constructor.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for localizar. Unlike the request class, its name matches the WrapperName
    ''' exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <MessageContractAttribute(IsWrapped:=true, WrapperName:="localizarResponse", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class localizarResponse
        
        <MessageBodyMemberAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As oficioED()
        
        ''' <summary>
        ''' Leaves [return] as Nothing until a reply is read into the instance or the field is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As oficioED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation appears twice. One form takes and returns the message wrapper types and
    ''' implements the interface. The other takes bare arguments, builds the wrapper and unwraps the
    ''' reply. Once the channel has faulted, an instance cannot be reused; create a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnOficioRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnOficioWS.GpnOficioRNImpl)
        Implements GpnOficioWS.GpnOficioRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. It throws when
        ''' no endpoint, or more than one, is configured for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint element from configuration, which removes the ambiguity
        ''' when several endpoints serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The given address replaces the one in the named endpoint configuration; binding and
        ''' behaviours still come from that configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the String form, but an EndpointAddress object can carry identity and headers
        ''' along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied in code, so no endpoint configuration is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Timeouts, security and message size limits all come from the Binding object passed
            ' in.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' There is no wrapper class for this call, so its message shape comes entirely from the
        ''' interface declaration.
        ''' </summary>
        Public Sub teste() Implements GpnOficioWS.GpnOficioRNImpl.teste
            ' ClientBase opens the underlying channel on the first call through Channel if it is
            ' not open yet; later calls reuse it.
            MyBase.Channel.teste
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense under default settings; callers normally use the overload below
        ''' that takes bare arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function adicionaAnexosEmail(ByVal request As adicionaAnexosEmail1) As adicionaAnexosEmailResponse1 Implements GpnOficioWS.GpnOficioRNImpl.adicionaAnexosEmail
            ' Passes the wrapper to the channel unchanged. This form returns the whole reply
            ' object instead of only its [return] field.
            Return MyBase.Channel.adicionaAnexosEmail(request)
        End Function
        
        ''' <summary>
        ''' Puts the emailED and the pdfED into the request as arg0 and arg1. It then returns the
        ''' emailED the service sends back, taken from the reply's [return] field; the reply wrapper
        ''' itself is dropped.
        ''' </summary>
        Public Function adicionaAnexosEmail(ByVal arg0 As emailED, ByVal arg1 As pdfED) As emailED
            Dim inValue As adicionaAnexosEmail1 = New adicionaAnexosEmail1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast sends the call through the interface member, whatever its VB name, which
            ' then goes to the channel.
            Dim retVal As adicionaAnexosEmailResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).adicionaAnexosEmail(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name leaves "preview" free for the bare-argument overload. Code reaches
        ''' this member through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_preview(ByVal request As preview1) As previewResponse1 Implements GpnOficioWS.GpnOficioRNImpl.preview
            ' Hands the request wrapper to the channel under the interface's preview operation.
            ' This member serves as the interface implementation slot.
            Return MyBase.Channel.preview(request)
        End Function
        
        ''' <summary>
        ''' Wraps the oficioED in preview1 and calls through the interface, which ends in the
        ''' channel. It returns only the pdfED from the reply.
        ''' </summary>
        Public Function preview(ByVal arg0 As oficioED) As pdfED
            Dim inValue As preview1 = New preview1()
            inValue.arg0 = arg0
            Dim retVal As previewResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).preview(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike preview, the interface member here keeps its plain name. It and the two-argument
        ''' Sub below differ in parameter count, so the two overloads can share that name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function enviaEmailOficio(ByVal request As enviaEmailOficio1) As enviaEmailOficioResponse1 Implements GpnOficioWS.GpnOficioRNImpl.enviaEmailOficio
            Return MyBase.Channel.enviaEmailOficio(request)
        End Function
        
        ''' <summary>
        ''' Wraps an oficioED and a pdfED as arg0 and arg1 of the enviaEmailOficio request. Nothing
        ''' is returned to the caller.
        ''' </summary>
        Public Sub enviaEmailOficio(ByVal arg0 As oficioED, ByVal arg1 As pdfED)
            Dim inValue As enviaEmailOficio1 = New enviaEmailOficio1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' retVal is never read, but the call still blocks for the reply, so a fault returned
            ' by the service is raised here as an exception.
            Dim retVal As enviaEmailOficioResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).enviaEmailOficio(inValue)
        End Sub
        
        ''' <summary>
        ''' Receives the wrapper that consultaCategoriaCondutor below builds, reached through the
        ''' interface cast, and passes it to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_consultaCategoriaCondutor(ByVal request As consultaCategoriaCondutor1) As consultaCategoriaCondutorResponse1 Implements GpnOficioWS.GpnOficioRNImpl.consultaCategoriaCondutor
            Return MyBase.Channel.consultaCategoriaCondutor(request)
        End Function
        
        ''' <summary>
        ''' The result arrives as a plain String; any structure inside it is up to the service.
        ''' </summary>
        Public Function consultaCategoriaCondutor(ByVal arg0 As oficioED) As String
            ' A reply without a return element leaves [return] as Nothing, and that value reaches
            ' the caller rather than an empty String.
            Dim inValue As consultaCategoriaCondutor1 = New consultaCategoriaCondutor1()
            inValue.arg0 = arg0
            Dim retVal As consultaCategoriaCondutorResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).consultaCategoriaCondutor(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel call for altera. The reply type alteraResponse1 carries the pdfED that altera
        ''' below returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_altera(ByVal request As altera1) As alteraResponse1 Implements GpnOficioWS.GpnOficioRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Same shape as gera and preview: one oficioED in, one pdfED out.
        ''' </summary>
        Public Function altera(ByVal arg0 As oficioED) As pdfED
            Dim inValue As altera1 = New altera1()
            inValue.arg0 = arg0
            Dim retVal As alteraResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike most reply types here, the name preparaResponse has no numeric suffix, as with
        ''' listaCFCResponse. Only its [return] field is used below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_prepara(ByVal request As prepara1) As preparaResponse Implements GpnOficioWS.GpnOficioRNImpl.prepara
            Return MyBase.Channel.prepara(request)
        End Function
        
        ''' <summary>
        ''' prepara and listaCFC both return a String array, built from repeated "return" elements.
        ''' </summary>
        Public Function prepara(ByVal arg0 As oficioED) As String()
            Dim inValue As prepara1 = New prepara1()
            inValue.arg0 = arg0
            Dim retVal As preparaResponse = CType(Me,GpnOficioWS.GpnOficioRNImpl).prepara(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Reached from consultaUltimoDestinatario below through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_consultaUltimoDestinatario(ByVal request As consultaUltimoDestinatario1) As consultaUltimoDestinatarioResponse1 Implements GpnOficioWS.GpnOficioRNImpl.consultaUltimoDestinatario
            Return MyBase.Channel.consultaUltimoDestinatario(request)
        End Function
        
        ''' <summary>
        ''' Wraps the oficioED and returns the String from the reply unchanged, without parsing or
        ''' trimming it.
        ''' </summary>
        Public Function consultaUltimoDestinatario(ByVal arg0 As oficioED) As String
            Dim inValue As consultaUltimoDestinatario1 = New consultaUltimoDestinatario1()
            inValue.arg0 = arg0
            Dim retVal As consultaUltimoDestinatarioResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).consultaUltimoDestinatario(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_listaCFC(ByVal request As listaCFC1) As listaCFCResponse Implements GpnOficioWS.GpnOficioRNImpl.listaCFC
            Return MyBase.Channel.listaCFC(request)
        End Function
        
        ''' <summary>
        ''' Returns the String array from the reply as it arrives, the same return shape as prepara.
        ''' </summary>
        Public Function listaCFC(ByVal arg0 As oficioED) As String()
            Dim inValue As listaCFC1 = New listaCFC1()
            inValue.arg0 = arg0
            Dim retVal As listaCFCResponse = CType(Me,GpnOficioWS.GpnOficioRNImpl).listaCFC(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel call for cancela. The reply holds a single oficioED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_cancela(ByVal request As cancela1) As cancelaResponse1 Implements GpnOficioWS.GpnOficioRNImpl.cancela
            Return MyBase.Channel.cancela(request)
        End Function
        
        ''' <summary>
        ''' Sends an oficioED and returns the oficioED in the reply. That object is read from the
        ''' response, not the argument that was passed in.
        ''' </summary>
        Public Function cancela(ByVal arg0 As oficioED) As oficioED
            Dim inValue As cancela1 = New cancela1()
            inValue.arg0 = arg0
            Dim retVal As cancelaResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).cancela(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Takes the listaOficiosGeradosOuEnviadosPorCodProc1 wrapper and returns the reply wrapper
        ''' declared first in this namespace, whose name has no numeric suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_listaOficiosGeradosOuEnviadosPorCodProc(ByVal request As listaOficiosGeradosOuEnviadosPorCodProc1) As listaOficiosGeradosOuEnviadosPorCodProcResponse Implements GpnOficioWS.GpnOficioRNImpl.listaOficiosGeradosOuEnviadosPorCodProc
            Return MyBase.Channel.listaOficiosGeradosOuEnviadosPorCodProc(request)
        End Function
        
        ''' <summary>
        ''' This lookup takes a processoOficioED, not an oficioED, and returns every letter linked
        ''' to it.
        ''' </summary>
        Public Function listaOficiosGeradosOuEnviadosPorCodProc(ByVal arg0 As processoOficioED) As oficioED()
            ' The processoOficioED becomes arg0 of the request wrapper.
            Dim inValue As listaOficiosGeradosOuEnviadosPorCodProc1 = New listaOficiosGeradosOuEnviadosPorCodProc1()
            inValue.arg0 = arg0
            ' Takes [return] from the reply wrapper and returns that oficioED array as it stands.
            Dim retVal As listaOficiosGeradosOuEnviadosPorCodProcResponse = CType(Me,GpnOficioWS.GpnOficioRNImpl).listaOficiosGeradosOuEnviadosPorCodProc(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_consultaListProcessosPorOficio(ByVal request As consultaListProcessosPorOficio1) As consultaListProcessosPorOficioResponse Implements GpnOficioWS.GpnOficioRNImpl.consultaListProcessosPorOficio
            Return MyBase.Channel.consultaListProcessosPorOficio(request)
        End Function
        
        ''' <summary>
        ''' The types run opposite to listaOficiosGeradosOuEnviadosPorCodProc: an oficioED goes in
        ''' and an array of processoOficioED comes back.
        ''' </summary>
        Public Function consultaListProcessosPorOficio(ByVal arg0 As oficioED) As processoOficioED()
            Dim inValue As consultaListProcessosPorOficio1 = New consultaListProcessosPorOficio1()
            inValue.arg0 = arg0
            Dim retVal As consultaListProcessosPorOficioResponse = CType(Me,GpnOficioWS.GpnOficioRNImpl).consultaListProcessosPorOficio(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Channel call for consultaSimples, using the consultaSimples1 and
        ''' consultaSimplesResponse1 wrappers declared above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnOficioWS.GpnOficioRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' One oficioED in and one oficioED out. The result is whatever the reply's [return]
        ''' element held.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As oficioED) As oficioED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_gera(ByVal request As gera1) As geraResponse1 Implements GpnOficioWS.GpnOficioRNImpl.gera
            Return MyBase.Channel.gera(request)
        End Function
        
        ''' <summary>
        ''' Wraps the oficioED in gera1 and returns the pdfED held in geraResponse1.
        ''' </summary>
        Public Function gera(ByVal arg0 As oficioED) As pdfED
            Dim inValue As gera1 = New gera1()
            inValue.arg0 = arg0
            Dim retVal As geraResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).gera(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Returns the empty enviarEmailResponse1 wrapper. Callers using this form get an object
        ''' with no data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_enviarEmail(ByVal request As enviarEmail1) As enviarEmailResponse1 Implements GpnOficioWS.GpnOficioRNImpl.enviarEmail
            Return MyBase.Channel.enviarEmail(request)
        End Function
        
        ''' <summary>
        ''' Sends only an emailED. Unlike enviaEmailOficio, which sends an oficioED together with a
        ''' pdfED, no oficioED is involved here.
        ''' </summary>
        Public Sub enviarEmail(ByVal arg0 As emailED)
            Dim inValue As enviarEmail1 = New enviarEmail1()
            inValue.arg0 = arg0
            ' As with enviaEmailOficio, the empty reply is discarded after it arrives.
            Dim retVal As enviarEmailResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).enviarEmail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnOficioWS_GpnOficioRNImpl_confirmaEmailEnviado(ByVal request As confirmaEmailEnviado1) As confirmaEmailEnviadoResponse1 Implements GpnOficioWS.GpnOficioRNImpl.confirmaEmailEnviado
            Return MyBase.Channel.confirmaEmailEnviado(request)
        End Function
        
        ''' <summary>
        ''' Wraps the oficioED in confirmaEmailEnviado1 and returns the oficioED from the reply's
        ''' [return] field.
        ''' </summary>
        Public Function confirmaEmailEnviado(ByVal arg0 As oficioED) As oficioED
            Dim inValue As confirmaEmailEnviado1 = New confirmaEmailEnviado1()
            inValue.arg0 = arg0
            Dim retVal As confirmaEmailEnviadoResponse1 = CType(Me,GpnOficioWS.GpnOficioRNImpl).confirmaEmailEnviado(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' As with adicionaAnexosEmail and enviaEmailOficio, the interface member keeps its plain
        ''' name. Parameter count, one wrapper versus two bare arguments, tells it apart from the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function localizar(ByVal request As localizar1) As localizarResponse Implements GpnOficioWS.GpnOficioRNImpl.localizar
            Return MyBase.Channel.localizar(request)
        End Function
        
        ''' <summary>
        ''' arg1 travels second in the body, following the Order values declared on localizar1.
        ''' </summary>
        Public Function localizar(ByVal arg0 As oficioED, ByVal arg1 As propriedadesLista) As oficioED()
            ' The new localizar1 starts with both members as Nothing, so both are set before the
            ' call.
            Dim inValue As localizar1 = New localizar1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast routes the call to the wrapper-taking localizar above, and the [return]
            ' array of its reply is handed back.
            Dim retVal As localizarResponse = CType(Me,GpnOficioWS.GpnOficioRNImpl).localizar(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
