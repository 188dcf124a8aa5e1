' Exposes the remote recolhimento service as a synchronous WCF client proxy in which each
' operation comes as a pair of members. The first pair member takes the request message,
' implements the contract and hands that message unchanged to the channel held by ClientBase. The
' second is a plain overload that takes the bare arguments and does the work in four steps: it
' creates the request message, copies the arguments into arg0 (and arg1 for lista), calls the
' contract member through a cast of Me to the interface, and then either returns the response's
' [return] field or, for Subs, ignores the response. Apart from what ClientBase holds (endpoint,
' binding and the channel it opens on first use), no state is kept here, and each call is a single
' blocking round trip.
Option Strict On
Option Explicit On

Imports System

Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' ClientBase supplies the channel, opening, closing and disposal. Implementing the contract
    ''' interface lets an instance be passed to code that only knows that interface. Because of
    ''' DebuggerStepThrough, the debugger steps over these members unless a breakpoint is set inside
    ''' one. If a transport error or timeout faults the channel, ClientBase leaves the instance in
    ''' the Faulted state and every later call on it fails. Callers then have to Abort it and create
    ''' a new client rather than retrying on the same object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class HabRecRecolhimentoCnhRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl)
        Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl
        
        ''' <summary>
        ''' Reads this contract's endpoint from the application configuration. ClientBase throws
        ''' InvalidOperationException when no client endpoint for the contract is configured, or
        ''' when more than one is; the named overloads below avoid that ambiguity.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses the client endpoint whose name matches endpointConfigurationName. This lets
        ''' several endpoints for the same contract, for example with different bindings, sit side
        ''' by side in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration entry but replaces its address
        ''' with remoteAddress, so one entry can point at different servers. The string becomes an
        ''' EndpointAddress, so it has to be an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but the caller supplies a ready EndpointAddress, which
        ''' can also carry identity or headers that the caller has set up.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because binding and address come entirely from code.
        ''' Timeouts, message size limits and similar settings must be set on the binding before it
        ''' is passed in; once the channel factory is open, later changes to the binding no longer
        ''' apply.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This contract member keeps its own name and is overloaded with the typed lista below.
        ''' EditorBrowsable Advanced hides it from IntelliSense in the default view, which steers
        ''' callers toward the typed overload. MyBase.Channel opens the channel on first access, so
        ''' the first call to any operation also pays the connection cost.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.lista1) As ZALVORO.HabRecRecolhimentoCnhWS.listaResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Packs the filter record and the list options into one lista1 message, because the
        ''' contract accepts a single message object. Both arguments are sent as given, including
        ''' Nothing, with no checks made here. Whatever array the response holds, possibly empty or
        ''' Nothing, is handed back unchanged.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED, ByVal arg1 As ZALVORO.HabRecRecolhimentoCnhWS.propriedadesLista) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.lista1 = New ZALVORO.HabRecRecolhimentoCnhWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast lets the wrapper call the operation by its contract name, whichever member
            ' implements it. For lista that member is the lista(lista1) overload above; for most
            ' other operations it is the member with the long prefixed name.
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.listaResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).lista(inValue)
            ' The brackets escape the Return keyword. [return] is the only response field any
            ' wrapper in this class reads.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Although its name is prefixed, this member implements the contract's alertaRecolhimento,
        ''' and the interface cast in the plain Sub below resolves to it. Like every contract member
        ''' here, it passes the request through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_alertaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimento) As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.alertaRecolhimento
            Return MyBase.Channel.alertaRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in a single message, so one call covers every record in it. The
        ''' reply is received but never read. Success therefore shows only as the absence of an
        ''' exception; a SOAP fault from the service arrives as a FaultException raised by the
        ''' channel call.
        ''' </summary>
        Public Sub alertaRecolhimento(ByVal arg0() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimento = New ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimento()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).alertaRecolhimento(inValue)
        End Sub
        
        ''' <summary>
        ''' The request message goes to the channel unchanged and the response comes back unchanged.
        ''' Any serialization or communication error surfaces from this line.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_altera(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.altera1) As ZALVORO.HabRecRecolhimentoCnhWS.alteraResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and discards the reply. The caller's arg0 object is only serialized,
        ''' never updated, so anything the service changes in the record is not visible to the
        ''' caller afterwards unless it queries again.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.altera1 = New ZALVORO.HabRecRecolhimentoCnhWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.alteraResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards consultaCnhCofre1 straight to the channel. Only its [return] array is used, by
        ''' the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consultaCnhCofre(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofre1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofreResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consultaCnhCofre
            Return MyBase.Channel.consultaCnhCofre(request)
        End Function
        
        ''' <summary>
        ''' Takes recCnhCofreED, a different record type from most operations in this class, and
        ''' returns an array of that same type. Elements come back in whatever order the service
        ''' sends them.
        ''' </summary>
        Public Function consultaCnhCofre(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED) As ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofre1 = New ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofre1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofreResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consultaCnhCofre(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Contract member for the cancellation check; the message is forwarded as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento1) As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento
            Return MyBase.Channel.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Uses recParamEncamED, the parameter record also taken by
        ''' verificaSituacaoRequerimentoParaRecolhimento and
        ''' obtemChaveInternaEncaminhamentoAutomatico. Since the reply is discarded, the caller
        ''' learns the result of the check only through an exception from the call or through later
        ''' queries.
        ''' </summary>
        Public Sub verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento1 = New ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_atribuiDataFragmentacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacao1) As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacaoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.atribuiDataFragmentacao
            Return MyBase.Channel.atribuiDataFragmentacao(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives even though no value comes back. The binding's send
        ''' timeout therefore bounds how long the caller can wait; when it expires, the channel call
        ''' throws a TimeoutException.
        ''' </summary>
        Public Sub atribuiDataFragmentacao(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacao1 = New ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacaoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).atribuiDataFragmentacao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_verificaSituacaoRequerimentoParaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimento1) As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.verificaSituacaoRequerimentoParaRecolhimento
            Return MyBase.Channel.verificaSituacaoRequerimentoParaRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Same parameter type and same discarded reply as the cancellation check above. The two
        ''' calls differ only in the service operation they reach.
        ''' </summary>
        Public Sub verificaSituacaoRequerimentoParaRecolhimento(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimento1 = New ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).verificaSituacaoRequerimentoParaRecolhimento(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_buscaDuplicadosDoDia(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDia1) As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDiaResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.buscaDuplicadosDoDia
            Return MyBase.Channel.buscaDuplicadosDoDia(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and returns an array of the same record type. The wrapper does not
        ''' compare or filter anything, so whatever counts as a duplicate is decided entirely by the
        ''' service.
        ''' </summary>
        Public Function buscaDuplicadosDoDia(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDia1 = New ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDia1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDiaResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).buscaDuplicadosDoDia(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_testaDesarquiva(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquiva1) As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquivaResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.testaDesarquiva
            Return MyBase.Channel.testaDesarquiva(request)
        End Function
        
        ''' <summary>
        ''' Another Sub whose reply is ignored. A caller that needs to know whether the operation
        ''' passed has to rely on an exception from the channel call.
        ''' </summary>
        Public Sub testaDesarquiva(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquiva1 = New ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquiva1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquivaResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).testaDesarquiva(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_listaRequerimentoImportacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacao) As ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacaoResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.listaRequerimentoImportacao
            Return MyBase.Channel.listaRequerimentoImportacao(request)
        End Function
        
        ''' <summary>
        ''' One message carries the whole array in and the whole array out. The wrapper keeps no
        ''' link between input and output positions, so element i of the result belongs to element i
        ''' of arg0 only if the service guarantees that.
        ''' </summary>
        Public Function listaRequerimentoImportacao(ByVal arg0() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacao = New ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacao()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacaoResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).listaRequerimentoImportacao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_obtemChaveInternaEncaminhamentoAutomatico(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomatico1) As ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomaticoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.obtemChaveInternaEncaminhamentoAutomatico
            Return MyBase.Channel.obtemChaveInternaEncaminhamentoAutomatico(request)
        End Function
        
        ''' <summary>
        ''' Returns a new recParamEncamED deserialized from the reply, not arg0 itself. Values set
        ''' by the service appear only on the returned object.
        ''' </summary>
        Public Function obtemChaveInternaEncaminhamentoAutomatico(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED) As ZALVORO.HabRecRecolhimentoCnhWS.recParamEncamED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomatico1 = New ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomatico1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomaticoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).obtemChaveInternaEncaminhamentoAutomatico(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consultaSimples(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaSimples1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaSimplesResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and returns one record, where the list operations return an array. If
        ''' the reply's [return] is Nothing, that Nothing is what the caller gets.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consultaSimples1 = New ZALVORO.HabRecRecolhimentoCnhWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaSimplesResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_devolveCNH(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNH1) As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNHResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.devolveCNH
            Return MyBase.Channel.devolveCNH(request)
        End Function
        
        ''' <summary>
        ''' Sends the record and discards the reply, so nothing in arg0 reflects what the service
        ''' did.
        ''' </summary>
        Public Sub devolveCNH(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNH1 = New ZALVORO.HabRecRecolhimentoCnhWS.devolveCNH1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNHResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).devolveCNH(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_listaDocumentosArquivados(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivados1) As ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivadosResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.listaDocumentosArquivados
            Return MyBase.Channel.listaDocumentosArquivados(request)
        End Function
        
        ''' <summary>
        ''' Takes one record as the query and returns the array read from
        ''' listaDocumentosArquivadosResponse, without further processing.
        ''' </summary>
        Public Function listaDocumentosArquivados(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivados1 = New ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivados1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivadosResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).listaDocumentosArquivados(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Like lista, this contract member keeps its plain name, because its overload below takes
        ''' no arguments and so has a different signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtemSiglaCalmetec(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetec1) As ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetecResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.obtemSiglaCalmetec
            Return MyBase.Channel.obtemSiglaCalmetec(request)
        End Function
        
        ''' <summary>
        ''' Takes no argument, yet an empty obtemSiglaCalmetec1 request is still sent. Every call
        ''' makes a round trip, since no result is cached here.
        ''' </summary>
        Public Function obtemSiglaCalmetec() As String
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetec1 = New ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetec1()
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetecResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).obtemSiglaCalmetec(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_recolheCnhExame(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExame1) As ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExameResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.recolheCnhExame
            Return MyBase.Channel.recolheCnhExame(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation that takes recRecolhimentoCnhCobolED. The record is sent as
        ''' it is and the service's recRecolhimentoCnhED is returned, so any mapping between the two
        ''' shapes happens on the service side.
        ''' </summary>
        Public Function recolheCnhExame(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhCobolED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExame1 = New ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExame1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExameResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).recolheCnhExame(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_atualizaUltimoEncam(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncam1) As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncamResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.atualizaUltimoEncam
            Return MyBase.Channel.atualizaUltimoEncam(request)
        End Function
        
        ''' <summary>
        ''' Sends the record and discards the reply. This follows the same pattern as
        ''' atualizaHomologacao and cancelaHomologacao.
        ''' </summary>
        Public Sub atualizaUltimoEncam(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncam1 = New ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncam1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncamResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).atualizaUltimoEncam(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_atualizaHomologacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacao1) As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacaoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.atualizaHomologacao
            Return MyBase.Channel.atualizaHomologacao(request)
        End Function
        
        ''' <summary>
        ''' The reply message is built and then dropped. The only way a failure reaches the caller
        ''' is as an exception from the call.
        ''' </summary>
        Public Sub atualizaHomologacao(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacao1 = New ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacaoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).atualizaHomologacao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_lista2(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.lista21) As ZALVORO.HabRecRecolhimentoCnhWS.lista2Response Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.lista2
            Return MyBase.Channel.lista2(request)
        End Function
        
        ''' <summary>
        ''' Takes the search record recRecolhimentoCnhPesqED instead of the filter-plus-options pair
        ''' that lista uses. Both return recRecolhimentoCnhED arrays, so code that consumes the
        ''' results can serve either call.
        ''' </summary>
        Public Function lista2(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhPesqED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.lista21 = New ZALVORO.HabRecRecolhimentoCnhWS.lista21()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.lista2Response = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).lista2(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_inclui(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.inclui1) As ZALVORO.HabRecRecolhimentoCnhWS.incluiResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Returns the record the service sends back, which is a separate object from arg0. Any
        ''' keys or values filled in by the service have to be taken from the returned record.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.inclui1 = New ZALVORO.HabRecRecolhimentoCnhWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.incluiResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_conta(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.conta1) As ZALVORO.HabRecRecolhimentoCnhWS.contaResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Returns the Long from contaResponse1.[return]. With Option Strict On there is no
        ''' implicit narrowing, so that field must already be a Long or a type that widens to it.
        ''' For example, a reply carrying 42 is returned as 42.
        ''' </summary>
        Public Function conta(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As Long
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.conta1 = New ZALVORO.HabRecRecolhimentoCnhWS.conta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.contaResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).conta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consultaArquivamento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamento1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consultaArquivamento
            Return MyBase.Channel.consultaArquivamento(request)
        End Function
        
        ''' <summary>
        ''' Returns recExecucaoED, which is also the argument type of consultaRecolhimento. A result
        ''' of this call therefore type-checks as that call's input.
        ''' </summary>
        Public Function consultaArquivamento(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamento1 = New ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consultaArquivamento(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_obtemArquivamentosCnhGpdDoCondutor(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutor1) As ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutorResponse Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.obtemArquivamentosCnhGpdDoCondutor
            Return MyBase.Channel.obtemArquivamentosCnhGpdDoCondutor(request)
        End Function
        
        ''' <summary>
        ''' Takes one record and returns the array read from the response, unchanged by the wrapper.
        ''' </summary>
        Public Function obtemArquivamentosCnhGpdDoCondutor(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED()
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutor1 = New ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutor1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutorResponse = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).obtemArquivamentosCnhGpdDoCondutor(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_exclui(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.exclui1) As ZALVORO.HabRecRecolhimentoCnhWS.excluiResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Deletes a single record and ignores the reply. The caller's arg0 object remains as it
        ''' was.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.exclui1 = New ZALVORO.HabRecRecolhimentoCnhWS.exclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.excluiResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_excluiLista(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.excluiLista) As ZALVORO.HabRecRecolhimentoCnhWS.excluiListaResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one message with no per-element result. An error raised by the
        ''' service applies to the call as a whole, and the wrapper cannot tell which elements were
        ''' processed.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.excluiLista = New ZALVORO.HabRecRecolhimentoCnhWS.excluiLista()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.excluiListaResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_recolheAutomatico(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomatico1) As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomaticoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.recolheAutomatico
            Return MyBase.Channel.recolheAutomatico(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and ignores the reply. The same blocking round trip and the same
        ''' timeout apply as for every other operation.
        ''' </summary>
        Public Sub recolheAutomatico(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomatico1 = New ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomatico1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomaticoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).recolheAutomatico(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consultaPorRequerimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimento1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consultaPorRequerimento
            Return MyBase.Channel.consultaPorRequerimento(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and returns the single record the service replies with. Like consulta
        ''' and consultaSimples, it returns one record rather than an array.
        ''' </summary>
        Public Function consultaPorRequerimento(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimento1 = New ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consultaPorRequerimento(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_desarquivaCNH(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNH1) As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNHResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.desarquivaCNH
            Return MyBase.Channel.desarquivaCNH(request)
        End Function
        
        ''' <summary>
        ''' The reply is discarded; the service's result is visible only through an exception or a
        ''' later query.
        ''' </summary>
        Public Sub desarquivaCNH(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNH1 = New ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNH1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNHResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).desarquivaCNH(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consultaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimento1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimentoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consultaRecolhimento
            Return MyBase.Channel.consultaRecolhimento(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns recExecucaoED, the type consultaArquivamento produces. The returned
        ''' object is newly deserialized, not the argument passed in.
        ''' </summary>
        Public Function consultaRecolhimento(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED) As ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimento1 = New ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimento1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimentoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consultaRecolhimento(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_cancelaHomologacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacao1) As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacaoResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.cancelaHomologacao
            Return MyBase.Channel.cancelaHomologacao(request)
        End Function
        
        ''' <summary>
        ''' Sends the record and ignores the reply, in the same way as atualizaHomologacao.
        ''' </summary>
        Public Sub cancelaHomologacao(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacao1 = New ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacaoResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).cancelaHomologacao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecRecolhimentoCnhWS_HabRecRecolhimentoCnhRNImpl_consulta(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consulta1) As ZALVORO.HabRecRecolhimentoCnhWS.consultaResponse1 Implements ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends one record and returns one record, reading [return] from consultaResponse1.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED) As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            Dim inValue As ZALVORO.HabRecRecolhimentoCnhWS.consulta1 = New ZALVORO.HabRecRecolhimentoCnhWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.HabRecRecolhimentoCnhWS.consultaResponse1 = CType(Me,ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
