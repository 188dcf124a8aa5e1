' Wraps a remote service that works on setorED records in a WCF client built on ClientBase. Each
' operation appears twice: an interface implementation that hands a request message object
' straight to the base class channel, and a plain public method that packs its arguments into that
' message, calls through the interface, and unpacks the return field. Data flows from the plain
' method into the request wrapper, through the interface member to the channel, and back as a
' response wrapper. The only shared state is the channel and endpoint held by ClientBase, fixed by
' whichever constructor was used.
Namespace GpnSetorWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, so
    ''' breakpoints for tracing a call are best placed in the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnSetorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnSetorWS.GpnSetorRNImpl)
        Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl
        
        ''' <summary>
        ''' With no arguments ClientBase looks for the endpoint in the application configuration;
        ''' the constructors differ only in where the endpoint and binding come from.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name picks one endpoint entry from configuration, which is useful when more than one
        ''' entry serves this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The remoteAddress string replaces the address of the named configuration endpoint, while
        ''' the binding still comes from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are both given in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Advanced hides this from IntelliSense. The prefixed name avoids a clash with the plain
        ''' altera below, and Implements ties it to the interface member so that interface calls
        ''' land here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_altera(ByVal request As ZALVORO.GpnSetorWS.altera1) As ZALVORO.GpnSetorWS.alteraResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        Public Function altera(ByVal arg0 As ZALVORO.GpnSetorWS.setorED) As ZALVORO.GpnSetorWS.setorED
            Dim inValue As ZALVORO.GpnSetorWS.altera1 = New ZALVORO.GpnSetorWS.altera1()
            inValue.arg0 = arg0
            ' Casting Me to the interface routes the call to the Implements member above rather
            ' than back into this method, and that member is the one that sends the message over
            ' the channel.
            Dim retVal As ZALVORO.GpnSetorWS.alteraResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).altera(inValue)
            ' Return is a keyword in Visual Basic, so the field name is bracketed; the value is
            ' the setorED carried in the response, not arg0 itself.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_consultaSimples(ByVal request As ZALVORO.GpnSetorWS.consultaSimples1) As ZALVORO.GpnSetorWS.consultaSimplesResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnSetorWS.setorED) As ZALVORO.GpnSetorWS.setorED
            Dim inValue As ZALVORO.GpnSetorWS.consultaSimples1 = New ZALVORO.GpnSetorWS.consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_excluiLista(ByVal request As ZALVORO.GpnSetorWS.excluiLista) As ZALVORO.GpnSetorWS.excluiListaResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Unlike most operations this returns nothing, and retVal is received but discarded; since
        ''' nothing catches, any exception from the channel call still reaches the caller.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As ZALVORO.GpnSetorWS.setorED)
            Dim inValue As ZALVORO.GpnSetorWS.excluiLista = New ZALVORO.GpnSetorWS.excluiLista()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.excluiListaResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).excluiLista(inValue)
        End Sub
        
        ''' <summary>
        ''' Here the interface member keeps the name lista and overloads the plain method below; the
        ''' two are told apart by their parameter types, lista1 versus a setorED plus a
        ''' propriedadesLista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnSetorWS.lista1) As ZALVORO.GpnSetorWS.listaResponse Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel in one lista1 request, and the setorED array comes back exactly as
        ''' the response holds it.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnSetorWS.setorED, ByVal arg1 As ZALVORO.GpnSetorWS.propriedadesLista) As ZALVORO.GpnSetorWS.setorED()
            Dim inValue As ZALVORO.GpnSetorWS.lista1 = New ZALVORO.GpnSetorWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnSetorWS.listaResponse = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_exclui(ByVal request As ZALVORO.GpnSetorWS.exclui1) As ZALVORO.GpnSetorWS.excluiResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' This follows the same pattern as excluiLista but sends a single record packed into
        ''' exclui1, again discarding the reply.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALVORO.GpnSetorWS.setorED)
            Dim inValue As ZALVORO.GpnSetorWS.exclui1 = New ZALVORO.GpnSetorWS.exclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.excluiResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_consulta(ByVal request As ZALVORO.GpnSetorWS.consulta1) As ZALVORO.GpnSetorWS.consultaResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        Public Function consulta(ByVal arg0 As ZALVORO.GpnSetorWS.setorED) As ZALVORO.GpnSetorWS.setorED
            Dim inValue As ZALVORO.GpnSetorWS.consulta1 = New ZALVORO.GpnSetorWS.consulta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.consultaResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_conta(ByVal request As ZALVORO.GpnSetorWS.conta1) As ZALVORO.GpnSetorWS.contaResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.conta
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' conta gives back a Long read from contaResponse1, unlike the operations that return
        ''' records.
        ''' </summary>
        Public Function conta(ByVal arg0 As ZALVORO.GpnSetorWS.setorED) As Long
            Dim inValue As ZALVORO.GpnSetorWS.conta1 = New ZALVORO.GpnSetorWS.conta1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.contaResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).conta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnSetorWS_GpnSetorRNImpl_inclui(ByVal request As ZALVORO.GpnSetorWS.inclui1) As ZALVORO.GpnSetorWS.incluiResponse1 Implements ZALVORO.GpnSetorWS.GpnSetorRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' The record to add goes out in inclui1, and the caller receives the setorED from
        ''' incluiResponse1 rather than the object it passed in.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnSetorWS.setorED) As ZALVORO.GpnSetorWS.setorED
            Dim inValue As ZALVORO.GpnSetorWS.inclui1 = New ZALVORO.GpnSetorWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnSetorWS.incluiResponse1 = CType(Me,ZALVORO.GpnSetorWS.GpnSetorRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
