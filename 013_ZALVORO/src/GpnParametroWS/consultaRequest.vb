' Request message for consulta: a parametroED carried as arg0 inside a consulta wrapper element in
' the parametro namespace.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        ''' <summary>
        ''' The unqualified form keeps arg0 out of the namespace; Order 0 makes it the first and
        ''' only member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        ''' <summary>
        ''' Needed by the serializer to create the message when reading one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
