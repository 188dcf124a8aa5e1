' A SOAP client for the TipoTalaoEquipSoap contract, built on the WCF ClientBase, which creates
' and caches the channel that carries every call. Each operation has two methods. The first is an
' explicit interface implementation that passes a request wrapper (lista1, altera1 and so on)
' straight to MyBase.Channel. The second takes the bare tipoTalaoEquipED or tipoTalaoEquipPesqED,
' builds the wrapper, calls through the interface and unwraps the return field. Callers normally
' use the second kind. A remote SOAP fault or a transport failure comes back as an exception from
' the channel call.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace SitTipoTalaoEquipWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint is needed to
    ''' stop inside them. The class is also the contract implementation, which is why every call can
    ''' be routed through a cast of Me to the interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class TipoTalaoEquipSoapClient
        Inherits System.ServiceModel.ClientBase(Of FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap)
        Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. ClientBase
        ''' raises an error when none matches, or when more than one matches and no name is given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element whose name attribute equals
        ''' endpointConfigurationName. Use this form when the configuration declares several
        ''' endpoints for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configured endpoint but sends to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address comes already parsed as an EndpointAddress,
        ''' so it can also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Ignores the configuration file entirely, so the binding must already carry any security,
        ''' timeouts and message-size limits the service needs.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense in its normal view because callers should use lista below. Any
        ''' change to the wire call belongs here, since every convenience method ends up in one of
        ''' these explicit members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoEquipWS_TipoTalaoEquipSoap_lista(ByVal request As FENROREL.SitTipoTalaoEquipWS.lista1) As FENROREL.SitTipoTalaoEquipWS.listaResponse1 Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Sends the search object and returns the result object the service fills in. For example,
        ''' lista(pesq) builds lista1 with tipoTalaoEquipPesqED = pesq, goes through the cast below
        ''' to reach SitTipoTalaoEquipWS_TipoTalaoEquipSoap_lista, and returns
        ''' listaResponse1.return. If the response carries no return element, the result is Nothing.
        ''' </summary>
        Public Function lista(ByVal tipoTalaoEquipPesqED As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipPesqED) As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipPesqED
            Dim inValue As FENROREL.SitTipoTalaoEquipWS.lista1 = New FENROREL.SitTipoTalaoEquipWS.lista1()
            inValue.tipoTalaoEquipPesqED = tipoTalaoEquipPesqED
            Dim retVal As FENROREL.SitTipoTalaoEquipWS.listaResponse1 = CType(Me,FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoEquipWS_TipoTalaoEquipSoap_altera(ByVal request As FENROREL.SitTipoTalaoEquipWS.altera1) As FENROREL.SitTipoTalaoEquipWS.alteraResponse1 Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' The response wrapper is read into retVal and never used, so the only signal of failure
        ''' is an exception thrown by the channel.
        ''' </summary>
        Public Sub altera(ByVal tipoTalaoEquipED As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED)
            Dim inValue As FENROREL.SitTipoTalaoEquipWS.altera1 = New FENROREL.SitTipoTalaoEquipWS.altera1()
            inValue.tipoTalaoEquipED = tipoTalaoEquipED
            Dim retVal As FENROREL.SitTipoTalaoEquipWS.alteraResponse1 = CType(Me,FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoEquipWS_TipoTalaoEquipSoap_exclui(ByVal request As FENROREL.SitTipoTalaoEquipWS.exclui1) As FENROREL.SitTipoTalaoEquipWS.excluiResponse1 Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Like altera, it returns nothing to the caller. The wrapper class excluiResponse1 is
        ''' produced but discarded.
        ''' </summary>
        Public Sub exclui(ByVal tipoTalaoEquipED As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED)
            Dim inValue As FENROREL.SitTipoTalaoEquipWS.exclui1 = New FENROREL.SitTipoTalaoEquipWS.exclui1()
            inValue.tipoTalaoEquipED = tipoTalaoEquipED
            Dim retVal As FENROREL.SitTipoTalaoEquipWS.excluiResponse1 = CType(Me,FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoEquipWS_TipoTalaoEquipSoap_consultaSimples(ByVal request As FENROREL.SitTipoTalaoEquipWS.consultaSimples1) As FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse1 Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Returns the object from the response, which is a new instance read from the reply and is
        ''' not the argument passed in.
        ''' </summary>
        Public Function consultaSimples(ByVal tipoTalaoEquipED As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED) As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED
            Dim inValue As FENROREL.SitTipoTalaoEquipWS.consultaSimples1 = New FENROREL.SitTipoTalaoEquipWS.consultaSimples1()
            inValue.tipoTalaoEquipED = tipoTalaoEquipED
            Dim retVal As FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse1 = CType(Me,FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTipoTalaoEquipWS_TipoTalaoEquipSoap_inclui(ByVal request As FENROREL.SitTipoTalaoEquipWS.inclui1) As FENROREL.SitTipoTalaoEquipWS.incluiResponse1 Implements FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' The caller must take the returned object, because any value the service fills in (for
        ''' example a key) is present only on that object and never on the one passed in.
        ''' </summary>
        Public Function inclui(ByVal tipoTalaoEquipED As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED) As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED
            Dim inValue As FENROREL.SitTipoTalaoEquipWS.inclui1 = New FENROREL.SitTipoTalaoEquipWS.inclui1()
            inValue.tipoTalaoEquipED = tipoTalaoEquipED
            Dim retVal As FENROREL.SitTipoTalaoEquipWS.incluiResponse1 = CType(Me,FENROREL.SitTipoTalaoEquipWS.TipoTalaoEquipSoap).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
