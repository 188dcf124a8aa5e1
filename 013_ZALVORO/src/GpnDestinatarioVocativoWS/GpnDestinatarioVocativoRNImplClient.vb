' Client proxy for a remote service with five operations (exclui, inclui, lista, consultaSimples,
' altera), built on the WCF ClientBase channel machinery. Each operation has two paths: a public
' method that takes plain arguments, wraps them in a request message object and calls through the
' service interface, and an interface implementation that passes that message to the base class
' channel. Responses come back as message objects whose [return] field is unwrapped for the
' caller. Endpoint, binding and address come from whichever constructor was used.
Option Strict On
Option Explicit On


Namespace GpnDestinatarioVocativoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so breakpoints must be
    ''' placed in calling code or set explicitly here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnDestinatarioVocativoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl)
        Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract in the application configuration
        ''' file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration when several are configured for the
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named endpoint but replaces its address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client purely in code, with no configuration file entry needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDestinatarioVocativoWS_GpnDestinatarioVocativoRNImpl_exclui(ByVal request As ZALVORO.GpnDestinatarioVocativoWS.exclui1) As ZALVORO.GpnDestinatarioVocativoWS.excluiResponse1 Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl.exclui
            ' ClientBase creates the channel on first use of Channel, and any communication
            ' exception raised here reaches the caller unchanged.
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Deletes through the wrapped message; the response message is not returned to the caller.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED)
            Dim inValue As ZALVORO.GpnDestinatarioVocativoWS.exclui1 = New ZALVORO.GpnDestinatarioVocativoWS.exclui1()
            inValue.arg0 = arg0
            ' Casting Me to the interface routes the call to the implementation above, because
            ' that member is not reachable under the name exclui on the class.
            Dim retVal As ZALVORO.GpnDestinatarioVocativoWS.excluiResponse1 = CType(Me,ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDestinatarioVocativoWS_GpnDestinatarioVocativoRNImpl_inclui(ByVal request As ZALVORO.GpnDestinatarioVocativoWS.inclui1) As ZALVORO.GpnDestinatarioVocativoWS.incluiResponse1 Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal arg0 As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED) As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
            Dim inValue As ZALVORO.GpnDestinatarioVocativoWS.inclui1 = New ZALVORO.GpnDestinatarioVocativoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDestinatarioVocativoWS.incluiResponse1 = CType(Me,ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl).inclui(inValue)
            ' Brackets are needed because Return is a Visual Basic keyword used here as a field
            ' name.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this implementation keeps the plain name lista and is told
        ''' apart from the public overload below only by its parameter type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnDestinatarioVocativoWS.lista1) As ZALVORO.GpnDestinatarioVocativoWS.listaResponse Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 together with the list properties in arg1 and returns the array carried in
        ''' the response message.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED, ByVal arg1 As ZALVORO.GpnDestinatarioVocativoWS.propriedadesLista) As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED()
            Dim inValue As ZALVORO.GpnDestinatarioVocativoWS.lista1 = New ZALVORO.GpnDestinatarioVocativoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast is required here too, because without it this call would resolve by
            ' parameter type to the lista1 overload on the class.
            Dim retVal As ZALVORO.GpnDestinatarioVocativoWS.listaResponse = CType(Me,ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDestinatarioVocativoWS_GpnDestinatarioVocativoRNImpl_consultaSimples(ByVal request As ZALVORO.GpnDestinatarioVocativoWS.consultaSimples1) As ZALVORO.GpnDestinatarioVocativoWS.consultaSimplesResponse1 Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED) As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
            Dim inValue As ZALVORO.GpnDestinatarioVocativoWS.consultaSimples1 = New ZALVORO.GpnDestinatarioVocativoWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDestinatarioVocativoWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl).consultaSimples(inValue)
            ' Returns whatever object the service sent back, so callers should read results from
            ' this value rather than from arg0.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDestinatarioVocativoWS_GpnDestinatarioVocativoRNImpl_altera(ByVal request As ZALVORO.GpnDestinatarioVocativoWS.altera1) As ZALVORO.GpnDestinatarioVocativoWS.alteraResponse1 Implements ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        Public Function altera(ByVal arg0 As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED) As ZALVORO.GpnDestinatarioVocativoWS.destinatarioVocativoED
            Dim inValue As ZALVORO.GpnDestinatarioVocativoWS.altera1 = New ZALVORO.GpnDestinatarioVocativoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnDestinatarioVocativoWS.alteraResponse1 = CType(Me,ZALVORO.GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl).altera(inValue)
            ' The service's copy of the changed record is returned, not the arg0 instance that was
            ' sent.
            Return retVal.[return]
        End Function
    End Class
End Namespace
