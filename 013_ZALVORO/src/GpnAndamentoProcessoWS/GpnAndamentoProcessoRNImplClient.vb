' Gives callers a WCF client for a remote service whose contract is the GpnAndamentoProcessoRNImpl
' interface, and offers each operation in two forms. The plain form takes ordinary arguments,
' packs them into a request object and calls through the interface. That call reaches the message
' form, which hands the request to ClientBase.Channel and returns the service's response object.
' The plain form then either returns the response's return member or drops the response. All calls
' share the one channel that ClientBase builds from the endpoint chosen in the constructor, and
' init is the only operation with no request or response object.
Option Strict On
Option Explicit On


Namespace GpnAndamentoProcessoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so to trace a call set the
    ''' breakpoint in the caller. ClientBase owns channel creation, opening and the Faulted state,
    ''' so after a communication failure the instance is not reusable and must be replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnAndamentoProcessoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl)
        Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl
        
        ''' <summary>
        ''' Uses the configured endpoint whose contract matches this interface; ClientBase throws if
        ''' there is none, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint by its name attribute, which is needed when the
        ''' configuration holds several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint but replaces its address with the
        ''' given string, which must be a valid URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: binding and address come from code, so timeouts, message size
        ''' limits and security all come from the Binding object.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message form from default IntelliSense lists; the
        ''' plain form below reaches it through the interface cast, since its own name differs from
        ''' the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_cancelaAndamentoLista(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoLista) As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.cancelaAndamentoLista
            ' Sends the request over the shared channel and blocks until the reply arrives; faults
            ' and communication errors surface here as exceptions thrown to the caller.
            Return MyBase.Channel.cancelaAndamentoLista(request)
        End Function
        
        ''' <summary>
        ''' The whole array goes in one request rather than one call per element; it is passed on
        ''' unchanged, with no check here for Nothing or an empty array.
        ''' </summary>
        Public Sub cancelaAndamentoLista(ByVal arg0() As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED)
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoLista = New ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoLista()
            inValue.arg0 = arg0
            ' The cast to the contract interface is what routes this call to the message form
            ' above; retVal is kept but never read, so the caller sees only completion or an
            ' exception.
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).cancelaAndamentoLista(inValue)
        End Sub
        
        ''' <summary>
        ''' This message form shares its name with the plain form below and differs only in
        ''' parameter type, so passing a consultaAndamentoReinicio1 picks this overload and returns
        ''' the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaAndamentoReinicio(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio1) As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.consultaAndamentoReinicio
            Return MyBase.Channel.consultaAndamentoReinicio(request)
        End Function
        
        ''' <summary>
        ''' Packs both arguments into one consultaAndamentoReinicio1 in the same arg0, arg1 order;
        ''' neither is checked for Nothing here.
        ''' </summary>
        Public Function consultaAndamentoReinicio(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED, ByVal arg1 As ZALVORO.GpnAndamentoProcessoWS.tipoReinicioEnum) As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio1 = New ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).consultaAndamentoReinicio(inValue)
            ' Return is a VB keyword, hence the brackets; whatever the response holds, Nothing
            ' included, reaches the caller unchanged.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_cancelaAndamento(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento1) As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.cancelaAndamento
            Return MyBase.Channel.cancelaAndamento(request)
        End Function
        
        ''' <summary>
        ''' Works on a single andamentoProcessoED instead of an array; nothing is returned, so
        ''' success shows only as the absence of an exception.
        ''' </summary>
        Public Sub cancelaAndamento(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED)
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento1 = New ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).cancelaAndamento(inValue)
        End Sub
        
        ''' <summary>
        ''' Its response type is listaResponse, without the numeric suffix the other response types
        ''' carry.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_lista(ByVal request As ZALVORO.GpnAndamentoProcessoWS.lista1) As ZALVORO.GpnAndamentoProcessoWS.listaResponse Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends one andamentoProcessoED and returns an array of them, so one input can yield
        ''' several results.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED) As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED()
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.lista1 = New ZALVORO.GpnAndamentoProcessoWS.lista1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.listaResponse = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).lista(inValue)
            ' No length or Nothing check is made on the array, so any such check falls to the
            ' caller.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike every other operation, init has no request object, response object or plain-form
        ''' twin: it calls the channel directly with no arguments and returns nothing.
        ''' </summary>
        Public Sub init() Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.init
            MyBase.Channel.init
        End Sub
        
        ''' <summary>
        ''' Another same-name overload pair; this member takes and returns the message objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelaTodosAndamentosDoProcesso(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso1) As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.cancelaTodosAndamentosDoProcesso
            Return MyBase.Channel.cancelaTodosAndamentosDoProcesso(request)
        End Function
        
        ''' <summary>
        ''' Sends an andamentoProcessoED together with an Integer array in one request; neither
        ''' argument is checked for Nothing or emptiness here.
        ''' </summary>
        Public Sub cancelaTodosAndamentosDoProcesso(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED, ByVal arg1() As Integer)
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso1 = New ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).cancelaTodosAndamentosDoProcesso(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_consultaAndamentoAtual(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual1) As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.consultaAndamentoAtual
            Return MyBase.Channel.consultaAndamentoAtual(request)
        End Function
        
        ''' <summary>
        ''' Returns the andamentoProcessoED held in the response's return member.
        ''' </summary>
        Public Function consultaAndamentoAtual(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED) As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual1 = New ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).consultaAndamentoAtual(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Like the other renamed message forms, the plain form below reaches this only through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_alteraDataEventoDoAndamento(ByVal request As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento1) As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.alteraDataEventoDoAndamento
            Return MyBase.Channel.alteraDataEventoDoAndamento(request)
        End Function
        
        ''' <summary>
        ''' The client fills in no field itself, so every value the service should see must already
        ''' be set by the caller.
        ''' </summary>
        Public Sub alteraDataEventoDoAndamento(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED)
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento1 = New ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).alteraDataEventoDoAndamento(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-name overload pair again; this one returns the whole
        ''' consultaOrigemReinicioResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaOrigemReinicio(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio1) As ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.consultaOrigemReinicio
            Return MyBase.Channel.consultaOrigemReinicio(request)
        End Function
        
        ''' <summary>
        ''' Takes the same argument pair as consultaAndamentoReinicio but yields an Integer instead
        ''' of an andamentoProcessoED.
        ''' </summary>
        Public Function consultaOrigemReinicio(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED, ByVal arg1 As ZALVORO.GpnAndamentoProcessoWS.tipoReinicioEnum) As Integer
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio1 = New ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).consultaOrigemReinicio(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAndamentoProcessoWS_GpnAndamentoProcessoRNImpl_alteraAndamentoManualmente(ByVal request As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente1) As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse1 Implements ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl.alteraAndamentoManualmente
            Return MyBase.Channel.alteraAndamentoManualmente(request)
        End Function
        
        Public Sub alteraAndamentoManualmente(ByVal arg0 As ZALVORO.GpnAndamentoProcessoWS.andamentoProcessoED)
            Dim inValue As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente1 = New ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente1()
            inValue.arg0 = arg0
            ' As in the other Sub wrappers, retVal is discarded and a failure surfaces only as an
            ' exception.
            Dim retVal As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse1 = CType(Me,ZALVORO.GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl).alteraAndamentoManualmente(inValue)
        End Sub
    End Class
End Namespace
