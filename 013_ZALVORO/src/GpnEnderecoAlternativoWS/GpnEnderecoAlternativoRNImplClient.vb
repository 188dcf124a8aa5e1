' Gives callers a typed client for the GpnEnderecoAlternativoRNImpl service contract. Each
' operation exists twice. One copy is a contract method that passes a request message to the WCF
' channel. The other is a public overload taking plain arguments: it packs them into a new request
' object, calls the contract method through the interface and returns the response's single return
' value. So every call runs overload, then contract method, then channel. The single-argument
' operations each take and return one enderecoAlternativoED, and the two listing operations also
' take a propriedadesLista and return an array. The constructors only choose how the inherited
' ClientBase finds its binding and address.
Option Strict Off
Option Explicit On

Imports System

Namespace GpnEnderecoAlternativoWS
    
    ''' <summary>
    ''' ClientBase supplies the channel, its lifetime and Open, Close and Abort. Implementing the
    ''' contract interface as well lets the overloads reach the channel methods through CType(Me,
    ''' ...). One instance owns one channel, so close it when done. A channel that has faulted
    ''' cannot be used again and needs Abort and a new client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnEnderecoAlternativoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl)
        Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl
        
        ''' <summary>
        ''' Takes binding and address from the one endpoint in the application configuration whose
        ''' contract is this interface. ClientBase throws if there is no such endpoint, or more than
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration; this is needed when several endpoints
        ''' share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address with this URI string,
        ''' so the same binding can point at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, so no configuration entry is read; both binding and
        ''' address must be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Advanced state hides this contract implementation from IntelliSense. It hands the
        ''' request message straight to the channel, which serializes it and blocks until the reply
        ''' arrives or the call throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEnderecoAlternativoWS_GpnEnderecoAlternativoRNImpl_consultaEnderecoCodIndiv(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.consultaEnderecoCodIndiv1) As ZALVORO.GpnEnderecoAlternativoWS.consultaEnderecoCodIndivResponse1 Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.consultaEnderecoCodIndiv
            Return MyBase.Channel.consultaEnderecoCodIndiv(request)
        End Function
        
        ''' <summary>
        ''' Wraps the entity as arg0 of a consultaEnderecoCodIndiv1, calls the contract method above
        ''' and unwraps the response. The brackets in [return] are needed because Return is a
        ''' keyword.
        ''' </summary>
        Public Function consultaEnderecoCodIndiv(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.consultaEnderecoCodIndiv1 = New ZALVORO.GpnEnderecoAlternativoWS.consultaEnderecoCodIndiv1()
            inValue.arg0 = arg0
            ' The call must go through the interface, where the contract name maps to the method
            ' above. On the class itself, consultaEnderecoCodIndiv is this overload, which takes
            ' an enderecoAlternativoED, not a request object.
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.consultaEnderecoCodIndivResponse1 = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).consultaEnderecoCodIndiv(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Contract side of consulta: forwards consulta1 to the channel and returns its
        ''' consultaResponse1 unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEnderecoAlternativoWS_GpnEnderecoAlternativoRNImpl_consulta(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.consulta1) As ZALVORO.GpnEnderecoAlternativoWS.consultaResponse1 Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps as consultaEnderecoCodIndiv, using consulta1 and
        ''' consultaResponse1.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.consulta1 = New ZALVORO.GpnEnderecoAlternativoWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.consultaResponse1 = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Contract side of inclui, forwarding inclui1 to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEnderecoAlternativoWS_GpnEnderecoAlternativoRNImpl_inclui(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.inclui1) As ZALVORO.GpnEnderecoAlternativoWS.incluiResponse1 Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' The returned entity is a new object read from the reply, not the arg0 passed in, so
        ''' changes made by the service show up only in the result.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.inclui1 = New ZALVORO.GpnEnderecoAlternativoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.incluiResponse1 = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Contract side of desativa, forwarding desativa1 to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEnderecoAlternativoWS_GpnEnderecoAlternativoRNImpl_desativa(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.desativa1) As ZALVORO.GpnEnderecoAlternativoWS.desativaResponse1 Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Wraps, calls and unwraps as above; the caller's arg0 object is left as it was.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.desativa1 = New ZALVORO.GpnEnderecoAlternativoWS.desativa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.desativaResponse1 = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).desativa(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Contract side of altera, forwarding altera1 to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEnderecoAlternativoWS_GpnEnderecoAlternativoRNImpl_altera(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.altera1) As ZALVORO.GpnEnderecoAlternativoWS.alteraResponse1 Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Same steps as inclui; read any values the service changed from the returned entity.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.altera1 = New ZALVORO.GpnEnderecoAlternativoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.alteraResponse1 = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the contract method keeps the operation's own name, so it and the overload below
        ''' share one name and VB picks between them by argument types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaEnderecos(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.listaEnderecos1) As ZALVORO.GpnEnderecoAlternativoWS.listaEnderecosResponse Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.listaEnderecos
            Return MyBase.Channel.listaEnderecos(request)
        End Function
        
        ''' <summary>
        ''' Packs both the filter entity and the list options into one listaEnderecos1, so they
        ''' travel in a single message, then returns the response's array.
        ''' </summary>
        Public Function listaEnderecos(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED, ByVal arg1 As ZALVORO.GpnEnderecoAlternativoWS.propriedadesLista) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED()
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.listaEnderecos1 = New ZALVORO.GpnEnderecoAlternativoWS.listaEnderecos1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.listaEnderecosResponse = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).listaEnderecos(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same arrangement as listaEnderecos: the contract member and the two-argument overload
        ''' share the name lista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnEnderecoAlternativoWS.lista1) As ZALVORO.GpnEnderecoAlternativoWS.listaResponse Implements ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Builds lista1 from both arguments and unwraps listaResponse exactly as listaEnderecos
        ''' does.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED, ByVal arg1 As ZALVORO.GpnEnderecoAlternativoWS.propriedadesLista) As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED()
            Dim inValue As ZALVORO.GpnEnderecoAlternativoWS.lista1 = New ZALVORO.GpnEnderecoAlternativoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnEnderecoAlternativoWS.listaResponse = CType(Me,ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
