Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnMotivoCancelamentoJulgamentoWS
    
    ''' <summary>
    ''' Request message for altera. The values travel as arg0 inside a altera wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaSimples. The values travel as arg0 inside a consultaSimples wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancelamentoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancelamentoJulgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
