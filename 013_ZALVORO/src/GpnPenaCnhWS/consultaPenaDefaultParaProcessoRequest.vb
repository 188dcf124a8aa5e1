' Request for consultaPenaDefaultParaProcesso, which takes a processoPenalidadeED. The argument
' travels as arg0 inside a wrapper element named after the operation, in the penacnh namespace.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultParaProcesso", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultParaProcessoRequest
        
        ''' <summary>
        ''' The unqualified form writes arg0 without a namespace; Order 0 makes it the first body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given processoPenalidadeED in arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
