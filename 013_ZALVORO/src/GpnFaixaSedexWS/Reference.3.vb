' Defines the request and response message shapes for the lista and altera operations, plus a
' client proxy that sends six service operations over a WCF channel. The proxy exposes each
' operation twice. One method takes the whole wrapped request message and hands it straight to the
' channel. An overload takes loose arguments, packs them into a new request object, calls the
' first method through the service interface and returns only the reply's return member. Message
' classes are plain carriers whose public fields are written, in their Order, as child elements of
' a wrapper element named after the operation. The proxy keeps no state of its own beyond the
' endpoint and channel that ClientBase sets up from the chosen constructor.
Namespace GpnFaixaSedexWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class lista1
        
        ''' <summary>
        ''' First body element inside the lista wrapper (Order 0). The unqualified form writes the
        ''' arg0 element without the namespace prefix, even though the wrapper itself carries the
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As faixaSedexED
        
        ''' <summary>
        ''' Second body element (Order 1), always written after arg0. Swapping the two Order values
        ''' would change the element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The parameterless constructor lets WCF build the message while reading it; both fields
        ''' stay Nothing until they are filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required here because the parameters shadow the fields of the same names.
        ''' </summary>
        Public Sub New(ByVal arg0 As faixaSedexED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        ''' <summary>
        ''' The escaped name [return] allows a keyword as a field name, and the XmlElement name
        ''' makes the wire element return. Because this is an array with no wrapper element, each
        ''' faixaSedexED in the reply appears as its own repeated return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As faixaSedexED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference itself, so later changes to that array are visible
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal [return] As faixaSedexED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class altera1
        
        ''' <summary>
        ''' The only body member of the altera request; unlike lista, there is no second argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As faixaSedexED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As faixaSedexED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class alteraResponse1
        
        ''' <summary>
        ''' The single faixaSedexED that altera returns, read from the return element inside the
        ''' alteraResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As faixaSedexED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As faixaSedexED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class GpnFaixaSedexRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl)
        Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl
        
        ''' <summary>
        ''' Uses this contract's endpoint from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint whose name matches endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configured endpoint but sends to
        ''' remoteAddress, which is given as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but the address comes as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that takes the complete request message. EditorBrowsable
        ''' Advanced can hide it from member lists, so callers meet the loose-argument overload
        ''' first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function geraProximoNumeroSedex(ByVal request As ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex1) As ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse1 Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.geraProximoNumeroSedex
            ' Channel is the contract proxy that ClientBase opens. This call performs the remote
            ' request synchronously and either returns the reply or throws on a fault or
            ' communication failure.
            Return MyBase.Channel.geraProximoNumeroSedex(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 and the Boolean arg1 into a geraProximoNumeroSedex1 message, sends it, and
        ''' returns only the faixaSedexED from the reply.
        ''' </summary>
        Public Function geraProximoNumeroSedex(ByVal arg0 As faixaSedexED, ByVal arg1 As Boolean) As faixaSedexED
            Dim inValue As ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex1 = New ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast to the interface routes the call to the method that implements the
            ' interface member, which takes the whole message.
            Dim retVal As ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse1 = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).geraProximoNumeroSedex(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Named differently from the public inclui overload; the Implements clause, not the name,
        ''' binds it to the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnFaixaSedexWS_GpnFaixaSedexRNImpl_inclui(ByVal request As ZALVORO.GpnFaixaSedexWS.inclui1) As ZALVORO.GpnFaixaSedexWS.incluiResponse1 Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Packs arg0 into a fresh inclui1 message and returns the faixaSedexED carried back in
        ''' incluiResponse1.
        ''' </summary>
        Public Function inclui(ByVal arg0 As faixaSedexED) As faixaSedexED
            Dim inValue As ZALVORO.GpnFaixaSedexWS.inclui1 = New ZALVORO.GpnFaixaSedexWS.inclui1()
            inValue.arg0 = arg0
            ' Because the implementing method has a prefixed name, only this interface cast
            ' reaches it.
            Dim retVal As ZALVORO.GpnFaixaSedexWS.incluiResponse1 = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Sends the whole cancela1 message unchanged over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnFaixaSedexWS_GpnFaixaSedexRNImpl_cancela(ByVal request As ZALVORO.GpnFaixaSedexWS.cancela1) As ZALVORO.GpnFaixaSedexWS.cancelaResponse1 Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.cancela
            Return MyBase.Channel.cancela(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as inclui, but for the cancela message pair.
        ''' </summary>
        Public Function cancela(ByVal arg0 As faixaSedexED) As faixaSedexED
            Dim inValue As ZALVORO.GpnFaixaSedexWS.cancela1 = New ZALVORO.GpnFaixaSedexWS.cancela1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnFaixaSedexWS.cancelaResponse1 = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).cancela(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Sends the whole consulta1 message unchanged over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnFaixaSedexWS_GpnFaixaSedexRNImpl_consulta(ByVal request As ZALVORO.GpnFaixaSedexWS.consulta1) As ZALVORO.GpnFaixaSedexWS.consultaResponse1 Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as inclui, but for the consulta message pair.
        ''' </summary>
        Public Function consulta(ByVal arg0 As faixaSedexED) As faixaSedexED
            Dim inValue As ZALVORO.GpnFaixaSedexWS.consulta1 = New ZALVORO.GpnFaixaSedexWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnFaixaSedexWS.consultaResponse1 = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike inclui, cancela, consulta and altera, this method keeps the plain name lista. It
        ''' can coexist with the overload below only because the parameter lists differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnFaixaSedexWS.lista1) As ZALVORO.GpnFaixaSedexWS.listaResponse Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 together with the propriedadesLista arg1 and returns the whole faixaSedexED
        ''' array from the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As faixaSedexED, ByVal arg1 As propriedadesLista) As faixaSedexED()
            Dim inValue As ZALVORO.GpnFaixaSedexWS.lista1 = New ZALVORO.GpnFaixaSedexWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Through the interface, a lista1 argument resolves to the message-level method rather
            ' than back to this overload.
            Dim retVal As ZALVORO.GpnFaixaSedexWS.listaResponse = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Sends the whole altera1 message unchanged over the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnFaixaSedexWS_GpnFaixaSedexRNImpl_altera(ByVal request As ZALVORO.GpnFaixaSedexWS.altera1) As ZALVORO.GpnFaixaSedexWS.alteraResponse1 Implements ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 into an altera1 message and returns the single faixaSedexED from
        ''' alteraResponse1.
        ''' </summary>
        Public Function altera(ByVal arg0 As faixaSedexED) As faixaSedexED
            Dim inValue As ZALVORO.GpnFaixaSedexWS.altera1 = New ZALVORO.GpnFaixaSedexWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnFaixaSedexWS.alteraResponse1 = CType(Me,ZALVORO.GpnFaixaSedexWS.GpnFaixaSedexRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
