Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' Request message for validaCondicoesParaAlterarCancelarJulgamento. The values travel as arg0
    ''' inside a validaCondicoesParaAlterarCancelarJulgamento wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCondicoesParaAlterarCancelarJulgamento", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCondicoesParaAlterarCancelarJulgamento1
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first and only element inside the wrapper. The Unqualified form
        ''' writes arg0 with no namespace, even though its wrapper sits in the service namespace.
        ''' That form takes effect because the operations use XmlSerializerFormatAttribute, so the
        ''' service must expect an unqualified arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client's validaCondicoesParaAlterarCancelarJulgamento builds
        ''' the message this way and assigns arg0 on the next line.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Gives the same result as the parameterless constructor followed by assigning arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of validaCondicoesParaAlterarCancelarJulgamentoRevelia. The result arrives in a return
    ''' element inside validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1
        
        ''' <summary>
        ''' The field is bracketed because Return is a Visual Basic keyword, and the element it
        ''' reads is named return, unqualified. If the reply carries no such element, the field
        ''' stays Nothing instead of raising an error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As defesaRecursoED
        
        ''' <summary>
        ''' Leaves [return] as Nothing until it is filled from a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' None of the client methods below call this constructor. They read [return] from the
        ''' response object the channel hands back.
        ''' </summary>
        Public Sub New(ByVal [return] As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract of the service with the operations its callers use. Every operation is SOAP 1.1
    ''' document/literal wrapped with an empty SOAPAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", ConfigurationName:="GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl")>  _
    Public Interface GpnDefesaRecursoRNImpl
        
        ''' <summary>
        ''' With an empty SOAPAction, the service can only tell operations apart by the body's
        ''' wrapper element. So each request class's WrapperName and WrapperNamespace must match the
        ''' operation element the service expects. ReplyAction "*" makes the client accept the reply
        ''' whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function validaCondicoesParaJulgar(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgar1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgarResponse1
        
        ''' <summary>
        ''' Its request is validaCondicoesParaAlterarCancelarJulgamento1, declared above. Changing
        ''' that class's WrapperName or WrapperNamespace changes which operation the service
        ''' dispatches to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function validaCondicoesParaAlterarCancelarJulgamento(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoResponse1
        
        ''' <summary>
        ''' The reply is unwrapped by validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1,
        ''' declared above, which exposes the result as its [return] field.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function validaCondicoesParaAlterarCancelarJulgamentoRevelia(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoRevelia1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1
        
        ''' <summary>
        ''' Unlike the three operations above, its return type has no MessageParameterAttribute. The
        ''' matching client convenience method is a Sub that hands no value back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function validaSePodeJulgarEmLote(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLote1) As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLoteResponse1
        
    End Interface

    ''' <summary>
    ''' Client of GpnDefesaRecursoRNImpl. Build it with a binding and an address; each call opens the
    ''' channel on first use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnDefesaRecursoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl)
        Implements ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl
        
        ''' <summary>
        ''' Takes the endpoint from the application configuration by matching the contract's
        ''' ConfigurationName, GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl, not the full CLR name of
        ''' the interface.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured endpoint whose name equals endpointConfigurationName, taking its
        ''' binding and address from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the same named endpoint, but remoteAddress replaces the configured address. The
        ''' string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the constructor above, but takes an EndpointAddress the caller has already built
        ''' instead of a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: both binding and address come from code. A SOAP 1.1 binding
        ''' such as BasicHttpBinding matches the messages this contract describes.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract operation under a prefixed name so the plain name
        ''' validaCondicoesParaJulgar stays free for the overload below. EditorBrowsable Advanced
        ''' hides it from IntelliSense by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDefesaRecursoWS_GpnDefesaRecursoRNImpl_validaCondicoesParaJulgar(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgar1) As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgarResponse1 Implements ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl.validaCondicoesParaJulgar
            ' Channel is the proxy ClientBase builds for the contract. The call blocks until the
            ' reply arrives, and a SOAP fault or transport failure surfaces here as an exception.
            Return MyBase.Channel.validaCondicoesParaJulgar(request)
        End Function
        
        ''' <summary>
        ''' Lets callers pass a bare defesaRecursoED and get one back, so they never handle the
        ''' message classes themselves.
        ''' </summary>
        Public Function validaCondicoesParaJulgar(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED) As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED
            Dim inputMessage As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgar1 = New ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgar1()
            ' Every wrapper method sends exactly one value, arg0, inside the operation's wrapper
            ' element.
            inputMessage.arg0 = arg0
            ' The cast to the interface routes the call to the prefixed Implements method above.
            ' Called on Me by name, validaCondicoesParaJulgar would resolve to this overload
            ' taking defesaRecursoED.
            Dim retVal As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaJulgarResponse1 = CType(Me,ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl).validaCondicoesParaJulgar(inputMessage)
            ' Returns Nothing, rather than throwing, when the reply held no return element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as validaCondicoesParaJulgar: the implementing method is
        ''' renamed, hidden from IntelliSense and forwards the request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDefesaRecursoWS_GpnDefesaRecursoRNImpl_validaCondicoesParaAlterarCancelarJulgamento(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamento1) As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoResponse1 Implements ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl.validaCondicoesParaAlterarCancelarJulgamento
            ' Sends the request message unchanged; wrapping and unwrapping happen in the
            ' convenience method below.
            Return MyBase.Channel.validaCondicoesParaAlterarCancelarJulgamento(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in validaCondicoesParaAlterarCancelarJulgamento1 and unwraps [return] from
        ''' the reply, so the caller sees only defesaRecursoED in and out.
        ''' </summary>
        Public Function validaCondicoesParaAlterarCancelarJulgamento(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED) As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED
            Dim inputMessage As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamento1 = New ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamento1()
            inputMessage.arg0 = arg0
            ' The cast selects the interface member, which maps to the prefixed method above,
            ' rather than this same-named overload.
            Dim retVal As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoResponse1 = CType(Me,ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl).validaCondicoesParaAlterarCancelarJulgamento(inputMessage)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Renamed implementation of the revelia operation, kept out of IntelliSense like the
        ''' others.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDefesaRecursoWS_GpnDefesaRecursoRNImpl_validaCondicoesParaAlterarCancelarJulgamentoRevelia(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoRevelia1) As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1 Implements ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl.validaCondicoesParaAlterarCancelarJulgamentoRevelia
            ' The reply comes back as
            ' validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1, declared at the top of
            ' this file.
            Return MyBase.Channel.validaCondicoesParaAlterarCancelarJulgamentoRevelia(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns defesaRecursoED. The reply's [return] field is the value handed back.
        ''' </summary>
        Public Function validaCondicoesParaAlterarCancelarJulgamentoRevelia(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED) As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED
            Dim inputMessage As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoRevelia1 = New ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoRevelia1()
            inputMessage.arg0 = arg0
            ' Goes through the interface cast for the same reason as validaCondicoesParaJulgar.
            Dim retVal As ZALVORO.GpnDefesaRecursoWS.validaCondicoesParaAlterarCancelarJulgamentoReveliaResponse1 = CType(Me,ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl).validaCondicoesParaAlterarCancelarJulgamentoRevelia(inputMessage)
            ' Returns Nothing when the revelia reply held no return element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Renamed implementation of the batch-check operation, whose response type is
        ''' validaSePodeJulgarEmLoteResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnDefesaRecursoWS_GpnDefesaRecursoRNImpl_validaSePodeJulgarEmLote(ByVal request As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLote1) As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLoteResponse1 Implements ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl.validaSePodeJulgarEmLote
            ' Forwards the request unchanged to the channel.
            Return MyBase.Channel.validaSePodeJulgarEmLote(request)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, so callers get no value back. The call still waits for the service's
        ''' reply, and a fault from the service reaches the caller as an exception.
        ''' </summary>
        Public Sub validaSePodeJulgarEmLote(ByVal arg0 As ZALVORO.GpnDefesaRecursoWS.defesaRecursoED)
            Dim inputMessage As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLote1 = New ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLote1()
            ' Wraps arg0 exactly as the other wrapper methods do.
            inputMessage.arg0 = arg0
            ' Sends through the interface member, as in the other wrappers.
            Dim retVal As ZALVORO.GpnDefesaRecursoWS.validaSePodeJulgarEmLoteResponse1 = CType(Me,ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImpl).validaSePodeJulgarEmLote(inputMessage)
        End Sub
        
    End Class

End Namespace
