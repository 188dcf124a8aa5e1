Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnQuantitativoGPTWS
    
    ''' <summary>
    ''' Request message for listaTotaisRecolhimentosGPT. The values travel as arg0 inside a
    ''' listaTotaisRecolhimentosGPT wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTotaisRecolhimentosGPT", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.example/", IsWrapped:=true)>  _
    Public Class listaTotaisRecolhimentosGPT1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As quantitativoGPTPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As quantitativoGPTPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaTotaisRecolhimentosGPT. The result arrives in a return element inside
    ''' listaTotaisRecolhimentosGPTResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTotaisRecolhimentosGPTResponse", WrapperNamespace:="http://quantitativogpt.gpn.det.teltalix.example/", IsWrapped:=true)>  _
    Public Class listaTotaisRecolhimentosGPTResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As quantitativoGPTPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As quantitativoGPTPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
