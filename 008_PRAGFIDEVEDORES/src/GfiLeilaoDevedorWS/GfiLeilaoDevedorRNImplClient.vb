' A client proxy for a remote debtor auction service, built on the WCF ClientBase channel. Each
' service operation appears twice. The interface implementation sends a request message object
' over the shared channel and returns the response message. The public overload with plain
' arguments wraps them into that request, calls through the interface, and returns only the
' response's return field. The constructors decide which endpoint and binding the channel uses,
' and that choice must be made before the first call.
Namespace GfiLeilaoDevedorWS

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    Public Class GfiLeilaoDevedorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GfiLeilaoDevedorRNImpl)
        Implements GfiLeilaoDevedorRNImpl

        ''' <summary>
        ''' Reads the endpoint for this contract from the application's configuration, since no
        ''' endpoint name is given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The remote address given here replaces the address stored in the named endpoint
        ''' configuration, while the binding still comes from that configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Binding and address are both supplied in code, so no configuration entry is needed for
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GfiLeilaoDevedorWS_GfiLeilaoDevedorRNImpl_consultaSimples(ByVal request As consultaSimplesRequest) As consultaSimplesResponse1 Implements GfiLeilaoDevedorRNImpl.consultaSimples
            ' Every operation goes through the one channel that ClientBase opens from the endpoint
            ' chosen at construction.
            Return MyBase.Channel.consultaSimples(request)
        End Function

        Public Function consultaSimples(ByVal arg0 As leilaoDevedorED) As leilaoDevedorED
            Dim inValue As consultaSimplesRequest = New consultaSimplesRequest()
            inValue.arg0 = arg0
            ' Casting Me to the interface sends the call to the message-level member above, whose
            ' class name differs from the interface member it implements.
            Dim retVal As consultaSimplesResponse1 = CType(Me, GfiLeilaoDevedorRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GfiLeilaoDevedorWS_GfiLeilaoDevedorRNImpl_consulta(ByVal request As consultaRequest) As consultaResponse1 Implements GfiLeilaoDevedorRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function

        Public Function consulta(ByVal arg0 As leilaoDevedorED) As leilaoDevedorED
            Dim inValue As consultaRequest = New consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As consultaResponse1 = CType(Me, GfiLeilaoDevedorRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function lista(ByVal request As listaRequest) As listaResponse Implements GfiLeilaoDevedorRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' The second argument travels as arg1 of the request next to the search object, and the
        ''' reply carries an array of matching records.
        ''' </summary>
        Public Function lista(ByVal arg0 As leilaoDevedorED, ByVal arg1 As propriedadesLista) As leilaoDevedorED()
            Dim inValue As listaRequest = New listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaResponse = CType(Me, GfiLeilaoDevedorRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaDividaLeilao(ByVal request As listaDividaLeilaoRequest) As listaDividaLeilaoResponse Implements GfiLeilaoDevedorRNImpl.listaDividaLeilao
            Return MyBase.Channel.listaDividaLeilao(request)
        End Function

        Public Function listaDividaLeilao(ByVal arg0 As leilaoDevedorED, ByVal arg1 As propriedadesLista) As leilaoDevedorED()
            Dim inValue As listaDividaLeilaoRequest = New listaDividaLeilaoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The interface cast is needed here too, because the message-level overload shares
            ' this method's name and differs only by parameter.
            Dim retVal As listaDividaLeilaoResponse = CType(Me, GfiLeilaoDevedorRNImpl).listaDividaLeilao(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
