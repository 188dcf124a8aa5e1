' Wraps an examePenaCnhED as the single argument of consultaQuantidadeAulasHAB. The body is a
' wrapper element of that name in the penacnh namespace, with arg0 inside.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulasHAB", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaQuantidadeAulasHABRequest
        
        ''' <summary>
        ''' With Order 0 and the unqualified form, arg0 is the only child and has no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given examePenaCnhED in arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As examePenaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
