' Gives callers typed methods for a remote document-type service reached through a WCF channel
' inherited from ClientBase. Every operation comes as a pair. A public wrapper takes plain
' arguments and packs them into the request message object. It then calls the matching explicit
' interface implementation, which passes the message to MyBase.Channel and returns the reply
' message. The wrapper then unpacks the reply's [return] member. One channel is shared by all
' calls on an instance: ClientBase opens it on first use, and after it faults the instance has to
' be aborted and replaced.
Namespace GpnTipoDocumentoWS
    
    ''' <summary>
    ''' Callers should Close the client when done, or Abort it if a call threw a communication
    ''' exception, so that the inherited channel is released.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnTipoDocumentoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl)
        Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; ClientBase
        ''' throws InvalidOperationException when none, or more than one, such endpoint is
        ''' configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint element from configuration, which avoids the ambiguity the
        ''' parameterless constructor hits when several endpoints exist for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named configuration entry, but the service address
        ''' is taken from the string, which replaces the address written in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is given as an EndpointAddress, which can
        ''' carry identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the binding and address given here fully define the
        ''' endpoint, so this is the overload to use when settings are built in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The contract interface works with request and reply message objects; the EditorBrowsable
        ''' Advanced attribute hides this form from IntelliSense so callers see the simpler wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_listaTipoDocumentoEdital(ByVal request As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEdital1) As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalResponse Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.listaTipoDocumentoEdital
            Return MyBase.Channel.listaTipoDocumentoEdital(request)
        End Function
        
        ''' <summary>
        ''' The wrapper copies arg0 into a fresh request object without checking it, so a Nothing
        ''' argument is sent as-is. For example, passing one tipoDocumentoED sends a
        ''' listaTipoDocumentoEdital1 whose arg0 is that object, and the array in the reply's
        ''' [return] is handed back.
        ''' </summary>
        Public Function listaTipoDocumentoEdital(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED()
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEdital1 = New ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEdital1()
            inValue.arg0 = arg0
            ' Casting Me to the interface is what routes the call to the explicit implementation
            ' above, since that member is reached under its interface name rather than as
            ' listaTipoDocumentoEdital.
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalResponse = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).listaTipoDocumentoEdital(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_listaTodosTipoDocumentoEdital(ByVal request As ZALVORO.GpnTipoDocumentoWS.listaTodosTipoDocumentoEdital1) As ZALVORO.GpnTipoDocumentoWS.listaTodosTipoDocumentoEditalResponse Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.listaTodosTipoDocumentoEdital
            Return MyBase.Channel.listaTodosTipoDocumentoEdital(request)
        End Function
        
        ''' <summary>
        ''' Built the same way as the wrapper above, but it sends a listaTodosTipoDocumentoEdital1
        ''' message, so the remote operation is a different one even though the argument and result
        ''' types match.
        ''' </summary>
        Public Function listaTodosTipoDocumentoEdital(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED()
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.listaTodosTipoDocumentoEdital1 = New ZALVORO.GpnTipoDocumentoWS.listaTodosTipoDocumentoEdital1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.listaTodosTipoDocumentoEditalResponse = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).listaTodosTipoDocumentoEdital(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_desativa(ByVal request As ZALVORO.GpnTipoDocumentoWS.desativa1) As ZALVORO.GpnTipoDocumentoWS.desativaResponse1 Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the caller gets nothing back; it finishes when the remote call
        ''' returns, and any fault from the service reaches the caller as an exception.
        ''' </summary>
        Public Sub desativa(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED)
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.desativa1 = New ZALVORO.GpnTipoDocumentoWS.desativa1()
            inValue.arg0 = arg0
            ' The reply is read into retVal, but nothing from it is passed on to the caller.
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.desativaResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).desativa(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_listaTipoDocumentoEditalDetJud(ByVal request As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalDetJud1) As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalDetJudResponse Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.listaTipoDocumentoEditalDetJud
            Return MyBase.Channel.listaTipoDocumentoEditalDetJud(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the other list wrappers; it sends a listaTipoDocumentoEditalDetJud1
        ''' message and returns the array from the reply.
        ''' </summary>
        Public Function listaTipoDocumentoEditalDetJud(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED()
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalDetJud1 = New ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalDetJud1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.listaTipoDocumentoEditalDetJudResponse = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).listaTipoDocumentoEditalDetJud(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_inclui(ByVal request As ZALVORO.GpnTipoDocumentoWS.inclui1) As ZALVORO.GpnTipoDocumentoWS.incluiResponse1 Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Unlike the list operations, this one returns a single tipoDocumentoED taken from the
        ''' reply rather than an array.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.inclui1 = New ZALVORO.GpnTipoDocumentoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.incluiResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_altera(ByVal request As ZALVORO.GpnTipoDocumentoWS.altera1) As ZALVORO.GpnTipoDocumentoWS.alteraResponse1 Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends the object wrapped in an altera1 message and returns the single tipoDocumentoED
        ''' carried back in the reply.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.altera1 = New ZALVORO.GpnTipoDocumentoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.alteraResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_consultaSimples(ByVal request As ZALVORO.GpnTipoDocumentoWS.consultaSimples1) As ZALVORO.GpnTipoDocumentoWS.consultaSimplesResponse1 Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Returns one tipoDocumentoED from the reply, just as inclui and altera do, but the
        ''' message type is consultaSimples1.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.consultaSimples1 = New ZALVORO.GpnTipoDocumentoWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnTipoDocumentoWS_GpnTipoDocumentoRNImpl_associarTexto(ByVal request As ZALVORO.GpnTipoDocumentoWS.associarTexto1) As ZALVORO.GpnTipoDocumentoWS.associarTextoResponse1 Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.associarTexto
            Return MyBase.Channel.associarTexto(request)
        End Function
        
        ''' <summary>
        ''' This operation's types differ from the rest: it sends a textoED and returns a
        ''' textoTipoDocED.
        ''' </summary>
        Public Function associarTexto(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.textoED) As ZALVORO.GpnTipoDocumentoWS.textoTipoDocED
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.associarTexto1 = New ZALVORO.GpnTipoDocumentoWS.associarTexto1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.associarTextoResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).associarTexto(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The interface implementation here is named lista, the same name as the public wrapper
        ''' below. The two are told apart only by parameter types (lista1 versus tipoDocumentoED
        ''' plus propriedadesLista). Because it has no access modifier it is Public as well, so
        ''' callers can also pass a prebuilt lista1 directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function lista(ByVal request As ZALVORO.GpnTipoDocumentoWS.lista1) As ZALVORO.GpnTipoDocumentoWS.listaResponse Implements ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' The only operation with two arguments. Both are copied into the lista1 message, so arg1
        ''' travels alongside arg0 in the same request.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED, ByVal arg1 As ZALVORO.GpnTipoDocumentoWS.propriedadesLista) As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED()
            Dim inValue As ZALVORO.GpnTipoDocumentoWS.lista1 = New ZALVORO.GpnTipoDocumentoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoDocumentoWS.listaResponse = CType(Me,ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
