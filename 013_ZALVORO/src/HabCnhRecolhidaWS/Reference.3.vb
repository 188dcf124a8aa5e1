' Provides a WCF client for a SOAP service with two operations, consultaRecolhimentoHAB and
' consultaArquivamentoHAB, each sending and receiving one cnhRecolhidaArq3ED. The message contract
' classes carry that value as the only body member of a wrapped request or response, so the value
' travels as an arg0 or return element inside an element named after the operation. Callers use
' the plain methods on HabCnhRecolhidaRNImplClient. These build the request wrapper and pass it
' through the interface implementation to the channel that ClientBase supplies, then unwrap the
' reply's return member.
Option Strict On
Option Explicit On


Namespace HabCnhRecolhidaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRecolhimentoHAB", WrapperNamespace:="http://habcnhrecolhida.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRecolhimentoHAB1
        
        ''' <summary>
        ''' Order 0 makes arg0 the first and only child, and Unqualified form writes it without the
        ''' wrapper's namespace, so the element name must match the service's schema exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://habcnhrecolhida.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhRecolhidaArq3ED
        
        ''' <summary>
        ''' The parameterless form leaves arg0 as Nothing until it is assigned, as the client method
        ''' below does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhRecolhidaArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRecolhimentoHABResponse", WrapperNamespace:="http://habcnhrecolhida.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRecolhimentoHABResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://habcnhrecolhida.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cnhRecolhidaArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cnhRecolhidaArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaArquivamentoHABResponse", WrapperNamespace:="http://habcnhrecolhida.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaArquivamentoHABResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://habcnhrecolhida.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cnhRecolhidaArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cnhRecolhidaArq3ED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class HabCnhRecolhidaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl)
        Implements HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint from configuration; the overloads below
        ''' choose a named endpoint, replace its address, or skip configuration by giving the
        ''' binding and address directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabCnhRecolhidaWS_HabCnhRecolhidaRNImpl_consultaRecolhimentoHAB(ByVal request As HabCnhRecolhidaWS.consultaRecolhimentoHAB1) As HabCnhRecolhidaWS.consultaRecolhimentoHABResponse1 Implements HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl.consultaRecolhimentoHAB
            ' This explicit interface implementation passes the wrapped request unchanged to the
            ' channel that ClientBase builds for the endpoint.
            Return MyBase.Channel.consultaRecolhimentoHAB(request)
        End Function
        
        Public Function consultaRecolhimentoHAB(ByVal arg0 As ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED) As ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED
            Dim inValue As HabCnhRecolhidaWS.consultaRecolhimentoHAB1 = New HabCnhRecolhidaWS.consultaRecolhimentoHAB1()
            inValue.arg0 = arg0
            ' The cast to the interface is needed because the implementing method has a different
            ' name, so the call goes through the forwarding method above. For example, the payload
            ' passed in becomes inValue.arg0, and the reply's return value is what the caller gets
            ' back.
            Dim retVal As HabCnhRecolhidaWS.consultaRecolhimentoHABResponse1 = CType(Me,HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl).consultaRecolhimentoHAB(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HabCnhRecolhidaWS_HabCnhRecolhidaRNImpl_consultaArquivamentoHAB(ByVal request As HabCnhRecolhidaWS.consultaArquivamentoHAB1) As HabCnhRecolhidaWS.consultaArquivamentoHABResponse1 Implements HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl.consultaArquivamentoHAB
            Return MyBase.Channel.consultaArquivamentoHAB(request)
        End Function
        
        ''' <summary>
        ''' This follows the same wrap, send and unwrap steps as consultaRecolhimentoHAB, but uses
        ''' the archiving operation's request and response wrappers.
        ''' </summary>
        Public Function consultaArquivamentoHAB(ByVal arg0 As ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED) As ZALVORO.HabCnhRecolhidaWS.cnhRecolhidaArq3ED
            Dim inValue As HabCnhRecolhidaWS.consultaArquivamentoHAB1 = New HabCnhRecolhidaWS.consultaArquivamentoHAB1()
            inValue.arg0 = arg0
            Dim retVal As HabCnhRecolhidaWS.consultaArquivamentoHABResponse1 = CType(Me,HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl).consultaArquivamentoHAB(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
