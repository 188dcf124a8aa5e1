' Two-argument request for localizar. The body is a localizar wrapper element in the service
' namespace holding arg0, an oficioED, followed by arg1, a propriedadesLista.
Imports System.Xml.Serialization

Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="localizar", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class localizarRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED
        ''' <summary>
        ''' Order 1 places arg1 after arg0 in the wrapper; swapping the Order values would change
        ''' the element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets both body members in one call, matching their order in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As oficioED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
