' Calls a remote text service over WCF, so callers pass and receive textoED objects instead of
' message wrappers. Each operation appears twice: an interface member that hands a request wrapper
' straight to the ClientBase Channel, and a public overload. The overload builds that wrapper from
' plain arguments, calls the interface member through a cast of Me, and unwraps the reply's return
' value. A call therefore runs from the overload to the interface member, then to Channel, then to
' the remote endpoint. The channel belongs to this ClientBase instance, so all operations on one
' client share it and its open or faulted state.
Namespace GpnTextoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so stepping from caller code
    ''' goes straight past the wrapper building and forwarding.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnTextoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTextoWS.GpnTextoRNImpl)
        Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration; ClientBase
        ''' needs exactly one such endpoint there, or construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured endpoint whose name equals endpointConfigurationName, with its
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named endpoint but replaces its address with
        ''' remoteAddress, so the same settings can point at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client purely from code: nothing is read from configuration, so binding and
        ''' remoteAddress must carry everything the call needs.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member for inclui, hidden from IntelliSense in Advanced mode. It hands the
        ''' wrapper to Channel, which serializes it, sends it and blocks until the reply arrives. A
        ''' service fault or transport error comes back as an exception rather than as a result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_inclui(ByVal request As ZALVORO.GpnTextoWS.inclui1) As ZALVORO.GpnTextoWS.incluiResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a new inclui1, sends it, and returns only the textoED carried in the
        ''' reply's return member.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.inclui1 = New ZALVORO.GpnTextoWS.inclui1
            inputParam.arg0 = arg0
            ' The cast is required because the interface member is implemented under another name;
            ' calling through GpnTextoRNImpl dispatches to GpnTextoWS_GpnTextoRNImpl_inclui.
            Dim retVal As ZALVORO.GpnTextoWS.incluiResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).inclui(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_desativa(ByVal request As ZALVORO.GpnTextoWS.desativa1) As ZALVORO.GpnTextoWS.desativaResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Same path as inclui, using desativa1 and desativaResponse1 as wrapper types.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.desativa1 = New ZALVORO.GpnTextoWS.desativa1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.desativaResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).desativa(inputParam)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This interface member shares its name with the public overload below. The compiler tells
        ''' them apart only by parameter list: one request object, or a textoED plus a
        ''' propriedadesLista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaPorTipoTexto(ByVal request As ZALVORO.GpnTextoWS.listaPorTipoTexto1) As ZALVORO.GpnTextoWS.listaPorTipoTextoResponse Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.listaPorTipoTexto
            Return MyBase.Channel.listaPorTipoTexto(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel in one listaPorTipoTexto1 request, and the reply's return member
        ''' is handed back as the array of textoED.
        ''' </summary>
        Public Function listaPorTipoTexto(ByVal arg0 As ZALVORO.GpnTextoWS.textoED, ByVal arg1 As ZALVORO.GpnTextoWS.propriedadesLista) As ZALVORO.GpnTextoWS.textoED()
            Dim inputParam As ZALVORO.GpnTextoWS.listaPorTipoTexto1 = New ZALVORO.GpnTextoWS.listaPorTipoTexto1
            inputParam.arg0 = arg0
            inputParam.arg1 = arg1
            Dim retVal As ZALVORO.GpnTextoWS.listaPorTipoTextoResponse = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).listaPorTipoTexto(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_ativa(ByVal request As ZALVORO.GpnTextoWS.ativa1) As ZALVORO.GpnTextoWS.ativaResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.ativa
            Return MyBase.Channel.ativa(request)
        End Function
        
        ''' <summary>
        ''' Same path as inclui, with ativa1 and ativaResponse1.
        ''' </summary>
        Public Function ativa(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.ativa1 = New ZALVORO.GpnTextoWS.ativa1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.ativaResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).ativa(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_exclui(ByVal request As ZALVORO.GpnTextoWS.exclui1) As ZALVORO.GpnTextoWS.excluiResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Gives the caller no result, yet it still waits for the reply, so a fault from exclui
        ''' surfaces here as an exception.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALVORO.GpnTextoWS.textoED)
            Dim inputParam As ZALVORO.GpnTextoWS.exclui1 = New ZALVORO.GpnTextoWS.exclui1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.excluiResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).exclui(inputParam)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaTextoPorTipoDocumento(ByVal request As ZALVORO.GpnTextoWS.listaTextoPorTipoDocumento1) As ZALVORO.GpnTextoWS.listaTextoPorTipoDocumentoResponse Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.listaTextoPorTipoDocumento
            Return MyBase.Channel.listaTextoPorTipoDocumento(request)
        End Function
        
        ''' <summary>
        ''' Same two-argument shape as listaPorTipoTexto, sent as listaTextoPorTipoDocumento1.
        ''' </summary>
        Public Function listaTextoPorTipoDocumento(ByVal arg0 As ZALVORO.GpnTextoWS.textoED, ByVal arg1 As ZALVORO.GpnTextoWS.propriedadesLista) As ZALVORO.GpnTextoWS.textoED()
            Dim inputParam As ZALVORO.GpnTextoWS.listaTextoPorTipoDocumento1 = New ZALVORO.GpnTextoWS.listaTextoPorTipoDocumento1
            inputParam.arg0 = arg0
            inputParam.arg1 = arg1
            Dim retVal As ZALVORO.GpnTextoWS.listaTextoPorTipoDocumentoResponse = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).listaTextoPorTipoDocumento(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_consultaSimples(ByVal request As ZALVORO.GpnTextoWS.consultaSimples1) As ZALVORO.GpnTextoWS.consultaSimplesResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Same single-argument path as inclui, with consultaSimples1 and consultaSimplesResponse1.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.consultaSimples1 = New ZALVORO.GpnTextoWS.consultaSimples1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).consultaSimples(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_consultaTextoPorTipoTexto(ByVal request As ZALVORO.GpnTextoWS.consultaTextoPorTipoTexto1) As ZALVORO.GpnTextoWS.consultaTextoPorTipoTextoResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.consultaTextoPorTipoTexto
            Return MyBase.Channel.consultaTextoPorTipoTexto(request)
        End Function
        
        ''' <summary>
        ''' Same path, with consultaTextoPorTipoTexto1 and consultaTextoPorTipoTextoResponse1.
        ''' </summary>
        Public Function consultaTextoPorTipoTexto(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.consultaTextoPorTipoTexto1 = New ZALVORO.GpnTextoWS.consultaTextoPorTipoTexto1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.consultaTextoPorTipoTextoResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).consultaTextoPorTipoTexto(inputParam)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTextoWS_GpnTextoRNImpl_altera(ByVal request As ZALVORO.GpnTextoWS.altera1) As ZALVORO.GpnTextoWS.alteraResponse1 Implements ZALVORO.GpnTextoWS.GpnTextoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Same path, with altera1 and alteraResponse1; the textoED returned is the one taken from
        ''' the reply, not arg0.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnTextoWS.textoED) As ZALVORO.GpnTextoWS.textoED
            Dim inputParam As ZALVORO.GpnTextoWS.altera1 = New ZALVORO.GpnTextoWS.altera1
            inputParam.arg0 = arg0
            Dim retVal As ZALVORO.GpnTextoWS.alteraResponse1 = CType(Me,ZALVORO.GpnTextoWS.GpnTextoRNImpl).altera(inputParam)
            Return retVal.[return]
        End Function
    End Class
End Namespace
