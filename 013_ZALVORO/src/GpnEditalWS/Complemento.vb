Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnEditalWS
    
    ''' <summary>
    ''' Request message for consultaSimples. The values travel as arg0 inside a consultaSimples wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        ''' <summary>
        ''' The Unqualified form writes arg0 with no namespace inside the consultaSimples wrapper,
        ''' while the wrapper itself is in the edital namespace set on the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Gives the same result as the parameterless constructor followed by assigning arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for enviaArquivoPublicacao. The values travel as arg0 inside a
    ''' enviaArquivoPublicacao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviaArquivoPublicacao", WrapperNamespace:="http://edital.gpn.example/", IsWrapped:=true)>  _
    Public Class enviaArquivoPublicacao1
        
        ''' <summary>
        ''' Carries an editalArqPublicacaoED rather than the editalED that consultaSimples and
        ''' confirmaEdital use, so these request classes are not interchangeable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://edital.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalArqPublicacaoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As editalArqPublicacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    Partial Public Interface GpnEditalRNImpl
        
        ''' <summary>
        ''' Partial adds this operation to the same GpnEditalRNImpl contract, so it shares that
        ''' contract's namespace and configuration name. With the empty Action, the service picks
        ''' the operation from the request's wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function confirmaEdital(ByVal request As ZALVORO.GpnEditalWS.confirmaEditalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEditalWS.confirmaEditalResponse1
    End Interface
    
    Partial Public Class GpnEditalRNImplClient
        
        ''' <summary>
        ''' Prefixed with the namespace and interface names so the plain name confirmaEdital stays
        ''' free for the overload below. EditorBrowsable Advanced hides this method from
        ''' IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEditalWS_GpnEditalRNImpl_confirmaEdital(ByVal request As ZALVORO.GpnEditalWS.confirmaEditalRequest) As ZALVORO.GpnEditalWS.confirmaEditalResponse1 Implements ZALVORO.GpnEditalWS.GpnEditalRNImpl.confirmaEdital
            ' Passes the confirmaEditalRequest unchanged to the channel. A fault or transport
            ' error surfaces here as an exception.
            Return MyBase.Channel.confirmaEdital(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a confirmaEditalRequest, sends it and returns the editalED carried in the
        ''' reply's return field.
        ''' </summary>
        Public Function confirmaEdital(ByVal arg0 As ZALVORO.GpnEditalWS.editalED) As ZALVORO.GpnEditalWS.editalED
            Dim inputMessage As ZALVORO.GpnEditalWS.confirmaEditalRequest = New ZALVORO.GpnEditalWS.confirmaEditalRequest()
            inputMessage.arg0 = arg0
            ' The cast to GpnEditalRNImpl routes the call to the prefixed Implements method above
            ' instead of resolving by name to this overload.
            Dim retVal As ZALVORO.GpnEditalWS.confirmaEditalResponse1 = CType(Me,ZALVORO.GpnEditalWS.GpnEditalRNImpl).confirmaEdital(inputMessage)
            ' Returns Nothing when the reply held no return element.
            Return retVal.[return]
        End Function
    End Class

End Namespace
