' Gives callers typed access to a remote SOAP service through WCF. Each operation uses a pair of
' message classes: a request holding one argument, arg0, and a response holding one result named
' return. HabRecCnhRNImplClient has two methods per operation. The first is an explicit interface
' implementation that sends the whole request message over ClientBase.Channel. The second is a
' convenience method that wraps the argument in a new request object, calls the first method
' through the interface, and unwraps the result.
Imports System.ServiceModel

Namespace HabRecCnhWS
    
    ''' <summary>
    ''' Request message for listaFormularios. IsWrapped makes WCF place arg0 inside a
    ''' listaFormularios element in the service namespace, so WrapperName and WrapperNamespace must
    ''' match the operation element the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFormularios", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFormularios1
        
        ''' <summary>
        ''' Unqualified form writes arg0 without a namespace even though the wrapper element is
        ''' qualified. Order 0 puts it first, and it is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhPesqED
        
        ''' <summary>
        ''' The convenience method listaFormularios uses this constructor and assigns arg0
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 in one step. The client's wrappers use the parameterless constructor and do
        ''' not call this overload.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for listaFormularios. The reply body is read from a
    ''' listaFormulariosResponse wrapper element in the same namespace as the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFormulariosResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFormulariosResponse
        
        ''' <summary>
        ''' The element is named return, so the field is written as [return] to escape the Visual
        ''' Basic keyword. Because it is an array marked with XmlElement, each item is expected as a
        ''' repeated return element directly inside the wrapper, with no container element around
        ''' them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recCnhED()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recCnhED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the HabRecCnhRNImpl contract. ClientBase owns the channel and its
    ''' communication state. None of these methods closes or aborts the client, so the caller owns
    ''' its lifetime.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class HabRecCnhRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.HabRecCnhWS.HabRecCnhRNImpl)
        Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but replaces its address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration lookup is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's listaCnh, hidden from normal IntelliSense by
        ''' EditorBrowsable Advanced. It passes the request message unchanged to the channel, which
        ''' serializes and sends it. Communication failures and SOAP faults surface as exceptions
        ''' from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_listaCnh(ByVal request As ZALVORO.HabRecCnhWS.listaCnh1) As ZALVORO.HabRecCnhWS.listaCnhResponse Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.listaCnh
            Return MyBase.Channel.listaCnh(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a new listaCnh1 and returns only the response's return array. The cast to
        ''' HabRecCnhRNImpl routes the call to the explicit implementation above, because that
        ''' interface member is exposed under a different name on this class.
        ''' </summary>
        Public Function listaCnh(ByVal arg0 As recCnhPesqED) As recCnhED()
            Dim inValue As listaCnh1 = New listaCnh1()
            inValue.arg0 = arg0
            Dim retVal As listaCnhResponse = CType(Me,HabRecCnhRNImpl).listaCnh(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_verificaMotivo(ByVal request As ZALVORO.HabRecCnhWS.verificaMotivo1) As ZALVORO.HabRecCnhWS.verificaMotivoResponse1 Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.verificaMotivo
            Return MyBase.Channel.verificaMotivo(request)
        End Function
        
        ''' <summary>
        ''' Sends the request and discards verificaMotivoResponse1. The only outcome a caller can
        ''' observe is normal completion or an exception.
        ''' </summary>
        Public Sub verificaMotivo(ByVal arg0 As recCnhPesqED)
            Dim inValue As verificaMotivo1 = New verificaMotivo1()
            inValue.arg0 = arg0
            Dim retVal As verificaMotivoResponse1 = CType(Me,HabRecCnhRNImpl).verificaMotivo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_consultaCNH(ByVal request As ZALVORO.HabRecCnhWS.consultaCNH1) As ZALVORO.HabRecCnhWS.consultaCNHResponse1 Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.consultaCNH
            Return MyBase.Channel.consultaCNH(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps as listaCnh, but the response carries a single recCnhED
        ''' instead of an array.
        ''' </summary>
        Public Function consultaCNH(ByVal arg0 As recCnhPesqED) As recCnhED
            Dim inValue As consultaCNH1 = New consultaCNH1()
            inValue.arg0 = arg0
            Dim retVal As consultaCNHResponse1 = CType(Me,HabRecCnhRNImpl).consultaCNH(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_pesquisaFormAntigoProtocolo(ByVal request As ZALVORO.HabRecCnhWS.pesquisaFormAntigoProtocolo1) As ZALVORO.HabRecCnhWS.pesquisaFormAntigoProtocoloResponse Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.pesquisaFormAntigoProtocolo
            Return MyBase.Channel.pesquisaFormAntigoProtocolo(request)
        End Function
        
        Public Function pesquisaFormAntigoProtocolo(ByVal arg0 As recCnhPesqED) As recCnhED()
            Dim inValue As pesquisaFormAntigoProtocolo1 = New pesquisaFormAntigoProtocolo1()
            inValue.arg0 = arg0
            Dim retVal As pesquisaFormAntigoProtocoloResponse = CType(Me,HabRecCnhRNImpl).pesquisaFormAntigoProtocolo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_pesquisaCondutor(ByVal request As ZALVORO.HabRecCnhWS.pesquisaCondutor1) As ZALVORO.HabRecCnhWS.pesquisaCondutorResponse Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.pesquisaCondutor
            Return MyBase.Channel.pesquisaCondutor(request)
        End Function
        
        Public Function pesquisaCondutor(ByVal arg0 As recCnhPesqED) As recCnhED()
            Dim inValue As pesquisaCondutor1 = New pesquisaCondutor1()
            inValue.arg0 = arg0
            Dim retVal As pesquisaCondutorResponse = CType(Me,HabRecCnhRNImpl).pesquisaCondutor(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_isUltimoFormulario(ByVal request As ZALVORO.HabRecCnhWS.isUltimoFormulario1) As ZALVORO.HabRecCnhWS.isUltimoFormularioResponse1 Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.isUltimoFormulario
            Return MyBase.Channel.isUltimoFormulario(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this one takes a recRecolhimentoCnhCobolED and returns the
        ''' Boolean held in the response's return member.
        ''' </summary>
        Public Function isUltimoFormulario(ByVal arg0 As recRecolhimentoCnhCobolED) As Boolean
            Dim inValue As isUltimoFormulario1 = New isUltimoFormulario1()
            inValue.arg0 = arg0
            Dim retVal As isUltimoFormularioResponse1 = CType(Me,HabRecCnhRNImpl).isUltimoFormulario(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_consultaDadosCNH(ByVal request As ZALVORO.HabRecCnhWS.consultaDadosCNH1) As ZALVORO.HabRecCnhWS.consultaDadosCNHResponse1 Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.consultaDadosCNH
            Return MyBase.Channel.consultaDadosCNH(request)
        End Function
        
        Public Function consultaDadosCNH(ByVal arg0 As recCnhPesqED) As recCnhED
            Dim inValue As consultaDadosCNH1 = New consultaDadosCNH1()
            inValue.arg0 = arg0
            Dim retVal As consultaDadosCNHResponse1 = CType(Me,HabRecCnhRNImpl).consultaDadosCNH(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_pesquisaCondutorFormAntigo(ByVal request As ZALVORO.HabRecCnhWS.pesquisaCondutorFormAntigo1) As ZALVORO.HabRecCnhWS.pesquisaCondutorFormAntigoResponse Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.pesquisaCondutorFormAntigo
            Return MyBase.Channel.pesquisaCondutorFormAntigo(request)
        End Function
        
        Public Function pesquisaCondutorFormAntigo(ByVal arg0 As recCnhPesqED) As recCnhED()
            Dim inValue As pesquisaCondutorFormAntigo1 = New pesquisaCondutorFormAntigo1()
            inValue.arg0 = arg0
            Dim retVal As pesquisaCondutorFormAntigoResponse = CType(Me,HabRecCnhRNImpl).pesquisaCondutorFormAntigo(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabRecCnhWS_HabRecCnhRNImpl_listaFormularios(ByVal request As ZALVORO.HabRecCnhWS.listaFormularios1) As ZALVORO.HabRecCnhWS.listaFormulariosResponse Implements ZALVORO.HabRecCnhWS.HabRecCnhRNImpl.listaFormularios
            Return MyBase.Channel.listaFormularios(request)
        End Function
        
        ''' <summary>
        ''' Round trip for the message pair declared at the top: it builds listaFormularios1, sends
        ''' it, and returns listaFormulariosResponse.[return].
        ''' </summary>
        Public Function listaFormularios(ByVal arg0 As recCnhPesqED) As recCnhED()
            Dim inValue As listaFormularios1 = New listaFormularios1()
            inValue.arg0 = arg0
            Dim retVal As listaFormulariosResponse = CType(Me,HabRecCnhRNImpl).listaFormularios(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
