' Carries an oficioED as the only argument of the prepara operation, serialized as a prepara
' wrapper element in the service namespace that contains arg0.
Imports System.Xml.Serialization

Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="prepara", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class preparaRequest
        
        ''' <summary>
        ''' Order 0 and the unqualified form make arg0 the first child, with no namespace of its
        ''' own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
