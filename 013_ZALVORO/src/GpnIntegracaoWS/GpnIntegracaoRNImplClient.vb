' Exposes each operation of a remote service contract as a pair of methods on a WCF ClientBase
' proxy. One member of each pair is an interface implementation that passes a wrapped request
' message straight to ClientBase.Channel and returns the wrapped response. The other is a public
' method that takes the bare argument, copies it into the request message's arg0 and calls the
' first member through the interface. It then either drops the response or returns its [return]
' member. All calls share the single channel that ClientBase opens on first use, so the
' constructor chosen decides the binding and address for every operation.
Option Strict On
Option Explicit On


Namespace GpnIntegracaoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every method here, so stepping into a call
    ''' never stops inside this class; set breakpoints in the callers instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnIntegracaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl)
        Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl
        
        ''' <summary>
        ''' ClientBase takes the endpoint for this contract from the application configuration, and
        ''' construction fails when that configuration is missing or ambiguous for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when the
        ''' configuration holds more than one endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry but replaces its
        ''' address with this string, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: the binding and address given here fully define the
        ''' channel.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this long-named member from IntelliSense. It is the
        ''' interface implementation, and it hands the request message to the channel unchanged, so
        ''' any transport or service fault surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraConfirmaNotifImposicao(ByVal request As ZALVORO.GpnIntegracaoWS.alteraConfirmaNotifImposicao1) As ZALVORO.GpnIntegracaoWS.alteraConfirmaNotifImposicaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraConfirmaNotifImposicao
            Return MyBase.Channel.alteraConfirmaNotifImposicao(request)
        End Function
        
        ''' <summary>
        ''' The service returns no payload for this operation, so success is shown only by the
        ''' absence of an exception. The response object is received and then dropped.
        ''' </summary>
        Public Sub alteraConfirmaNotifImposicao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraConfirmaNotifImposicao1 = New ZALVORO.GpnIntegracaoWS.alteraConfirmaNotifImposicao1()
            inValue.arg0 = arg0
            ' Casting Me to the contract interface reaches the implementation above, because that
            ' member is public only under its prefixed name and takes the wrapper type rather than
            ' the bare argument.
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraConfirmaNotifImposicaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraConfirmaNotifImposicao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraSituacaoEStatusProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.alteraSituacaoEStatusProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.alteraSituacaoEStatusProcessoIntegracaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraSituacaoEStatusProcessoIntegracao
            Return MyBase.Channel.alteraSituacaoEStatusProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, call and discard pattern, sending one
        ''' kgpn001DProcessoPenalidadeED as arg0 of the request wrapper.
        ''' </summary>
        Public Sub alteraSituacaoEStatusProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraSituacaoEStatusProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.alteraSituacaoEStatusProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraSituacaoEStatusProcessoIntegracaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraSituacaoEStatusProcessoIntegracao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_incluiProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.incluiProcessoIntegracao
            Return MyBase.Channel.incluiProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern. The whole kgpn001DProcessoPenalidadeED object is serialized
        ''' into the request, so every member the caller filled in travels to the service.
        ''' </summary>
        Public Sub incluiProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).incluiProcessoIntegracao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_consultaEtapasRenach(ByVal request As ZALVORO.GpnIntegracaoWS.consultaEtapasRenach1) As ZALVORO.GpnIntegracaoWS.consultaEtapasRenachResponse Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.consultaEtapasRenach
            Return MyBase.Channel.consultaEtapasRenach(request)
        End Function
        
        ''' <summary>
        ''' Traced: consultaEtapasRenach(5) builds a consultaEtapasRenach1 with arg0 = 5 and sends
        ''' it through the interface member to the channel. It then returns the
        ''' kgpn003DEtapaRenachED array taken from the response.
        ''' </summary>
        Public Function consultaEtapasRenach(ByVal arg0 As Long) As ZALVORO.GpnIntegracaoWS.kgpn003DEtapaRenachED()
            Dim inValue As ZALVORO.GpnIntegracaoWS.consultaEtapasRenach1 = New ZALVORO.GpnIntegracaoWS.consultaEtapasRenach1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.consultaEtapasRenachResponse = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).consultaEtapasRenach(inValue)
            ' Return is a VB keyword, so the response member named return must be written in
            ' brackets.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraGravandoNulos(ByVal request As ZALVORO.GpnIntegracaoWS.alteraGravandoNulos1) As ZALVORO.GpnIntegracaoWS.alteraGravandoNulosResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraGravandoNulos
            Return MyBase.Channel.alteraGravandoNulos(request)
        End Function
        
        ''' <summary>
        ''' Uses the same wrap-and-discard pattern as the other Sub members. Only the operation name
        ''' on the channel differs from alteraProcessoNamedQuery and altera.
        ''' </summary>
        Public Sub alteraGravandoNulos(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraGravandoNulos1 = New ZALVORO.GpnIntegracaoWS.alteraGravandoNulos1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraGravandoNulosResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraGravandoNulos(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraStatusProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.alteraStatusProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.alteraStatusProcessoIntegracaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraStatusProcessoIntegracao
            Return MyBase.Channel.alteraStatusProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' Sends one kgpn001DProcessoPenalidadeED; as with every Sub here, any result the service
        ''' might have produced is not passed back to the caller.
        ''' </summary>
        Public Sub alteraStatusProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraStatusProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.alteraStatusProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraStatusProcessoIntegracaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraStatusProcessoIntegracao(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_incluiCumprimentoCondutor(ByVal request As ZALVORO.GpnIntegracaoWS.incluiCumprimentoCondutor1) As ZALVORO.GpnIntegracaoWS.incluiCumprimentoCondutorResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.incluiCumprimentoCondutor
            Return MyBase.Channel.incluiCumprimentoCondutor(request)
        End Function
        
        ''' <summary>
        ''' Unlike the process operations above, this one carries a
        ''' kgpn002DCumprimentoPenaCondutorED as its argument.
        ''' </summary>
        Public Sub incluiCumprimentoCondutor(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.incluiCumprimentoCondutor1 = New ZALVORO.GpnIntegracaoWS.incluiCumprimentoCondutor1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.incluiCumprimentoCondutorResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).incluiCumprimentoCondutor(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_incluiProcessoIntegracaoLista(ByVal request As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoLista) As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoListaResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.incluiProcessoIntegracaoLista
            Return MyBase.Channel.incluiProcessoIntegracaoLista(request)
        End Function
        
        ''' <summary>
        ''' The whole array travels as arg0 of one request message, so it is a single call over the
        ''' channel, not one call per element.
        ''' </summary>
        Public Sub incluiProcessoIntegracaoLista(ByVal arg0() As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoLista = New ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoLista()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.incluiProcessoIntegracaoListaResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).incluiProcessoIntegracaoLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraCumprimentoCondutor(ByVal request As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutor1) As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraCumprimentoCondutor
            Return MyBase.Channel.alteraCumprimentoCondutor(request)
        End Function
        
        ''' <summary>
        ''' Uses the same shape as incluiCumprimentoCondutor, with a different operation name on the
        ''' channel.
        ''' </summary>
        Public Sub alteraCumprimentoCondutor(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutor1 = New ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutor1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraCumprimentoCondutor(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_listaProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.listaProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.listaProcessoIntegracaoResponse Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.listaProcessoIntegracao
            Return MyBase.Channel.listaProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' Takes one kgpn001DProcessoPenalidadeED and returns an array of the same type, read from
        ''' the response's [return] member.
        ''' </summary>
        Public Function listaProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED) As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnIntegracaoWS.listaProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.listaProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.listaProcessoIntegracaoResponse = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).listaProcessoIntegracao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraCumprimentoCondutorNamedQuery(ByVal request As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorNamedQuery1) As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorNamedQueryResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraCumprimentoCondutorNamedQuery
            Return MyBase.Channel.alteraCumprimentoCondutorNamedQuery(request)
        End Function
        
        ''' <summary>
        ''' Sends one kgpn002DCumprimentoPenaCondutorED through the matching interface member and
        ''' discards the response.
        ''' </summary>
        Public Sub alteraCumprimentoCondutorNamedQuery(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorNamedQuery1 = New ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorNamedQuery1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorNamedQueryResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraCumprimentoCondutorNamedQuery(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_solicitaAtualizacaoBCA(ByVal request As ZALVORO.GpnIntegracaoWS.solicitaAtualizacaoBCA1) As ZALVORO.GpnIntegracaoWS.solicitaAtualizacaoBCAResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.solicitaAtualizacaoBCA
            Return MyBase.Channel.solicitaAtualizacaoBCA(request)
        End Function
        
        ''' <summary>
        ''' Only a Long is sent. It is copied into arg0 of solicitaAtualizacaoBCA1 before the call.
        ''' </summary>
        Public Sub solicitaAtualizacaoBCA(ByVal arg0 As Long)
            Dim inValue As ZALVORO.GpnIntegracaoWS.solicitaAtualizacaoBCA1 = New ZALVORO.GpnIntegracaoWS.solicitaAtualizacaoBCA1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.solicitaAtualizacaoBCAResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).solicitaAtualizacaoBCA(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_altera(ByVal request As ZALVORO.GpnIntegracaoWS.altera1) As ZALVORO.GpnIntegracaoWS.alteraResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Uses the same wrap-and-discard pattern, sending one kgpn001DProcessoPenalidadeED.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.altera1 = New ZALVORO.GpnIntegracaoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraProcessoNamedQuery(ByVal request As ZALVORO.GpnIntegracaoWS.alteraProcessoNamedQuery1) As ZALVORO.GpnIntegracaoWS.alteraProcessoNamedQueryResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraProcessoNamedQuery
            Return MyBase.Channel.alteraProcessoNamedQuery(request)
        End Function
        
        ''' <summary>
        ''' Uses the same pattern as altera; the two differ only in which channel operation receives
        ''' the wrapper.
        ''' </summary>
        Public Sub alteraProcessoNamedQuery(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraProcessoNamedQuery1 = New ZALVORO.GpnIntegracaoWS.alteraProcessoNamedQuery1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraProcessoNamedQueryResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraProcessoNamedQuery(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_consultaCumprimentoCondutor(ByVal request As ZALVORO.GpnIntegracaoWS.consultaCumprimentoCondutor1) As ZALVORO.GpnIntegracaoWS.consultaCumprimentoCondutorResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.consultaCumprimentoCondutor
            Return MyBase.Channel.consultaCumprimentoCondutor(request)
        End Function
        
        ''' <summary>
        ''' Returns a single kgpn002DCumprimentoPenaCondutorED, not an array, taken from the
        ''' response's [return] member.
        ''' </summary>
        Public Function consultaCumprimentoCondutor(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED) As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED
            Dim inValue As ZALVORO.GpnIntegracaoWS.consultaCumprimentoCondutor1 = New ZALVORO.GpnIntegracaoWS.consultaCumprimentoCondutor1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.consultaCumprimentoCondutorResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).consultaCumprimentoCondutor(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_consultaProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.consultaProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.consultaProcessoIntegracaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.consultaProcessoIntegracao
            Return MyBase.Channel.consultaProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' Sends one kgpn001DProcessoPenalidadeED and returns the one object of that type found in
        ''' the response.
        ''' </summary>
        Public Function consultaProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED) As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED
            Dim inValue As ZALVORO.GpnIntegracaoWS.consultaProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.consultaProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.consultaProcessoIntegracaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).consultaProcessoIntegracao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_listaProcessosRecolhimentoCondutor(ByVal request As ZALVORO.GpnIntegracaoWS.listaProcessosRecolhimentoCondutor1) As ZALVORO.GpnIntegracaoWS.listaProcessosRecolhimentoCondutorResponse Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.listaProcessosRecolhimentoCondutor
            Return MyBase.Channel.listaProcessosRecolhimentoCondutor(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of kgpn001DProcessoPenalidadeED, read the same way as
        ''' listaProcessoIntegracao.
        ''' </summary>
        Public Function listaProcessosRecolhimentoCondutor(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED) As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED()
            Dim inValue As ZALVORO.GpnIntegracaoWS.listaProcessosRecolhimentoCondutor1 = New ZALVORO.GpnIntegracaoWS.listaProcessosRecolhimentoCondutor1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.listaProcessosRecolhimentoCondutorResponse = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).listaProcessosRecolhimentoCondutor(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraCumprimentoCondutorGravandoNulos(ByVal request As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorGravandoNulos1) As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorGravandoNulosResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraCumprimentoCondutorGravandoNulos
            Return MyBase.Channel.alteraCumprimentoCondutorGravandoNulos(request)
        End Function
        
        ''' <summary>
        ''' Sends one kgpn002DCumprimentoPenaCondutorED and discards the response, like the other
        ''' Cumprimento update members.
        ''' </summary>
        Public Sub alteraCumprimentoCondutorGravandoNulos(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn002DCumprimentoPenaCondutorED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorGravandoNulos1 = New ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorGravandoNulos1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraCumprimentoCondutorGravandoNulosResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraCumprimentoCondutorGravandoNulos(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnIntegracaoWS_GpnIntegracaoRNImpl_alteraSituacaoProcessoIntegracao(ByVal request As ZALVORO.GpnIntegracaoWS.alteraSituacaoProcessoIntegracao1) As ZALVORO.GpnIntegracaoWS.alteraSituacaoProcessoIntegracaoResponse1 Implements ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl.alteraSituacaoProcessoIntegracao
            Return MyBase.Channel.alteraSituacaoProcessoIntegracao(request)
        End Function
        
        ''' <summary>
        ''' This is the last wrapper. Like the others, it needs an open or openable channel and
        ''' fails with an exception, not a return value.
        ''' </summary>
        Public Sub alteraSituacaoProcessoIntegracao(ByVal arg0 As ZALVORO.GpnIntegracaoWS.kgpn001DProcessoPenalidadeED)
            Dim inValue As ZALVORO.GpnIntegracaoWS.alteraSituacaoProcessoIntegracao1 = New ZALVORO.GpnIntegracaoWS.alteraSituacaoProcessoIntegracao1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnIntegracaoWS.alteraSituacaoProcessoIntegracaoResponse1 = CType(Me,ZALVORO.GpnIntegracaoWS.GpnIntegracaoRNImpl).alteraSituacaoProcessoIntegracao(inValue)
        End Sub
        
    End Class
    
End Namespace
