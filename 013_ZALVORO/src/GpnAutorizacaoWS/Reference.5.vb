' Client-side types for a SOAP authorization service reached through WCF. Callers use the public
' wrapper methods on GpnAutorizacaoRNImplClient, passing plain autorizacaoED objects (and a
' propriedadesLista for listing). Each wrapper packs its arguments into a wrapped message-contract
' class and calls the contract method through the client's own interface. That call forwards to
' the ClientBase channel, and the wrapper then unpacks the response's return member. The message
' classes fix the wrapper element names, the namespace and the order of body parts, so those
' attributes must stay in step with the service's WSDL.
Option Strict On
Option Explicit On

Namespace GpnAutorizacaoWS
    
    ''' <summary>
    ''' XML-serializable form of the consultaSimples request element, separate from the
    ''' consultaSimples1 message contract; it reports assignments to arg0 through
    ''' INotifyPropertyChanged so bound UI can refresh.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0; the property is the only member that writes it.
        ''' </summary>
        Private arg0Field As autorizacaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autorizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The setter does not compare old and new values, so the PropertyChanged event
                ' fires on every assignment, including assigning the same object again.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as an implementation of the interface event so binding frameworks that only see
        ''' INotifyPropertyChanged can subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaSimples; IsWrapped makes WCF emit a consultaSimples wrapper
    ''' element in the service namespace, with arg0 as its single child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaSimples", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples1
        
        ''' <summary>
        ''' Unqualified form writes the child element without a namespace, while the wrapper element
        ''' stays qualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autorizacaoED
        
        ''' <summary>
        ''' The parameterless constructor lets WCF's serializer create the message before it fills
        ''' arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autorizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for altera, shaped like consultaSimples1 but wrapped in an altera element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="altera", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autorizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to altera has no body members, so the reply is just an empty alteraResponse wrapper
    ''' and carries no data back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="alteraResponse", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaTpAutorizacaoPorProcesso, carrying one autorizacaoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaTpAutorizacaoPorProcesso", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class consultaTpAutorizacaoPorProcesso1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autorizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="consultaTpAutorizacaoPorProcessoResponse", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class consultaTpAutorizacaoPorProcessoResponse1
        
        ''' <summary>
        ''' The service's result arrives in an element named return; the brackets escape the Visual
        ''' Basic keyword so it can be a field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As autorizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for inclui, sending the record to add as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inclui", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autorizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to inclui returns an autorizacaoED, which the client wrapper hands back to its caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="incluiResponse", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As autorizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lista with two body parts, serialized in Order sequence: the filter
    ''' record first, then the listing options.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="lista", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autorizacaoED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the lista wrapper; swapping the orders would
        ''' change the element sequence the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autorizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response to lista, named without the numeric suffix the other messages use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="listaResponse", WrapperNamespace:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElement on an array makes each item a repeated sibling element named return, with no
        ''' enclosing array element; three results yield three return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As autorizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As autorizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy that is also its own contract implementation, so calls made through the
    ''' interface reach the explicit members below and then the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnAutorizacaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl)
        Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, for setups that define more than one
        ''' endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and settings but sends to the given address string
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with no configuration lookup, so the caller must
        ''' supply a binding that matches the service.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation; marked Advanced for editor browsing so the simpler
        ''' wrapper is what normally appears, though it is still callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnAutorizacaoWS_GpnAutorizacaoRNImpl_consultaSimples(ByVal request As ZALVORO.GpnAutorizacaoWS.consultaSimples1) As ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse1 Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a request message, sends it, and returns the response's return member, so
        ''' the caller never sees the message classes.
        ''' </summary>
        Public Overloads Function consultaSimples(ByVal arg0 As autorizacaoED) As autorizacaoED
            Dim inValue As ZALVORO.GpnAutorizacaoWS.consultaSimples1 = New ZALVORO.GpnAutorizacaoWS.consultaSimples1()
            inValue.arg0 = arg0
            ' The cast to the contract interface routes the call to the explicit implementation
            ' above, which in turn calls the channel.
            Dim retVal As ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnAutorizacaoWS_GpnAutorizacaoRNImpl_altera(ByVal request As ZALVORO.GpnAutorizacaoWS.altera1) As ZALVORO.GpnAutorizacaoWS.alteraResponse1 Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends an update; the reply carries no body, so this is a Sub and the unpacked response
        ''' is not used.
        ''' </summary>
        Public Overloads Sub altera(ByVal arg0 As autorizacaoED)
            Dim inValue As ZALVORO.GpnAutorizacaoWS.altera1 = New ZALVORO.GpnAutorizacaoWS.altera1()
            inValue.arg0 = arg0
            ' The call still waits for the empty reply, so a service fault comes back to the
            ' caller as an exception.
            Dim retVal As ZALVORO.GpnAutorizacaoWS.alteraResponse1 = CType(Me,ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the wrapped request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnAutorizacaoWS_GpnAutorizacaoRNImpl_consultaTpAutorizacaoPorProcesso(ByVal request As ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso1) As ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse1 Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl.consultaTpAutorizacaoPorProcesso
            Return MyBase.Channel.consultaTpAutorizacaoPorProcesso(request)
        End Function
        
        ''' <summary>
        ''' Same pack–send–unpack sequence as consultaSimples, against the
        ''' consultaTpAutorizacaoPorProcesso operation.
        ''' </summary>
        Public Overloads Function consultaTpAutorizacaoPorProcesso(ByVal arg0 As autorizacaoED) As autorizacaoED
            Dim inValue As ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso1 = New ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse1 = CType(Me,ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl).consultaTpAutorizacaoPorProcesso(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the inclui request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnAutorizacaoWS_GpnAutorizacaoRNImpl_inclui(ByVal request As ZALVORO.GpnAutorizacaoWS.inclui1) As ZALVORO.GpnAutorizacaoWS.incluiResponse1 Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends the record to add and returns the autorizacaoED the service sends back in the
        ''' return element.
        ''' </summary>
        Public Overloads Function inclui(ByVal arg0 As autorizacaoED) As autorizacaoED
            Dim inValue As ZALVORO.GpnAutorizacaoWS.inclui1 = New ZALVORO.GpnAutorizacaoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAutorizacaoWS.incluiResponse1 = CType(Me,ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Overloaded by parameter list with the public lista below; this one takes and returns
        ''' whole message objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function lista(ByVal request As ZALVORO.GpnAutorizacaoWS.lista1) As ZALVORO.GpnAutorizacaoWS.listaResponse Implements ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Packs the filter record and the listing options into lista1 and returns the array of
        ''' results taken from listaResponse.
        ''' </summary>
        Public Function lista(ByVal arg0 As autorizacaoED, ByVal arg1 As propriedadesLista) As autorizacaoED()
            Dim inValue As ZALVORO.GpnAutorizacaoWS.lista1 = New ZALVORO.GpnAutorizacaoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The interface cast picks the message-based lista, since the two overloads share a
            ' name but take different parameters.
            Dim retVal As ZALVORO.GpnAutorizacaoWS.listaResponse = CType(Me,ZALVORO.GpnAutorizacaoWS.GpnAutorizacaoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
