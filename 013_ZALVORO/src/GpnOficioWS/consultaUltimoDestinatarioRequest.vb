' Packs one oficioED into the consultaUltimoDestinatario request. The message body is a wrapper
' element of that name in the service namespace, with arg0 as its only child.
Imports System.Xml.Serialization

Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaUltimoDestinatario", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaUltimoDestinatarioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's oficioED to arg0, the single field that goes into the message body.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
