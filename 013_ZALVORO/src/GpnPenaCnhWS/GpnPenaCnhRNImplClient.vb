' Lets callers invoke a remote WCF service contract as if its operations were local methods. Each
' operation appears in two forms. One is an interface member that passes a request wrapper object
' unchanged to the channel inherited from ClientBase. The other is a public overload that takes
' the bare arguments, packs them into a new wrapper, calls the interface member through a cast of
' Me, and returns only the reply's return field. Every call runs overload, then interface member,
' then MyBase.Channel and the remote service, and back. The only shared state is that inherited
' channel, so the endpoint chosen at construction governs every operation.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace GpnPenaCnhWS
    
    ''' <summary>
    ''' ClientBase supplies the channel and its open, close and dispose handling, and implementing
    ''' the contract interface lets an instance stand wherever that interface is expected.
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnPenaCnhRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl)
        Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration; ClientBase
        ''' throws InvalidOperationException when the configuration holds no endpoint for the
        ''' contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration, so several endpoints for
        ''' the same contract can coexist there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with this string, which must
        ''' be an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress object can also carry identity and
        ''' address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all: binding and address come entirely from the caller, so any
        ''' timeouts or security settings must already be set on the binding.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member that forwards the wrapper to MyBase.Channel, which ClientBase creates
        ''' on first access. Nothing here catches exceptions, so fault and communication exceptions
        ''' reach the caller. EditorBrowsable Advanced hides it from default IntelliSense, leaving
        ''' the bare-argument overload as the visible entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaDefaultSDDI173(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1731) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI173Response1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultSDDI173
            Return MyBase.Channel.consultaPenaDefaultSDDI173(request)
        End Function
        
        ''' <summary>
        ''' Builds a fresh request wrapper for each call and stores the argument in its arg0 field
        ''' unchanged; a Nothing argument travels as Nothing.
        ''' </summary>
        Public Function consultaPenaDefaultSDDI173(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1731 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1731
            inValue.arg0 = arg0
            ' The cast sends the call through the contract interface, so it lands on the
            ' Implements member above even though that member has a different public name; only
            ' the reply's return field leaves this method.
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI173Response1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultSDDI173(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Same forwarding as the SDDI173 member, but each operation has its own request and
        ''' response wrapper types, so a wrapper built for one operation cannot be passed to
        ''' another.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaDefaultSDDI165(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1651) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165Response1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultSDDI165
            Return MyBase.Channel.consultaPenaDefaultSDDI165(request)
        End Function
        
        ''' <summary>
        ''' Takes the same processoPenalidadeED input as the SDDI173 overload and yields a single
        ''' penaCnhED; only the operation invoked on the service differs.
        ''' </summary>
        Public Function consultaPenaDefaultSDDI165(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1651 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI1651
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165Response1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultSDDI165(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the SDDI165ARecusa wrapper to the channel with no changes, like the other
        ''' interface members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaDefaultSDDI165ARecusa(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165ARecusa1) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165ARecusaResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultSDDI165ARecusa
            Return MyBase.Channel.consultaPenaDefaultSDDI165ARecusa(request)
        End Function
        
        ''' <summary>
        ''' Wraps the process argument in the SDDI165ARecusa request type; the unwrapping pattern
        ''' matches the SDDI165 overload.
        ''' </summary>
        Public Function consultaPenaDefaultSDDI165ARecusa(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165ARecusa1 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165ARecusa1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultSDDI165ARecusaResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultSDDI165ARecusa(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' This interface member and the convenience overload below share the name lista and differ
        ''' only in parameters: one lista1 wrapper here, two bare arguments there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnPenaCnhWS.lista1) As ZALVORO.GpnPenaCnhWS.listaResponse Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are set on the wrapper before the call. The result is an array of
        ''' penaCnhED taken straight from the reply, so callers should allow for it being empty or
        ''' Nothing.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED, ByVal arg1 As ZALVORO.GpnPenaCnhWS.propriedadesLista) As ZALVORO.GpnPenaCnhWS.penaCnhED()
            Dim inValue As ZALVORO.GpnPenaCnhWS.lista1 = New ZALVORO.GpnPenaCnhWS.lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' With the shared name, the cast keeps the call on the contract member instead of
            ' depending on overload resolution over Me.
            Dim retVal As ZALVORO.GpnPenaCnhWS.listaResponse = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).lista(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Passes the consultaCadastradaOuInclui wrapper to the channel; the remote side alone
        ''' decides between returning an existing record and creating one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaCadastradaOuInclui(ByVal request As ZALVORO.GpnPenaCnhWS.consultaCadastradaOuInclui1) As ZALVORO.GpnPenaCnhWS.consultaCadastradaOuIncluiResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaCadastradaOuInclui
            Return MyBase.Channel.consultaCadastradaOuInclui(request)
        End Function
        
        ''' <summary>
        ''' The penaCnhED returned is the deserialized reply, a separate object from arg0, so
        ''' callers must use the return value rather than expect arg0 to change.
        ''' </summary>
        Public Function consultaCadastradaOuInclui(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaCadastradaOuInclui1 = New ZALVORO.GpnPenaCnhWS.consultaCadastradaOuInclui1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaCadastradaOuIncluiResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaCadastradaOuInclui(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the inclui wrapper; any service fault surfaces here as an exception, with no
        ''' retry.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_inclui(ByVal request As ZALVORO.GpnPenaCnhWS.inclui1) As ZALVORO.GpnPenaCnhWS.incluiResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' As with consultaCadastradaOuInclui, the returned penaCnhED is a separate object from the
        ''' one passed in, so any values the service fills in appear only on the result.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.inclui1 = New ZALVORO.GpnPenaCnhWS.inclui1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.incluiResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).inclui(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the consultaSimples wrapper unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaSimples(ByVal request As ZALVORO.GpnPenaCnhWS.consultaSimples1) As ZALVORO.GpnPenaCnhWS.consultaSimplesResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns penaCnhED, so a partly filled instance can serve as the query and the
        ''' reply carries the service's version.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaSimples1 = New ZALVORO.GpnPenaCnhWS.consultaSimples1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaSimples(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards consultaQuantidadeAulas, whose input and output are examePenaCnhED rather than
        ''' penaCnhED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaQuantidadeAulas(ByVal request As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulas1) As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaQuantidadeAulas
            Return MyBase.Channel.consultaQuantidadeAulas(request)
        End Function
        
        ''' <summary>
        ''' Both input and result are examePenaCnhED; the returned instance comes from the reply and
        ''' arg0 is left untouched.
        ''' </summary>
        Public Function consultaQuantidadeAulas(ByVal arg0 As ZALVORO.GpnPenaCnhWS.examePenaCnhED) As ZALVORO.GpnPenaCnhWS.examePenaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulas1 = New ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulas1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaQuantidadeAulas(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' This member carries the same public name as its convenience overload, like lista, so the
        ''' parameter types alone tell the two apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaPenaDefaultPorTipoProcessoPenalidade(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultPorTipoProcessoPenalidade1) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultPorTipoProcessoPenalidadeResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultPorTipoProcessoPenalidade
            Return MyBase.Channel.consultaPenaDefaultPorTipoProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Sends a tipoProcessoPenalidadeED together with a categoriaEnum value. Since arg1 is an
        ''' enum it always carries a value, its default member when the caller supplies nothing
        ''' else.
        ''' </summary>
        Public Function consultaPenaDefaultPorTipoProcessoPenalidade(ByVal arg0 As ZALVORO.GpnPenaCnhWS.tipoProcessoPenalidadeED, ByVal arg1 As ZALVORO.GpnPenaCnhWS.categoriaEnum) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultPorTipoProcessoPenalidade1 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultPorTipoProcessoPenalidade1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast here matters for the same reason as in lista: both members share one name,
            ' and the cast fixes the call on the interface implementation.
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultPorTipoProcessoPenalidadeResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultPorTipoProcessoPenalidade(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the HAB variant of the lesson-count query; its wrappers are distinct from those
        ''' of consultaQuantidadeAulas.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaQuantidadeAulasHAB(ByVal request As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasHAB1) As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasHABResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaQuantidadeAulasHAB
            Return MyBase.Channel.consultaQuantidadeAulasHAB(request)
        End Function
        
        ''' <summary>
        ''' Same shape as consultaQuantidadeAulas, examePenaCnhED in and out, but it invokes the HAB
        ''' operation on the service.
        ''' </summary>
        Public Function consultaQuantidadeAulasHAB(ByVal arg0 As ZALVORO.GpnPenaCnhWS.examePenaCnhED) As ZALVORO.GpnPenaCnhWS.examePenaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasHAB1 = New ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasHAB1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaQuantidadeAulasHABResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaQuantidadeAulasHAB(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the pesquisa wrapper; its response type is pesquisaResponse, whose return field
        ''' holds an array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_pesquisa(ByVal request As ZALVORO.GpnPenaCnhWS.pesquisa1) As ZALVORO.GpnPenaCnhWS.pesquisaResponse Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.pesquisa
            Return MyBase.Channel.pesquisa(request)
        End Function
        
        ''' <summary>
        ''' Takes a single penaCnhED and returns an array from the reply, which may hold zero, one
        ''' or many entries.
        ''' </summary>
        Public Function pesquisa(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED) As ZALVORO.GpnPenaCnhWS.penaCnhED()
            Dim inValue As ZALVORO.GpnPenaCnhWS.pesquisa1 = New ZALVORO.GpnPenaCnhWS.pesquisa1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.pesquisaResponse = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).pesquisa(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards consultaPenaCadastrada to the channel without inspecting the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaCadastrada(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaCadastrada1) As ZALVORO.GpnPenaCnhWS.consultaPenaCadastradaResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaCadastrada
            Return MyBase.Channel.consultaPenaCadastrada(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's penaCnhED as received, with no check on whether the service found a
        ''' record.
        ''' </summary>
        Public Function consultaPenaCadastrada(ByVal arg0 As ZALVORO.GpnPenaCnhWS.penaCnhED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaCadastrada1 = New ZALVORO.GpnPenaCnhWS.consultaPenaCadastrada1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaCadastradaResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaCadastrada(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards obtemPenaGenerico, one of several operations that take a processoPenalidadeED
        ''' and yield one penaCnhED.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_obtemPenaGenerico(ByVal request As ZALVORO.GpnPenaCnhWS.obtemPenaGenerico1) As ZALVORO.GpnPenaCnhWS.obtemPenaGenericoResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.obtemPenaGenerico
            Return MyBase.Channel.obtemPenaGenerico(request)
        End Function
        
        ''' <summary>
        ''' Wraps the process argument the same way as the consultaPenaDefault overloads; only the
        ''' target operation differs.
        ''' </summary>
        Public Function obtemPenaGenerico(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.obtemPenaGenerico1 = New ZALVORO.GpnPenaCnhWS.obtemPenaGenerico1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.obtemPenaGenericoResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).obtemPenaGenerico(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards consultaPenaImposicao to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaImposicao(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaImposicao1) As ZALVORO.GpnPenaCnhWS.consultaPenaImposicaoResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaImposicao
            Return MyBase.Channel.consultaPenaImposicao(request)
        End Function
        
        ''' <summary>
        ''' Packs the processoPenalidadeED into the consultaPenaImposicao wrapper and returns the
        ''' single penaCnhED from the reply.
        ''' </summary>
        Public Function consultaPenaImposicao(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaImposicao1 = New ZALVORO.GpnPenaCnhWS.consultaPenaImposicao1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaImposicaoResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaImposicao(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards consultaPenaDefaultCassacao, whose wrappers belong to this operation alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaDefaultCassacao(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultCassacao1) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultCassacaoResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultCassacao
            Return MyBase.Channel.consultaPenaDefaultCassacao(request)
        End Function
        
        ''' <summary>
        ''' Same processoPenalidadeED-to-penaCnhED pattern as the other consultaPenaDefault
        ''' overloads, aimed at the Cassacao operation.
        ''' </summary>
        Public Function consultaPenaDefaultCassacao(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultCassacao1 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultCassacao1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultCassacaoResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultCassacao(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards consultaPenaDefaultParaProcesso; because the channel is shared, a faulted
        ''' channel from any earlier call also makes this one fail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPenaCnhWS_GpnPenaCnhRNImpl_consultaPenaDefaultParaProcesso(ByVal request As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultParaProcesso1) As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultParaProcessoResponse1 Implements ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl.consultaPenaDefaultParaProcesso
            Return MyBase.Channel.consultaPenaDefaultParaProcesso(request)
        End Function
        
        ''' <summary>
        ''' Builds the consultaPenaDefaultParaProcesso wrapper from the process argument.
        ''' </summary>
        Public Function consultaPenaDefaultParaProcesso(ByVal arg0 As ZALVORO.GpnPenaCnhWS.processoPenalidadeED) As ZALVORO.GpnPenaCnhWS.penaCnhED
            Dim inValue As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultParaProcesso1 = New ZALVORO.GpnPenaCnhWS.consultaPenaDefaultParaProcesso1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnPenaCnhWS.consultaPenaDefaultParaProcessoResponse1 = CType(Me,ZALVORO.GpnPenaCnhWS.GpnPenaCnhRNImpl).consultaPenaDefaultParaProcesso(inValue)
            ' Returns only the return field of the reply; any other content in the response
            ' wrapper is dropped.
            Return retVal.return
        End Function
    End Class
End Namespace
