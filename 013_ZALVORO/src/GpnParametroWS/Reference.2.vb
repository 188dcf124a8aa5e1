' Defines the request and response message contracts and a client proxy for a SOAP parameter
' service; every message class shown here uses the same wrapper namespace. Each convenience method
' on GpnParametroRNImplClient builds a request wrapper, copies its arguments into the arg0 and
' arg1 fields, and passes the wrapper to the matching interface method. That method forwards it
' over ClientBase's Channel, and the function versions then hand back the [return] field of the
' response wrapper. The message classes hold no logic: their attributes fix the element names, the
' namespace and the body member order, so the attributes must keep matching what the service
' expects.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnParametroWS
    
    ''' <summary>
    ''' The reply to alteraValorParametro has no body members, so it arrives as an empty
    ''' alteraValorParametroResponse wrapper element. For that reason the client exposes
    ''' alteraValorParametro as a Sub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="alteraValorParametroResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class alteraValorParametroResponse1
        
        ''' <summary>
        ''' Parameterless constructor, so the message can be created with nothing filled in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for consulta. IsWrapped:=true puts arg0 inside a consulta element in the
    ''' service namespace rather than sending it as a bare body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class consulta1
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first child of the wrapper. Form Unqualified writes the arg0
        ''' element without a namespace, so only the wrapper is namespace-qualified. No explicit
        ''' element name is given, so renaming the field would also rename the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client's consulta creates the request this way and assigns
        ''' arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference as given, without any check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reads the consultaResponse wrapper that comes back from the service. Its single [return]
    ''' member is what the client's consulta function returns to its caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        ''' <summary>
        ''' The brackets are needed only because Return is a Visual Basic keyword; the element name
        ''' used on the wire is still return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills [return] directly, which is handy when a response object is built by hand.
        ''' </summary>
        Public Sub New(ByVal [return] As parametroED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as consulta1, but it carries a valorParametroED inside a consultaValorParametro
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaValorParametro", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaValorParametro1
        
        ''' <summary>
        ''' Single body member at position 0 and unqualified, matching the layout of the other
        ''' single-argument requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaValorParametro. The client unwraps its [return] field and returns it as a
    ''' valorParametroED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaValorParametroResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaValorParametroResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As valorParametroED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for desativa, carrying one parametroED. Its reply, desativaResponse1, has no body,
    ''' so the client method returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class desativa1
        
        ''' <summary>
        ''' The only payload of the desativa call. The service receives whatever this reference
        ''' holds when the request is serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper. Receiving it only means the desativa call came back; no data is read
    ''' from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for altera with a single parametroED. Apart from the wrapper name it has the same
    ''' layout as desativa1 and inclui1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class altera1
        
        ''' <summary>
        ''' Position 0, unqualified element inside the altera wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for altera, so the client's altera is a Sub.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for desativaValorParametro. It carries a valorParametroED, whereas desativa1 carries
    ''' a parametroED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativaValorParametro", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class desativaValorParametro1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for desativaValorParametro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativaValorParametroResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class desativaValorParametroResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request class shown with two body members: a parametroED and a propriedadesLista,
    ''' both sent inside a lista wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class lista1
        
        ''' <summary>
        ''' Order:=0 keeps arg0 ahead of arg1 inside the lista element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        ''' <summary>
        ''' Order:=1 places arg1 second. Swapping the Order values would change the sequence of
        ''' elements sent, which is part of the message shape the two sides share.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members in one step. The client's lista method assigns them one at a time
        ''' instead.
        ''' </summary>
        Public Sub New(ByVal arg0 As parametroED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for lista. The class name has no trailing 1, and the client code refers to it by
    ''' exactly that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElementAttribute with the name return, placed on an array, writes each item as its
        ''' own return element directly under the wrapper, with no enclosing array element. For
        ''' example, a reply with three return elements deserializes into an array of length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference passed in; the elements are not copied.
        ''' </summary>
        Public Sub New(ByVal [return]() As parametroED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiValorParametro, carrying one valorParametroED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiValorParametro", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class incluiValorParametro1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for incluiValorParametro. Unlike the empty replies, it returns a valorParametroED,
    ''' which the client passes back to its caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiValorParametroResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class incluiValorParametroResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As valorParametroED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for inclui with one parametroED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for inclui. Its [return] parametroED is what the client's inclui function returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://parametro.gpn.example/", IsWrapped:=true)> _
    Public Class incluiResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.example/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As parametroED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As parametroED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for the GpnParametroRNImpl contract. Each operation appears as a pair: a message-level
    ''' method that implements the interface and forwards the request object to Channel, and a plain
    ''' method that takes the arguments and builds that request. An instance owns its channel, so
    ''' callers close it when finished, or abort it after a communication failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnParametroRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnParametroWS.GpnParametroRNImpl)
        Implements GpnParametroWS.GpnParametroRNImpl
        
        ''' <summary>
        ''' Takes the binding and address from the endpoint configured for the GpnParametroRNImpl
        ''' contract. ClientBase throws if the configuration has no such endpoint or has more than
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects a named endpoint element. This is needed when the
        ''' configuration lists several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the proxy entirely from code: no endpoint configuration is read, so both the
        ''' binding and the address must be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface's consultaSimples under a different name, which leaves the
        ''' plain name free for the parameterized overload below. EditorBrowsableState.Advanced
        ''' hides this method from IntelliSense by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_consultaSimples(ByVal request As GpnParametroWS.consultaSimples1) As GpnParametroWS.consultaSimplesResponse1 Implements GpnParametroWS.GpnParametroRNImpl.consultaSimples
            ' The first access to Channel creates and opens the channel, and later calls on the
            ' same instance reuse it. Faults, communication errors and timeouts from the call
            ' reach the caller unchanged.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a consultaSimples1 request, sends it through the interface method and
        ''' returns the parametroED found in the response's [return] member.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As GpnParametroWS.parametroED) As GpnParametroWS.parametroED
            Dim inValue As GpnParametroWS.consultaSimples1 = New GpnParametroWS.consultaSimples1
            inValue.arg0 = arg0
            ' The cast is required: no public method called consultaSimples takes a
            ' consultaSimples1. Calling through the interface reaches the implementing method
            ' above by its contract name.
            Dim retVal As GpnParametroWS.consultaSimplesResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the implementing method keeps the operation's own name, so it sits beside the
        ''' two-argument version as an overload. Visual Basic picks between the two by argument
        ''' count and type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaValorParametro(ByVal request As GpnParametroWS.listaValorParametro1) As GpnParametroWS.listaValorParametroResponse Implements GpnParametroWS.GpnParametroRNImpl.listaValorParametro
            Return MyBase.Channel.listaValorParametro(request)
        End Function
        
        ''' <summary>
        ''' Packs the valorParametroED and the propriedadesLista into one listaValorParametro1
        ''' request and returns the array found in the reply.
        ''' </summary>
        Public Function listaValorParametro(ByVal arg0 As GpnParametroWS.valorParametroED, ByVal arg1 As GpnParametroWS.propriedadesLista) As GpnParametroWS.valorParametroED()
            Dim inValue As GpnParametroWS.listaValorParametro1 = New GpnParametroWS.listaValorParametro1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Even though this method and the one above share a name, the call goes through the
            ' interface, so it always reaches the message-level method.
            Dim retVal As GpnParametroWS.listaValorParametroResponse = CType(Me,GpnParametroWS.GpnParametroRNImpl).listaValorParametro(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Message-level implementation of consultaParametroTipoProcessoPenalidadeEvento, renamed
        ''' so the plain name can belong to the valorParametroED overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_consultaParametroTipoProcessoPenalidadeEvento(ByVal request As GpnParametroWS.consultaParametroTipoProcessoPenalidadeEvento1) As GpnParametroWS.consultaParametroTipoProcessoPenalidadeEventoResponse1 Implements GpnParametroWS.GpnParametroRNImpl.consultaParametroTipoProcessoPenalidadeEvento
            Return MyBase.Channel.consultaParametroTipoProcessoPenalidadeEvento(request)
        End Function
        
        ''' <summary>
        ''' Sends one valorParametroED and returns the valorParametroED carried in the reply's
        ''' [return] member.
        ''' </summary>
        Public Function consultaParametroTipoProcessoPenalidadeEvento(ByVal arg0 As GpnParametroWS.valorParametroED) As GpnParametroWS.valorParametroED
            Dim inValue As GpnParametroWS.consultaParametroTipoProcessoPenalidadeEvento1 = New GpnParametroWS.consultaParametroTipoProcessoPenalidadeEvento1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.consultaParametroTipoProcessoPenalidadeEventoResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).consultaParametroTipoProcessoPenalidadeEvento(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the alteraValorParametro1 request and returns the empty response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_alteraValorParametro(ByVal request As GpnParametroWS.alteraValorParametro1) As GpnParametroWS.alteraValorParametroResponse1 Implements GpnParametroWS.GpnParametroRNImpl.alteraValorParametro
            Return MyBase.Channel.alteraValorParametro(request)
        End Function
        
        ''' <summary>
        ''' A Sub, because the response class carries no body members; the wrapper returned by the
        ''' call holds nothing to pass on.
        ''' </summary>
        Public Sub alteraValorParametro(ByVal arg0 As GpnParametroWS.valorParametroED)
            Dim inValue As GpnParametroWS.alteraValorParametro1 = New GpnParametroWS.alteraValorParametro1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.alteraValorParametroResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).alteraValorParametro(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface-level consulta that forwards the request object to Channel without changing
        ''' it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_consulta(ByVal request As GpnParametroWS.consulta1) As GpnParametroWS.consultaResponse1 Implements GpnParametroWS.GpnParametroRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Builds a consulta1 request around arg0 and returns the parametroED that the service
        ''' sends back.
        ''' </summary>
        Public Function consulta(ByVal arg0 As GpnParametroWS.parametroED) As GpnParametroWS.parametroED
            Dim inValue As GpnParametroWS.consulta1 = New GpnParametroWS.consulta1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.consultaResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Message-level consultaValorParametro, reached from the overload below through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_consultaValorParametro(ByVal request As GpnParametroWS.consultaValorParametro1) As GpnParametroWS.consultaValorParametroResponse1 Implements GpnParametroWS.GpnParametroRNImpl.consultaValorParametro
            Return MyBase.Channel.consultaValorParametro(request)
        End Function
        
        ''' <summary>
        ''' Same flow as consulta, using the valorParametroED request and response classes.
        ''' </summary>
        Public Function consultaValorParametro(ByVal arg0 As GpnParametroWS.valorParametroED) As GpnParametroWS.valorParametroED
            Dim inValue As GpnParametroWS.consultaValorParametro1 = New GpnParametroWS.consultaValorParametro1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.consultaValorParametroResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).consultaValorParametro(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards desativa1 to the channel. The reply class is empty.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_desativa(ByVal request As GpnParametroWS.desativa1) As GpnParametroWS.desativaResponse1 Implements GpnParametroWS.GpnParametroRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 for desativa. Nothing is returned because desativaResponse1 has no body
        ''' members.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As GpnParametroWS.parametroED)
            Dim inValue As GpnParametroWS.desativa1 = New GpnParametroWS.desativa1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.desativaResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).desativa(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level altera, reached only through the interface cast in the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_altera(ByVal request As GpnParametroWS.altera1) As GpnParametroWS.alteraResponse1 Implements GpnParametroWS.GpnParametroRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in altera1 and sends it. As with desativa, the empty reply leaves nothing to
        ''' return.
        ''' </summary>
        Public Sub altera(ByVal arg0 As GpnParametroWS.parametroED)
            Dim inValue As GpnParametroWS.altera1 = New GpnParametroWS.altera1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.alteraResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards desativaValorParametro1 to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_desativaValorParametro(ByVal request As GpnParametroWS.desativaValorParametro1) As GpnParametroWS.desativaValorParametroResponse1 Implements GpnParametroWS.GpnParametroRNImpl.desativaValorParametro
            Return MyBase.Channel.desativaValorParametro(request)
        End Function
        
        ''' <summary>
        ''' Sends a valorParametroED for desativaValorParametro. This method is a Sub because the
        ''' reply class is empty.
        ''' </summary>
        Public Sub desativaValorParametro(ByVal arg0 As GpnParametroWS.valorParametroED)
            Dim inValue As GpnParametroWS.desativaValorParametro1 = New GpnParametroWS.desativaValorParametro1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.desativaValorParametroResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).desativaValorParametro(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements lista under its own name, so it overloads with the two-argument lista below;
        ''' a single lista1 argument selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As GpnParametroWS.lista1) As GpnParametroWS.listaResponse Implements GpnParametroWS.GpnParametroRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends the filter object and the list properties together and returns the parametroED
        ''' array taken from listaResponse.
        ''' </summary>
        Public Function lista(ByVal arg0 As GpnParametroWS.parametroED, ByVal arg1 As GpnParametroWS.propriedadesLista) As GpnParametroWS.parametroED()
            Dim inValue As GpnParametroWS.lista1 = New GpnParametroWS.lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The interface cast makes the call resolve to the message-level lista, not to this
            ' method.
            Dim retVal As GpnParametroWS.listaResponse = CType(Me,GpnParametroWS.GpnParametroRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Message-level incluiValorParametro, forwarding the request to Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_incluiValorParametro(ByVal request As GpnParametroWS.incluiValorParametro1) As GpnParametroWS.incluiValorParametroResponse1 Implements GpnParametroWS.GpnParametroRNImpl.incluiValorParametro
            Return MyBase.Channel.incluiValorParametro(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in incluiValorParametro1 and returns the valorParametroED carried by the
        ''' reply.
        ''' </summary>
        Public Function incluiValorParametro(ByVal arg0 As GpnParametroWS.valorParametroED) As GpnParametroWS.valorParametroED
            Dim inValue As GpnParametroWS.incluiValorParametro1 = New GpnParametroWS.incluiValorParametro1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.incluiValorParametroResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).incluiValorParametro(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Message-level inclui, reached through the interface cast in the method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnParametroWS_GpnParametroRNImpl_inclui(ByVal request As GpnParametroWS.inclui1) As GpnParametroWS.incluiResponse1 Implements GpnParametroWS.GpnParametroRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends a parametroED for inclui and returns the parametroED the service places in the
        ''' reply's [return] member.
        ''' </summary>
        Public Function inclui(ByVal arg0 As GpnParametroWS.parametroED) As GpnParametroWS.parametroED
            Dim inValue As GpnParametroWS.inclui1 = New GpnParametroWS.inclui1
            inValue.arg0 = arg0
            Dim retVal As GpnParametroWS.incluiResponse1 = CType(Me,GpnParametroWS.GpnParametroRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
