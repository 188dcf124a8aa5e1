' Request message for enviarEmail. Unlike the oficioED requests beside it, its one body member,
' arg0, carries an emailED inside an enviarEmail wrapper element in the service namespace.
Imports System.Xml.Serialization

Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmail", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class enviarEmailRequest

        ''' <summary>
        ''' Written first at Order 0 and unqualified, so arg0 has no namespace of its own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As emailED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
