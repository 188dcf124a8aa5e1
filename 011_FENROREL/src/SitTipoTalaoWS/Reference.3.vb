' Wraps the operations of a remote SOAP service for one record type in WCF message contracts and a
' client class. Each public convenience method on the client puts its single argument into a
' request message and calls itself through the service contract interface. That interface method
' forwards the message to the ClientBase channel, and the convenience method then unwraps the
' response's single body member. Every message class holds exactly one body member in the remote
' namespace. The altera and exclui wrappers throw their responses away.
Namespace SitTipoTalaoWS
    
    ''' <summary>
    ''' Response message for consultaSimples. IsWrapped places the body member inside an element
    ''' named consultaSimplesResponse in the remote namespace, rather than directly in the SOAP
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Brackets let the Visual Basic keyword serve as the field name, which also becomes the
        ''' element name. Order 0 puts it first, and the Unqualified form writes the element without
        ''' a namespace even though the member declares one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As FENROREL.SitTipoTalaoWS.tipoTalaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the body member at construction, so no separate field assignment is needed.
        ''' </summary>
        Public Sub New(ByVal [return] As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for inclui. The record travels inside an element named inclui, under the
    ''' child element tipoTalaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            MyBase.New
            Me.tipoTalaoED = tipoTalaoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for inclui, laid out the same way as consultaSimplesResponse1 but wrapped
    ''' in incluiResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As FENROREL.SitTipoTalaoWS.tipoTalaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy. ClientBase owns the channel that carries the calls, and each constructor below
    ''' only chooses how that channel's endpoint is found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TipoTalaoSoapClient
        Inherits System.ServiceModel.ClientBase(Of FENROREL.SitTipoTalaoWS.TipoTalaoSoap)
        Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap
        
        ''' <summary>
        ''' Takes binding and address from the endpoint that application configuration declares for
        ''' the TipoTalaoSoap contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named configured endpoint but sends calls to the given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no dependence on configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract method, hidden from everyday IntelliSense. It
        ''' passes the whole request message to the channel, which serializes it and blocks until a
        ''' reply or fault arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoWS_TipoTalaoSoap_lista(ByVal request As FENROREL.SitTipoTalaoWS.lista1) As FENROREL.SitTipoTalaoWS.listaResponse1 Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends a search object and returns the search object from the reply, not the one passed
        ''' in.
        ''' </summary>
        Public Function lista(ByVal tipoTalaoPesqED As FENROREL.SitTipoTalaoWS.tipoTalaoPesqED) As FENROREL.SitTipoTalaoWS.tipoTalaoPesqED
            Dim inValue As FENROREL.SitTipoTalaoWS.lista1 = New FENROREL.SitTipoTalaoWS.lista1()
            inValue.tipoTalaoPesqED = tipoTalaoPesqED
            ' The cast routes the call through the explicit interface implementation above,
            ' because the name lista on the class itself resolves to this overload.
            Dim retVal As FENROREL.SitTipoTalaoWS.listaResponse1 = CType(Me,FENROREL.SitTipoTalaoWS.TipoTalaoSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoWS_TipoTalaoSoap_altera(ByVal request As FENROREL.SitTipoTalaoWS.altera1) As FENROREL.SitTipoTalaoWS.alteraResponse1 Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing to the caller. The reply is still awaited, so a service fault surfaces
        ''' here as an exception.
        ''' </summary>
        Public Sub altera(ByVal tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            Dim inValue As FENROREL.SitTipoTalaoWS.altera1 = New FENROREL.SitTipoTalaoWS.altera1()
            inValue.tipoTalaoED = tipoTalaoED
            ' retVal is never read. It is kept only so the call completes.
            Dim retVal As FENROREL.SitTipoTalaoWS.alteraResponse1 = CType(Me,FENROREL.SitTipoTalaoWS.TipoTalaoSoap).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoWS_TipoTalaoSoap_exclui(ByVal request As FENROREL.SitTipoTalaoWS.exclui1) As FENROREL.SitTipoTalaoWS.excluiResponse1 Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as altera: the reply is awaited and then discarded.
        ''' </summary>
        Public Sub exclui(ByVal tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            Dim inValue As FENROREL.SitTipoTalaoWS.exclui1 = New FENROREL.SitTipoTalaoWS.exclui1()
            inValue.tipoTalaoED = tipoTalaoED
            Dim retVal As FENROREL.SitTipoTalaoWS.excluiResponse1 = CType(Me,FENROREL.SitTipoTalaoWS.TipoTalaoSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoWS_TipoTalaoSoap_consultaSimples(ByVal request As FENROREL.SitTipoTalaoWS.consultaSimples1) As FENROREL.SitTipoTalaoWS.consultaSimplesResponse1 Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Sends a record and returns the record carried in the reply's return element.
        ''' </summary>
        Public Function consultaSimples(ByVal tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED) As FENROREL.SitTipoTalaoWS.tipoTalaoED
            Dim inValue As FENROREL.SitTipoTalaoWS.consultaSimples1 = New FENROREL.SitTipoTalaoWS.consultaSimples1()
            inValue.tipoTalaoED = tipoTalaoED
            Dim retVal As FENROREL.SitTipoTalaoWS.consultaSimplesResponse1 = CType(Me,FENROREL.SitTipoTalaoWS.TipoTalaoSoap).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoWS_TipoTalaoSoap_inclui(ByVal request As FENROREL.SitTipoTalaoWS.inclui1) As FENROREL.SitTipoTalaoWS.incluiResponse1 Implements FENROREL.SitTipoTalaoWS.TipoTalaoSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' The argument is not changed. The service's version of the record arrives as a separate
        ''' deserialized object, so a caller needing the stored state must use the return value.
        ''' </summary>
        Public Function inclui(ByVal tipoTalaoED As FENROREL.SitTipoTalaoWS.tipoTalaoED) As FENROREL.SitTipoTalaoWS.tipoTalaoED
            Dim inValue As FENROREL.SitTipoTalaoWS.inclui1 = New FENROREL.SitTipoTalaoWS.inclui1()
            inValue.tipoTalaoED = tipoTalaoED
            Dim retVal As FENROREL.SitTipoTalaoWS.incluiResponse1 = CType(Me,FENROREL.SitTipoTalaoWS.TipoTalaoSoap).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
