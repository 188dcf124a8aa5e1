' Wraps calls to a remote service contract behind a typed client. The class inherits channel
' management from ClientBase and implements the same contract interface it talks to. Each remote
' operation appears twice. One form is an interface implementation that hands a request message
' object straight to the underlying channel. The other is a plain method that packs its arguments
' into that message, calls through the interface and unpacks the single return member. Callers
' normally use the plain methods, while the message-level ones stay reachable through the
' interface. As with any ClientBase, an instance should be closed or aborted when work is done.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnObservacaoCondutorWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint inside one
    ''' is needed to stop here. Because the class both inherits ClientBase of
    ''' GpnObservacaoCondutorRNImpl and implements that interface, every contract member must be
    ''' implemented below. Each implementation forwards to MyBase.Channel, the proxy ClientBase
    ''' builds for the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnObservacaoCondutorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl)
        Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl
        
        ''' <summary>
        ''' Uses the endpoint for this contract found in the application configuration file.
        ''' ClientBase opens the channel on the first call made through Channel, not here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when the file
        ''' defines more than one endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour settings from the named endpoint but replaces its address
        ''' with the given URI string, so one configuration entry can target different servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with no configuration lookup, so binding and address
        ''' must both be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of inclui: the request object goes to the channel
        ''' unchanged. EditorBrowsable Advanced hides this long-named member from default
        ''' IntelliSense lists so callers see the simpler method below, though it remains callable
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_inclui(ByVal request As ZALVORO.GpnObservacaoCondutorWS.inclui1) As ZALVORO.GpnObservacaoCondutorWS.incluiResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single record in an inclui1 message, sends it and returns the record carried
        ''' in the reply.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.inclui1 = New ZALVORO.GpnObservacaoCondutorWS.inclui1()
            inputMessage.arg0 = arg0
            ' Casting Me to the contract interface is what routes the call into the implementation
            ' above. That member is bound only to the interface name inclui, and the class itself
            ' exposes no inclui taking an inclui1.
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.incluiResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).inclui(inputMessage)
            ' The brackets escape the reserved word Return, which is the member name the response
            ' message uses for the result. The record returned is the one read from the reply;
            ' arg0 is not updated.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_conta(ByVal request As ZALVORO.GpnObservacaoCondutorWS.conta1) As ZALVORO.GpnObservacaoCondutorWS.contaResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as inclui, but the result is a Long read from
        ''' contaResponse1, with arg0 travelling as the only argument of the conta1 message.
        ''' </summary>
        Public Function conta(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As Long
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.conta1 = New ZALVORO.GpnObservacaoCondutorWS.conta1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.contaResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).conta(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_consulta(ByVal request As ZALVORO.GpnObservacaoCondutorWS.consulta1) As ZALVORO.GpnObservacaoCondutorWS.consultaResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Nothing here catches exceptions, so any exception raised by the channel, including
        ''' service errors and timeouts, propagates to the caller unchanged.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.consulta1 = New ZALVORO.GpnObservacaoCondutorWS.consulta1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.consultaResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).consulta(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_exclui(ByVal request As ZALVORO.GpnObservacaoCondutorWS.exclui1) As ZALVORO.GpnObservacaoCondutorWS.excluiResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        Public Function exclui(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.exclui1 = New ZALVORO.GpnObservacaoCondutorWS.exclui1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.excluiResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).exclui(inputMessage)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The request type for this operation is named excluiLista with no numeric suffix, the
        ''' same name as the Sub below. Code inside the class therefore writes the type with its
        ''' full namespace so the name resolves to the type and not to the method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_excluiLista(ByVal request As ZALVORO.GpnObservacaoCondutorWS.excluiLista) As ZALVORO.GpnObservacaoCondutorWS.excluiListaResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of records in one request and, being a Sub, gives the caller no result. A
        ''' failure shows up only as an exception from the channel.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED)
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.excluiLista = New ZALVORO.GpnObservacaoCondutorWS.excluiLista()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.excluiListaResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).excluiLista(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this message-level implementation keeps the plain name
        ''' lista and stays public, so lista is overloaded. A lista1 argument selects this method,
        ''' while an observacaoCondutorED plus a propriedadesLista selects the one below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnObservacaoCondutorWS.lista1) As ZALVORO.GpnObservacaoCondutorWS.listaResponse Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' The only operation with two arguments: both go into the lista1 message as arg0 and arg1,
        ''' and the result is an array of records taken from listaResponse.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED, ByVal arg1 As ZALVORO.GpnObservacaoCondutorWS.propriedadesLista) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED()
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.lista1 = New ZALVORO.GpnObservacaoCondutorWS.lista1()
            inputMessage.arg0 = arg0
            inputMessage.arg1 = arg1
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.listaResponse = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).lista(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_consultaSimples(ByVal request As ZALVORO.GpnObservacaoCondutorWS.consultaSimples1) As ZALVORO.GpnObservacaoCondutorWS.consultaSimplesResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Same shape as consulta, but sends a consultaSimples1 message, so the service receives it
        ''' as a separate operation.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.consultaSimples1 = New ZALVORO.GpnObservacaoCondutorWS.consultaSimples1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).consultaSimples(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_listaAtivosCondutor(ByVal request As ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutor1) As ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutorResponse Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.listaAtivosCondutor
            Return MyBase.Channel.listaAtivosCondutor(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and receives an array of records; the response type
        ''' listaAtivosCondutorResponse has no numeric suffix, matching the implementation above.
        ''' </summary>
        Public Function listaAtivosCondutor(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED()
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutor1 = New ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutor1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutorResponse = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).listaAtivosCondutor(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnObservacaoCondutorWS_GpnObservacaoCondutorRNImpl_altera(ByVal request As ZALVORO.GpnObservacaoCondutorWS.altera1) As ZALVORO.GpnObservacaoCondutorWS.alteraResponse1 Implements ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' As with inclui and exclui, callers that need the service's copy of the record must use
        ''' the return value, because arg0 is left as it was sent.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED) As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
            Dim inputMessage As ZALVORO.GpnObservacaoCondutorWS.altera1 = New ZALVORO.GpnObservacaoCondutorWS.altera1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnObservacaoCondutorWS.alteraResponse1 = CType(Me,ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl).altera(inputMessage)
            Return retVal.[return]
        End Function
    End Class
End Namespace
