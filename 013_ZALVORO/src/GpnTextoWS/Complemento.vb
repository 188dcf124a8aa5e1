Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnTextoWS
    
    ''' <summary>
    ''' Reply of ativa. The result arrives in a return element inside ativaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativaResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=true)>  _
    Public Class ativaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaTextoPorTipoTexto. The result arrives in a return element inside
    ''' consultaTextoPorTipoTextoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTextoPorTipoTextoResponse", WrapperNamespace:="http://texto.gpn.example/", IsWrapped:=true)>  _
    Public Class consultaTextoPorTipoTextoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://texto.gpn.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As textoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As textoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
