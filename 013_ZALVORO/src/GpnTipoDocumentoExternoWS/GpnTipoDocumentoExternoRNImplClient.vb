' Gives callers a typed client for a remote service with four operations (altera, desativa,
' inclui, lista), each exchanging tipoDocumentoExternoED values. Each operation has two layers. A
' public method takes plain arguments and packs them into a request message object. It then calls
' the interface member, which hands the message to the channel that ClientBase manages. The reply
' message is unwrapped to its return member. Channel creation, opening and disposal are left to
' ClientBase, so callers should close or abort the client when done.
Option Strict On
Option Explicit On


Namespace GpnTipoDocumentoExternoWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so breakpoints inside them
    ''' are skipped when stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnTipoDocumentoExternoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl)
        Implements ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint for this contract from the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint element's name in configuration; the binding and address
        ''' come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The configured endpoint supplies the binding, while this string replaces its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration, so the caller supplies every binding
        ''' setting.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member under a different name and is hidden from IntelliSense
        ''' by EditorBrowsable, steering callers to the unwrapped altera below. MyBase.Channel is
        ''' created by ClientBase on first access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoDocumentoExternoWS_GpnTipoDocumentoExternoRNImpl_altera(ByVal request As ZALVORO.GpnTipoDocumentoExternoWS.altera1) As ZALVORO.GpnTipoDocumentoExternoWS.alteraResponse1 Implements ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in an altera1 message and casts Me to the interface so the call goes through
        ''' the implementation above. It then returns only the reply's return field. A Nothing arg0
        ''' is passed through unchecked.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED) As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
            Dim inValue As ZALVORO.GpnTipoDocumentoExternoWS.altera1 = New ZALVORO.GpnTipoDocumentoExternoWS.altera1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoExternoWS.alteraResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoDocumentoExternoWS_GpnTipoDocumentoExternoRNImpl_desativa(ByVal request As ZALVORO.GpnTipoDocumentoExternoWS.desativa1) As ZALVORO.GpnTipoDocumentoExternoWS.desativaResponse1 Implements ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as altera, using the desativa message types.
        ''' </summary>
        Public Function desativa(ByVal arg0 As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED) As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
            Dim inValue As ZALVORO.GpnTipoDocumentoExternoWS.desativa1 = New ZALVORO.GpnTipoDocumentoExternoWS.desativa1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoExternoWS.desativaResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl).desativa(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoDocumentoExternoWS_GpnTipoDocumentoExternoRNImpl_inclui(ByVal request As ZALVORO.GpnTipoDocumentoExternoWS.inclui1) As ZALVORO.GpnTipoDocumentoExternoWS.incluiResponse1 Implements ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Same sequence again, for inclui.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED) As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
            Dim inValue As ZALVORO.GpnTipoDocumentoExternoWS.inclui1 = New ZALVORO.GpnTipoDocumentoExternoWS.inclui1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnTipoDocumentoExternoWS.incluiResponse1 = CType(Me,ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike the other three, this interface implementation keeps the name lista. The
        ''' overloads are told apart by parameter list: one lista1 message here, two separate
        ''' arguments in the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnTipoDocumentoExternoWS.lista1) As ZALVORO.GpnTipoDocumentoExternoWS.listaResponse Implements ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both arguments go into one lista1 message, and the reply is unwrapped to an array of
        ''' tipoDocumentoExternoED.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED, ByVal arg1 As ZALVORO.GpnTipoDocumentoExternoWS.propriedadesLista) As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED()
            Dim inValue As ZALVORO.GpnTipoDocumentoExternoWS.lista1 = New ZALVORO.GpnTipoDocumentoExternoWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnTipoDocumentoExternoWS.listaResponse = CType(Me,ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
