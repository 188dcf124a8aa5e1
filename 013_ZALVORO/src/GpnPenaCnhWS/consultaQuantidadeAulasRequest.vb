' Request for consultaQuantidadeAulas. It takes the same examePenaCnhED argument as the HAB
' variant, and only the wrapper element name tells the two messages apart.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulas", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaQuantidadeAulasRequest
        
        ''' <summary>
        ''' Serialized as an unqualified arg0 element, placed first at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's examePenaCnhED to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As examePenaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
