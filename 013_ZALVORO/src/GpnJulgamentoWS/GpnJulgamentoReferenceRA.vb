' Typed SOAP client for a judgment service, built on WCF message contracts. Each operation has a
' request class that wraps one julgamentoED as arg0 inside an element named after the operation,
' and a response class that carries the result as [return]. GpnJulgamentoRNImplClient exposes each
' operation twice. A hidden interface method hands the request object to the WCF channel. A public
' wrapper builds that request from plain arguments, calls through the interface, and unwraps the
' result. Callers normally use only the public wrappers, and the request and response classes stay
' internal plumbing.
Option Strict Off
Option Explicit On


Namespace GpnJulgamentoWS

    ''' <summary>
    ''' Request message for the renunciation-of-defence operation. IsWrapped:=true makes the SOAP
    ''' body a single element with the WrapperName name and namespace, and the body members sit
    ''' inside it. DebuggerStepThrough makes the debugger step over these members rather than into
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaTermoRenunciaDefesa", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaTermoRenunciaDefesa1

        ''' <summary>
        ''' The single body part. Order:=0 places it first inside the wrapper. Form Unqualified
        ''' writes the child element as plain arg0 with no namespace prefix, so the element name
        ''' must match what the service expects exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED

        ''' <summary>
        ''' Parameterless constructor used when WCF creates the message object itself. It leaves
        ''' arg0 as Nothing, and in that state no judgment data is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the body part in one step. It assigns the reference
        ''' without copying, so later changes to the object still show before sending.
        ''' </summary>
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response message for the same operation. The service's reply wrapper element is read into
    ''' [return].
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaTermoRenunciaDefesaResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaTermoRenunciaDefesaResponse1

        ''' <summary>
        ''' Result part of the reply. The brackets escape the Visual Basic keyword Return. If the
        ''' reply carries no such element, this stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request message for altering the execution of a defence judgment. It has the same one-part
    ''' shape as the other request classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExecucaoJulgamentoDefesa", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExecucaoJulgamentoDefesa1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply for the alteration. The updated julgamentoED comes back in [return].
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExecucaoJulgamentoDefesaResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExecucaoJulgamentoDefesaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request message for confirming a deferment. The judgment travels as arg0, as in the other
    ''' requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaDeferimento", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaDeferimento1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper with no body member. Only the wrapper element is expected, so no data returns.
    ''' This is why the public confirmaDeferimento wrapper is a Sub.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaDeferimentoResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaDeferimentoResponse1

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' WCF client proxy. ClientBase owns the channel and its lifetime, and Channel yields the proxy
    ''' that performs the call. The class implements GpnJulgamentoRNImpl explicitly through the
    ''' hidden methods. Each public wrapper therefore reaches the service by casting Me to that
    ''' interface, so every call passes through the channel in the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnJulgamentoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl)
        Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl

        ''' <summary>
        ''' Resolves the endpoint, binding and address from application configuration for the
        ''' GpnJulgamentoRNImpl contract. The configuration must therefore identify a single
        ''' endpoint for that contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks the named endpoint element from configuration. This is useful when several
        ''' endpoints for this contract exist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but overrides its address with the given URI string.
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
        ''' Builds the client from code alone, with no configuration lookup, using the supplied
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface implementation that hands the whole request message to the channel.
        ''' EditorBrowsable Advanced hides it from IntelliSense, because callers are meant to use
        ''' the unwrapped overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_consultaJulgamentoRecurso1InstanciaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivo1) As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivoResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.consultaJulgamentoRecurso1InstanciaAtivo
            Return MyBase.Channel.consultaJulgamentoRecurso1InstanciaAtivo(request)
        End Function

        ''' <summary>
        ''' Worked path: the caller passes a julgamentoED, it is placed into a new request message,
        ''' sent through the interface method above, and the reply's [return] is handed back.
        ''' </summary>
        Public Function consultaJulgamentoRecurso1InstanciaAtivo(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivo1 = New ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivo1()
            inValue.arg0 = arg0
            ' The cast is required because the interface method is implemented under a different
            ' name. Calling through the interface is the only route that reaches the channel
            ' forwarding.
            Dim retVal As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivoResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).consultaJulgamentoRecurso1InstanciaAtivo(inValue)
            ' If the channel call faults, an exception propagates before this line. If the reply
            ' lacks a result element, Nothing is returned.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_consultaSimples(ByVal request As ZALVORO.GpnJulgamentoWS.consultaSimples1) As ZALVORO.GpnJulgamentoWS.consultaSimplesResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function

        ''' <summary>
        ''' Simple query. It wraps and unwraps the judgment exactly like the other single-argument
        ''' wrappers.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.consultaSimples1 = New ZALVORO.GpnJulgamentoWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.consultaSimplesResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_cancelaJulgamentoReveliaManual(ByVal request As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManual1) As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManualResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.cancelaJulgamentoReveliaManual
            Return MyBase.Channel.cancelaJulgamentoReveliaManual(request)
        End Function

        ''' <summary>
        ''' A Sub because callers get nothing back. The reply is still awaited, so faults still
        ''' raise exceptions, but retVal is then discarded.
        ''' </summary>
        Public Sub cancelaJulgamentoReveliaManual(ByVal arg0 As julgamentoED)
            Dim inValue As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManual1 = New ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManual1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManualResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).cancelaJulgamentoReveliaManual(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_executaJulgamentoReveliaManual(ByVal request As ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManual1) As ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManualResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.executaJulgamentoReveliaManual
            Return MyBase.Channel.executaJulgamentoReveliaManual(request)
        End Function

        ''' <summary>
        ''' Executes the manual default judgment and returns the julgamentoED taken from the reply.
        ''' </summary>
        Public Function executaJulgamentoReveliaManual(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManual1 = New ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManual1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManualResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).executaJulgamentoReveliaManual(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_executaTermoDesisenciaDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesa1) As ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesaResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.executaTermoDesisenciaDefesa
            Return MyBase.Channel.executaTermoDesisenciaDefesa(request)
        End Function

        ''' <summary>
        ''' Executes the defence withdrawal term and returns the julgamentoED from the reply.
        ''' </summary>
        Public Function executaTermoDesisenciaDefesa(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesa1 = New ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesaResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).executaTermoDesisenciaDefesa(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_consulta(ByVal request As ZALVORO.GpnJulgamentoWS.consulta1) As ZALVORO.GpnJulgamentoWS.consultaResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function

        ''' <summary>
        ''' General query. The criteria go in as arg0 and the matching judgment comes back.
        ''' </summary>
        Public Function consulta(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.consulta1 = New ZALVORO.GpnJulgamentoWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.consultaResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_consultaJulgamentoDefesaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivo1) As ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivoResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.consultaJulgamentoDefesaAtivo
            Return MyBase.Channel.consultaJulgamentoDefesaAtivo(request)
        End Function

        ''' <summary>
        ''' Queries the active defence judgment using the same wrap, call and unwrap steps.
        ''' </summary>
        Public Function consultaJulgamentoDefesaAtivo(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivo1 = New ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivo1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivoResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).consultaJulgamentoDefesaAtivo(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_consultaJulgamentoRecurso2InstanciaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivo1) As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivoResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.consultaJulgamentoRecurso2InstanciaAtivo
            Return MyBase.Channel.consultaJulgamentoRecurso2InstanciaAtivo(request)
        End Function

        ''' <summary>
        ''' Queries the active second-instance appeal judgment. The message shape matches the
        ''' first-instance query.
        ''' </summary>
        Public Function consultaJulgamentoRecurso2InstanciaAtivo(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivo1 = New ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivo1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivoResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).consultaJulgamentoRecurso2InstanciaAtivo(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Here the interface method is named lista itself and overloads the public lista below by
        ''' parameter type. Its reply type is listaResponse, not a name ending in 1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnJulgamentoWS.lista1) As ZALVORO.GpnJulgamentoWS.listaResponse Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' The only two-part request. arg1 carries the listing properties, and the reply is an
        ''' array of judgments. If the service sends no items, the result may be Nothing rather than
        ''' an empty array, so callers should check before iterating.
        ''' </summary>
        Public Function lista(ByVal arg0 As julgamentoED, ByVal arg1 As propriedadesLista) As julgamentoED()
            Dim inValue As ZALVORO.GpnJulgamentoWS.lista1 = New ZALVORO.GpnJulgamentoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnJulgamentoWS.listaResponse = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_geraDocJulgamento(ByVal request As ZALVORO.GpnJulgamentoWS.geraDocJulgamento1) As ZALVORO.GpnJulgamentoWS.geraDocJulgamentoResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.geraDocJulgamento
            Return MyBase.Channel.geraDocJulgamento(request)
        End Function

        ''' <summary>
        ''' Document generation returns no data to the caller. It completes when the service
        ''' replies, and it raises an exception if the service faults.
        ''' </summary>
        Public Sub geraDocJulgamento(ByVal arg0 As julgamentoED)
            Dim inValue As ZALVORO.GpnJulgamentoWS.geraDocJulgamento1 = New ZALVORO.GpnJulgamentoWS.geraDocJulgamento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.geraDocJulgamentoResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).geraDocJulgamento(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_executaTermoRenunciaDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesa1) As ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesaResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.executaTermoRenunciaDefesa
            Return MyBase.Channel.executaTermoRenunciaDefesa(request)
        End Function

        ''' <summary>
        ''' Sends the renunciation request defined at the top and unwraps the updated judgment.
        ''' </summary>
        Public Function executaTermoRenunciaDefesa(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesa1 = New ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesaResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).executaTermoRenunciaDefesa(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_alteraExecucaoJulgamentoDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesa1) As ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesaResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.alteraExecucaoJulgamentoDefesa
            Return MyBase.Channel.alteraExecucaoJulgamentoDefesa(request)
        End Function

        ''' <summary>
        ''' Sends the alteration request and returns the judgment from the reply.
        ''' </summary>
        Public Function alteraExecucaoJulgamentoDefesa(ByVal arg0 As julgamentoED) As julgamentoED
            Dim inValue As ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesa1 = New ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesaResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).alteraExecucaoJulgamentoDefesa(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnJulgamentoWS_GpnJulgamentoRNImpl_confirmaDeferimento(ByVal request As ZALVORO.GpnJulgamentoWS.confirmaDeferimento1) As ZALVORO.GpnJulgamentoWS.confirmaDeferimentoResponse1 Implements ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl.confirmaDeferimento
            Return MyBase.Channel.confirmaDeferimento(request)
        End Function

        ''' <summary>
        ''' Confirms the deferment. The reply class has no body member, so there is nothing to
        ''' unwrap, and the Sub only waits for completion or a fault.
        ''' </summary>
        Public Sub confirmaDeferimento(ByVal arg0 As julgamentoED)
            Dim inValue As ZALVORO.GpnJulgamentoWS.confirmaDeferimento1 = New ZALVORO.GpnJulgamentoWS.confirmaDeferimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnJulgamentoWS.confirmaDeferimentoResponse1 = CType(Me, ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImpl).confirmaDeferimento(inValue)
        End Sub
    End Class
End Namespace
