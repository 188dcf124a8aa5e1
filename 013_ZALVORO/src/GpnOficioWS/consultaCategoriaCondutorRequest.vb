' Holds the request for the consultaCategoriaCondutor operation. Serialization wraps the message
' in a consultaCategoriaCondutor element whose one child, arg0, is an oficioED.
Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCategoriaCondutor", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCategoriaCondutorRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the object when reading a
        ''' message, leaving arg0 at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
