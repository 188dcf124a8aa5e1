' Wraps one valorParametroED as arg0 of the incluiValorParametro operation, inside a wrapper
' element of that name in the parametro namespace.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiValorParametroRequest
        
        ''' <summary>
        ''' The unqualified form leaves arg0 without a namespace; Order 0 makes it the first body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's valorParametroED in arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
