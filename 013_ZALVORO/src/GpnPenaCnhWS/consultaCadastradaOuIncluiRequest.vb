' Request message for consultaCadastradaOuInclui in the penacnh service: a penaCnhED sent as arg0
' inside a wrapper element of that name in the penacnh namespace.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCadastradaOuInclui", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCadastradaOuIncluiRequest
        
        ''' <summary>
        ''' The unqualified form writes arg0 with no namespace; Order 0 makes it the only body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given penaCnhED as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
