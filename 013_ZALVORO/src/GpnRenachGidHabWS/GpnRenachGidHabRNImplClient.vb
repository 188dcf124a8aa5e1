' Gives calling code a typed proxy for a remote service contract, with every call forwarded
' through the channel that ClientBase opens for the contract interface. The constructors only
' choose the binding and endpoint. Each remote operation appears twice. One form is an interface
' implementation that hands a whole request message to the channel. The other is a public method
' that builds that message from one argument and unwraps the reply. The public methods reach the
' interface implementation by casting Me to the contract type, so both forms go through the same
' channel held by this instance.
Option Strict On
Option Explicit On
Option Infer Off


Namespace GpnRenachGidHabWS
    
    ''' <summary>
    ''' One instance owns one channel, which ClientBase creates on first use of Channel. Once that
    ''' channel has faulted, calls on the same instance keep failing, so a fresh client is needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnRenachGidHabRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl)
        Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl
        
        ''' <summary>
        ''' Reads binding and address from the application configuration, where ClientBase expects
        ''' exactly one endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration when several exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the configured address, while the named endpoint still
        ''' supplies the binding and behaviors.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so binding and address come only from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards straight to the channel with no request or reply wrapper, unlike the other
        ''' operations.
        ''' </summary>
        Public Sub init() Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl.init
            MyBase.Channel.init
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this from code completion; the public
        ''' atualizaAberturaRenach below reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRenachGidHabWS_GpnRenachGidHabRNImpl_atualizaAberturaRenach(ByVal request As ZALVORO.GpnRenachGidHabWS.atualizaAberturaRenach1) As ZALVORO.GpnRenachGidHabWS.atualizaAberturaRenachResponse1 Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl.atualizaAberturaRenach
            Return MyBase.Channel.atualizaAberturaRenach(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a request message and sends it, but hands nothing back to the caller, so a
        ''' failure shows up only as an exception from the channel.
        ''' </summary>
        Public Sub atualizaAberturaRenach(ByVal arg0 As ZALVORO.GpnRenachGidHabWS.renachED)
            Dim inValue As ZALVORO.GpnRenachGidHabWS.atualizaAberturaRenach1 = New ZALVORO.GpnRenachGidHabWS.atualizaAberturaRenach1()
            inValue.arg0 = arg0
            ' Casting Me to the contract interface dispatches to the interface member above rather
            ' than to this overload of the same name.
            Dim retVal As ZALVORO.GpnRenachGidHabWS.atualizaAberturaRenachResponse1 = CType(Me,ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl).atualizaAberturaRenach(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRenachGidHabWS_GpnRenachGidHabRNImpl_reavaliacaoRenachOnline(ByVal request As ZALVORO.GpnRenachGidHabWS.reavaliacaoRenachOnline1) As ZALVORO.GpnRenachGidHabWS.reavaliacaoRenachOnlineResponse Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl.reavaliacaoRenachOnline
            Return MyBase.Channel.reavaliacaoRenachOnline(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, send and unwrap sequence as the other operations; the caller receives the
        ''' array held in the reply's return member.
        ''' </summary>
        Public Function reavaliacaoRenachOnline(ByVal arg0 As ZALVORO.GpnRenachGidHabWS.reavaliacaoED) As ZALVORO.GpnRenachGidHabWS.reavaliacaoED()
            Dim inValue As ZALVORO.GpnRenachGidHabWS.reavaliacaoRenachOnline1 = New ZALVORO.GpnRenachGidHabWS.reavaliacaoRenachOnline1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnRenachGidHabWS.reavaliacaoRenachOnlineResponse = CType(Me,ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl).reavaliacaoRenachOnline(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRenachGidHabWS_GpnRenachGidHabRNImpl_retornaCumprimentoProcessoPorEventoEValida(ByVal request As ZALVORO.GpnRenachGidHabWS.retornaCumprimentoProcessoPorEventoEValida1) As ZALVORO.GpnRenachGidHabWS.retornaCumprimentoProcessoPorEventoEValidaResponse Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl.retornaCumprimentoProcessoPorEventoEValida
            Return MyBase.Channel.retornaCumprimentoProcessoPorEventoEValida(request)
        End Function
        
        ''' <summary>
        ''' Sends one renachED and returns the cumprimentoProcessoED array read from the reply's
        ''' return member.
        ''' </summary>
        Public Function retornaCumprimentoProcessoPorEventoEValida(ByVal arg0 As ZALVORO.GpnRenachGidHabWS.renachED) As ZALVORO.GpnRenachGidHabWS.cumprimentoProcessoED()
            Dim inValue As ZALVORO.GpnRenachGidHabWS.retornaCumprimentoProcessoPorEventoEValida1 = New ZALVORO.GpnRenachGidHabWS.retornaCumprimentoProcessoPorEventoEValida1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnRenachGidHabWS.retornaCumprimentoProcessoPorEventoEValidaResponse = CType(Me,ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl).retornaCumprimentoProcessoPorEventoEValida(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRenachGidHabWS_GpnRenachGidHabRNImpl_pesquisaProcessoHabPorIndiv(ByVal request As ZALVORO.GpnRenachGidHabWS.pesquisaProcessoHabPorIndiv1) As ZALVORO.GpnRenachGidHabWS.pesquisaProcessoHabPorIndivResponse1 Implements ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl.pesquisaProcessoHabPorIndiv
            Return MyBase.Channel.pesquisaProcessoHabPorIndiv(request)
        End Function
        
        ''' <summary>
        ''' The input and output share the type processoPenalidadePesquisaED, but the returned
        ''' object is the one read from the reply, not arg0.
        ''' </summary>
        Public Function pesquisaProcessoHabPorIndiv(ByVal arg0 As ZALVORO.GpnRenachGidHabWS.processoPenalidadePesquisaED) As ZALVORO.GpnRenachGidHabWS.processoPenalidadePesquisaED
            Dim inValue As ZALVORO.GpnRenachGidHabWS.pesquisaProcessoHabPorIndiv1 = New ZALVORO.GpnRenachGidHabWS.pesquisaProcessoHabPorIndiv1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnRenachGidHabWS.pesquisaProcessoHabPorIndivResponse1 = CType(Me,ZALVORO.GpnRenachGidHabWS.GpnRenachGidHabRNImpl).pesquisaProcessoHabPorIndiv(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
