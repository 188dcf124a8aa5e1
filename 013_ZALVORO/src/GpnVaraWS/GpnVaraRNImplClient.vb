' Client proxy for a remote service contract, in which each of the sixteen operations appears
' twice: once as the interface implementation that hands a request object to the channel, and once
' as a convenience method that takes the bare arguments. A convenience call builds the matching
' request wrapper and fills its arg0 (and arg1 where present). It then calls itself through the
' GpnVaraRNImpl interface and, except for the two Sub wrappers, returns the response's return
' member. Channel creation, opening and closing are left to ClientBase, which the constructors
' configure from an endpoint name, an address or an explicit binding. Transport errors and service
' faults pass straight to the caller, because none of the methods catch exceptions.
Imports System.ComponentModel

Namespace GpnVaraWS
    
    ''' <summary>
    ''' Inherits ClientBase(Of GpnVaraRNImpl), so MyBase.Channel is typed as the contract. It also
    ''' implements that contract itself, so an instance can be handed to code that expects a
    ''' GpnVaraRNImpl. DebuggerStepThrough makes the debugger step over these members rather than
    ''' into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnVaraRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnVaraWS.GpnVaraRNImpl)
        Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl
        
        ''' <summary>
        ''' Takes binding and address from the application configuration entry for the contract;
        ''' ClientBase raises an error when it cannot settle on a single configured endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which must exist and match this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration entry, but the given
        ''' address string replaces the configured address, so one config entry can serve several
        ''' servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can carry identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: binding and address are supplied in code, so later
        ''' config edits do not affect clients built this way.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface slot for inclui, hidden from default IntelliSense by EditorBrowsable Advanced
        ''' so callers see the argument-based wrapper instead. It forwards the request object
        ''' untouched to MyBase.Channel, which ClientBase creates and opens on first use. Once the
        ''' client is closed or faulted, calls here fail with an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_inclui(ByVal request As ZALVORO.GpnVaraWS.inclui1) As ZALVORO.GpnVaraWS.incluiResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps one varaED in an inclui1 request and returns the varaED carried back in the
        ''' response. Trace: inclui(v) builds an inclui1 with arg0 = v, the interface call reaches
        ''' the method above, the channel returns an incluiResponse1 r, and the caller receives
        ''' r.return.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.varaED
            Dim inputParam As ZALVORO.GpnVaraWS.inclui1 = New ZALVORO.GpnVaraWS.inclui1()
            inputParam.arg0 = arg0
            ' The cast is what selects the request-taking implementation: the public member named
            ' inclui accepts a varaED, not an inclui1, so a direct call through Me would not reach
            ' the channel.
            Dim retVal As ZALVORO.GpnVaraWS.incluiResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).inclui(inputParam)
            ' return is bracketed because it is a Visual Basic keyword; whatever the response
            ' holds there, Nothing included, is passed straight back.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards an autoridadeOrgaoED request to the channel, with the same lazy channel
        ''' creation and exception behaviour as the other interface slots.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_consultaAutoridadeOrgao(ByVal request As ZALVORO.GpnVaraWS.consultaAutoridadeOrgao1) As ZALVORO.GpnVaraWS.consultaAutoridadeOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.consultaAutoridadeOrgao
            Return MyBase.Channel.consultaAutoridadeOrgao(request)
        End Function
        
        ''' <summary>
        ''' Same wrap-call-unwrap pattern as inclui, but the argument and the result are both
        ''' autoridadeOrgaoED.
        ''' </summary>
        Public Function consultaAutoridadeOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.autoridadeOrgaoED) As ZALVORO.GpnVaraWS.autoridadeOrgaoED
            Dim inputParam As ZALVORO.GpnVaraWS.consultaAutoridadeOrgao1 = New ZALVORO.GpnVaraWS.consultaAutoridadeOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.consultaAutoridadeOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).consultaAutoridadeOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_excluiSetorRespOrgao(ByVal request As ZALVORO.GpnVaraWS.excluiSetorRespOrgao1) As ZALVORO.GpnVaraWS.excluiSetorRespOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.excluiSetorRespOrgao
            Return MyBase.Channel.excluiSetorRespOrgao(request)
        End Function
        
        ''' <summary>
        ''' Sub rather than Function: the request is still sent and the reply awaited, but the
        ''' caller gets no value back, so returning without an exception is the only sign the call
        ''' went through.
        ''' </summary>
        Public Sub excluiSetorRespOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.setorRespOrgaoED)
            Dim inputParam As ZALVORO.GpnVaraWS.excluiSetorRespOrgao1 = New ZALVORO.GpnVaraWS.excluiSetorRespOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.excluiSetorRespOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).excluiSetorRespOrgao(inputParam)
        End Sub
        
        ''' <summary>
        ''' Unlike most slots, this one keeps the plain operation name. The class therefore has two
        ''' public listaOrgaosAtivos overloads, told apart only by parameter types: one takes the
        ''' request object, the other the two bare arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaOrgaosAtivos(ByVal request As ZALVORO.GpnVaraWS.listaOrgaosAtivos1) As ZALVORO.GpnVaraWS.listaOrgaosAtivosResponse Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.listaOrgaosAtivos
            Return MyBase.Channel.listaOrgaosAtivos(request)
        End Function
        
        ''' <summary>
        ''' Packs both arguments into one request: listaOrgaosAtivos(v, p) sets arg0 = v and arg1 =
        ''' p on a listaOrgaosAtivos1, and the varaED array from the response is handed back as
        ''' received.
        ''' </summary>
        Public Function listaOrgaosAtivos(ByVal arg0 As ZALVORO.GpnVaraWS.varaED, ByVal arg1 As ZALVORO.GpnVaraWS.propriedadesLista) As ZALVORO.GpnVaraWS.varaED()
            Dim inputParam As ZALVORO.GpnVaraWS.listaOrgaosAtivos1 = New ZALVORO.GpnVaraWS.listaOrgaosAtivos1()
            inputParam.arg0 = arg0
            inputParam.arg1 = arg1
            ' The interface cast makes it explicit that the request overload above is the target,
            ' not this argument-based one.
            Dim retVal As ZALVORO.GpnVaraWS.listaOrgaosAtivosResponse = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).listaOrgaosAtivos(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_incluiAutoridadeOrgao(ByVal request As ZALVORO.GpnVaraWS.incluiAutoridadeOrgao1) As ZALVORO.GpnVaraWS.incluiAutoridadeOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.incluiAutoridadeOrgao
            Return MyBase.Channel.incluiAutoridadeOrgao(request)
        End Function
        
        ''' <summary>
        ''' Sends one autoridadeOrgaoED in an incluiAutoridadeOrgao1 request and returns the
        ''' autoridadeOrgaoED found in the response.
        ''' </summary>
        Public Function incluiAutoridadeOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.autoridadeOrgaoED) As ZALVORO.GpnVaraWS.autoridadeOrgaoED
            Dim inputParam As ZALVORO.GpnVaraWS.incluiAutoridadeOrgao1 = New ZALVORO.GpnVaraWS.incluiAutoridadeOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.incluiAutoridadeOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).incluiAutoridadeOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_listaAutoridadesOrgao(ByVal request As ZALVORO.GpnVaraWS.listaAutoridadesOrgao1) As ZALVORO.GpnVaraWS.listaAutoridadesOrgaoResponse Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.listaAutoridadesOrgao
            Return MyBase.Channel.listaAutoridadesOrgao(request)
        End Function
        
        ''' <summary>
        ''' Takes a single varaED and returns an array of autoridadeOrgaoED, taken as received from
        ''' the response's return member.
        ''' </summary>
        Public Function listaAutoridadesOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.autoridadeOrgaoED()
            Dim inputParam As ZALVORO.GpnVaraWS.listaAutoridadesOrgao1 = New ZALVORO.GpnVaraWS.listaAutoridadesOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.listaAutoridadesOrgaoResponse = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).listaAutoridadesOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Another slot named like its wrapper, so lista is overloaded on a request object versus a
        ''' (varaED, propriedadesLista) pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnVaraWS.lista1) As ZALVORO.GpnVaraWS.listaResponse Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Same two-argument packing as listaOrgaosAtivos: lista(v, p) becomes a lista1 with arg0 =
        ''' v and arg1 = p, and the resulting varaED array is returned without filtering.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnVaraWS.varaED, ByVal arg1 As ZALVORO.GpnVaraWS.propriedadesLista) As ZALVORO.GpnVaraWS.varaED()
            Dim inputParam As ZALVORO.GpnVaraWS.lista1 = New ZALVORO.GpnVaraWS.lista1()
            inputParam.arg0 = arg0
            inputParam.arg1 = arg1
            Dim retVal As ZALVORO.GpnVaraWS.listaResponse = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).lista(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_altera(ByVal request As ZALVORO.GpnVaraWS.altera1) As ZALVORO.GpnVaraWS.alteraResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends one varaED through altera1 and returns the varaED from alteraResponse1.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.varaED
            Dim inputParam As ZALVORO.GpnVaraWS.altera1 = New ZALVORO.GpnVaraWS.altera1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.alteraResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).altera(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_incluiSetorRespOrgao(ByVal request As ZALVORO.GpnVaraWS.incluiSetorRespOrgao1) As ZALVORO.GpnVaraWS.incluiSetorRespOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.incluiSetorRespOrgao
            Return MyBase.Channel.incluiSetorRespOrgao(request)
        End Function
        
        ''' <summary>
        ''' Wrap-call-unwrap for setorRespOrgaoED: the argument goes out as arg0 and the response's
        ''' setorRespOrgaoED comes back.
        ''' </summary>
        Public Function incluiSetorRespOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.setorRespOrgaoED) As ZALVORO.GpnVaraWS.setorRespOrgaoED
            Dim inputParam As ZALVORO.GpnVaraWS.incluiSetorRespOrgao1 = New ZALVORO.GpnVaraWS.incluiSetorRespOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.incluiSetorRespOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).incluiSetorRespOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_desativa(ByVal request As ZALVORO.GpnVaraWS.desativa1) As ZALVORO.GpnVaraWS.desativaResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Same single-varaED pattern as altera, using the desativa1 request and the
        ''' desativaResponse1 reply.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.varaED
            Dim inputParam As ZALVORO.GpnVaraWS.desativa1 = New ZALVORO.GpnVaraWS.desativa1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.desativaResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).desativa(inputParam)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' A third slot keeps its plain name, so this method and the wrapper below share the name
        ''' listaPorTipoOrgaoOficialDescSetor and differ only in parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPorTipoOrgaoOficialDescSetor(ByVal request As ZALVORO.GpnVaraWS.listaPorTipoOrgaoOficialDescSetor1) As ZALVORO.GpnVaraWS.listaPorTipoOrgaoOficialDescSetorResponse Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.listaPorTipoOrgaoOficialDescSetor
            Return MyBase.Channel.listaPorTipoOrgaoOficialDescSetor(request)
        End Function
        
        ''' <summary>
        ''' Packs a varaED and a propriedadesLista into arg0 and arg1 and returns the varaED array
        ''' from the reply.
        ''' </summary>
        Public Function listaPorTipoOrgaoOficialDescSetor(ByVal arg0 As ZALVORO.GpnVaraWS.varaED, ByVal arg1 As ZALVORO.GpnVaraWS.propriedadesLista) As ZALVORO.GpnVaraWS.varaED()
            Dim inputParam As ZALVORO.GpnVaraWS.listaPorTipoOrgaoOficialDescSetor1 = New ZALVORO.GpnVaraWS.listaPorTipoOrgaoOficialDescSetor1()
            inputParam.arg0 = arg0
            inputParam.arg1 = arg1
            Dim retVal As ZALVORO.GpnVaraWS.listaPorTipoOrgaoOficialDescSetorResponse = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).listaPorTipoOrgaoOficialDescSetor(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_alteraAutoridadeOrgao(ByVal request As ZALVORO.GpnVaraWS.alteraAutoridadeOrgao1) As ZALVORO.GpnVaraWS.alteraAutoridadeOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.alteraAutoridadeOrgao
            Return MyBase.Channel.alteraAutoridadeOrgao(request)
        End Function
        
        ''' <summary>
        ''' Round-trips one autoridadeOrgaoED through an alteraAutoridadeOrgao1 request and its
        ''' response.
        ''' </summary>
        Public Function alteraAutoridadeOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.autoridadeOrgaoED) As ZALVORO.GpnVaraWS.autoridadeOrgaoED
            Dim inputParam As ZALVORO.GpnVaraWS.alteraAutoridadeOrgao1 = New ZALVORO.GpnVaraWS.alteraAutoridadeOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.alteraAutoridadeOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).alteraAutoridadeOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_excluiAutoridadeOrgao(ByVal request As ZALVORO.GpnVaraWS.excluiAutoridadeOrgao1) As ZALVORO.GpnVaraWS.excluiAutoridadeOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.excluiAutoridadeOrgao
            Return MyBase.Channel.excluiAutoridadeOrgao(request)
        End Function
        
        ''' <summary>
        ''' Like excluiSetorRespOrgao, this is a Sub: the reply is received but nothing from it is
        ''' returned, so only an exception signals failure.
        ''' </summary>
        Public Sub excluiAutoridadeOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.autoridadeOrgaoED)
            Dim inputParam As ZALVORO.GpnVaraWS.excluiAutoridadeOrgao1 = New ZALVORO.GpnVaraWS.excluiAutoridadeOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.excluiAutoridadeOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).excluiAutoridadeOrgao(inputParam)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_listaSetorResp(ByVal request As ZALVORO.GpnVaraWS.listaSetorResp1) As ZALVORO.GpnVaraWS.listaSetorRespResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.listaSetorResp
            Return MyBase.Channel.listaSetorResp(request)
        End Function
        
        ''' <summary>
        ''' Although it shares the lista prefix with the array-returning wrappers, this one returns
        ''' a single varaED, not an array.
        ''' </summary>
        Public Function listaSetorResp(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.varaED
            Dim inputParam As ZALVORO.GpnVaraWS.listaSetorResp1 = New ZALVORO.GpnVaraWS.listaSetorResp1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.listaSetorRespResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).listaSetorResp(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_alteraSetorRespOrgao(ByVal request As ZALVORO.GpnVaraWS.alteraSetorRespOrgao1) As ZALVORO.GpnVaraWS.alteraSetorRespOrgaoResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.alteraSetorRespOrgao
            Return MyBase.Channel.alteraSetorRespOrgao(request)
        End Function
        
        ''' <summary>
        ''' Sends a setorRespOrgaoED through alteraSetorRespOrgao1 and returns the setorRespOrgaoED
        ''' in the reply.
        ''' </summary>
        Public Function alteraSetorRespOrgao(ByVal arg0 As ZALVORO.GpnVaraWS.setorRespOrgaoED) As ZALVORO.GpnVaraWS.setorRespOrgaoED
            Dim inputParam As ZALVORO.GpnVaraWS.alteraSetorRespOrgao1 = New ZALVORO.GpnVaraWS.alteraSetorRespOrgao1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.alteraSetorRespOrgaoResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).alteraSetorRespOrgao(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnVaraWS_GpnVaraRNImpl_consultaSimples(ByVal request As ZALVORO.GpnVaraWS.consultaSimples1) As ZALVORO.GpnVaraWS.consultaSimplesResponse1 Implements ZALVORO.GpnVaraWS.GpnVaraRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' One varaED goes out in a consultaSimples1 and one varaED comes back from
        ''' consultaSimplesResponse1; a response without a return value yields Nothing.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnVaraWS.varaED) As ZALVORO.GpnVaraWS.varaED
            Dim inputParam As ZALVORO.GpnVaraWS.consultaSimples1 = New ZALVORO.GpnVaraWS.consultaSimples1()
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnVaraWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnVaraWS.GpnVaraRNImpl).consultaSimples(inputParam)
            Return retVal.[return]
        End Function
    End Class
End Namespace
