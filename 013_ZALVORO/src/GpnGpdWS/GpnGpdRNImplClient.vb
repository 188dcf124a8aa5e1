' Calls three remote operations of a WCF service through a ClientBase-derived proxy. Each
' operation has two entry points. One is an interface member that hands a request wrapper
' unchanged to the base class's Channel. The other is a public method that takes the bare
' argument, packs it into that wrapper, calls the interface member on Me and unwraps the result
' array. The constructors only decide which configured endpoint, binding and address the channel
' uses.
Namespace GpnGpdWS

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    Public Class GpnGpdRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnGpdWS.GpnGpdRNImpl)
        Implements ZALVORO.GpnGpdWS.GpnGpdRNImpl

        ''' <summary>
        ''' Takes the endpoint, binding and address for this contract from the application's
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The address string replaces the address of the named configured endpoint while keeping
        ''' its binding.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the channel from the given binding and address alone, without reading endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Hidden from normal IntelliSense listings, this member is the only place the wrapper goes
        ''' onto the channel for this operation. The public listaLocaisEncaminhamento below reaches
        ''' the service only through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnGpdWS_GpnGpdRNImpl_listaLocaisEncaminhamento(ByVal request As ZALVORO.GpnGpdWS.listaLocaisEncaminhamento1) As ZALVORO.GpnGpdWS.listaLocaisEncaminhamentoResponse Implements ZALVORO.GpnGpdWS.GpnGpdRNImpl.listaLocaisEncaminhamento
            Return MyBase.Channel.listaLocaisEncaminhamento(request)
        End Function

        Public Function listaLocaisEncaminhamento(ByVal arg0 As ZALVORO.GpnGpdWS.localEncamED) As ZALVORO.GpnGpdWS.localEncamED()
            Dim inValue As ZALVORO.GpnGpdWS.listaLocaisEncaminhamento1 = New ZALVORO.GpnGpdWS.listaLocaisEncaminhamento1()
            inValue.arg0 = arg0
            ' The cast is needed because the class exposes the interface member only under its
            ' prefixed name. Nothing here catches exceptions, so communication errors and service
            ' faults reach the caller unchanged.
            Dim retVal As ZALVORO.GpnGpdWS.listaLocaisEncaminhamentoResponse = CType(Me, ZALVORO.GpnGpdWS.GpnGpdRNImpl).listaLocaisEncaminhamento(inValue)
            ' The brackets are needed because Return is a keyword; the member holds the array
            ' carried in the response body.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnGpdWS_GpnGpdRNImpl_consultaRequerimentosEncLote(ByVal request As ZALVORO.GpnGpdWS.consultaRequerimentosEncLote1) As ZALVORO.GpnGpdWS.consultaRequerimentosEncLoteResponse Implements ZALVORO.GpnGpdWS.GpnGpdRNImpl.consultaRequerimentosEncLote
            Return MyBase.Channel.consultaRequerimentosEncLote(request)
        End Function

        Public Function consultaRequerimentosEncLote(ByVal arg0 As ZALVORO.GpnGpdWS.requerimentoGpdPesqED) As ZALVORO.GpnGpdWS.requerimentoGpdED()
            Dim inValue As ZALVORO.GpnGpdWS.consultaRequerimentosEncLote1 = New ZALVORO.GpnGpdWS.consultaRequerimentosEncLote1()
            inValue.arg0 = arg0
            ' This follows the same wrap, call and unwrap sequence, with a requerimentoGpdPesqED
            ' in and a requerimentoGpdED array out.
            Dim retVal As ZALVORO.GpnGpdWS.consultaRequerimentosEncLoteResponse = CType(Me, ZALVORO.GpnGpdWS.GpnGpdRNImpl).consultaRequerimentosEncLote(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GpnGpdWS_GpnGpdRNImpl_listaAgrupadoresLocalEncam(ByVal request As ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam1) As ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncamResponse Implements ZALVORO.GpnGpdWS.GpnGpdRNImpl.listaAgrupadoresLocalEncam
            Return MyBase.Channel.listaAgrupadoresLocalEncam(request)
        End Function

        Public Function listaAgrupadoresLocalEncam(ByVal arg0 As ZALVORO.GpnGpdWS.agrupLocalEncamED) As ZALVORO.GpnGpdWS.agrupLocalEncamED()
            Dim inValue As ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam1 = New ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam1()
            inValue.arg0 = arg0
            ' Same pattern again, with argument and result of the same agrupLocalEncamED type.
            Dim retVal As ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncamResponse = CType(Me, ZALVORO.GpnGpdWS.GpnGpdRNImpl).listaAgrupadoresLocalEncam(inValue)
            Return retVal.[return]
        End Function

    End Class

End Namespace
