' Request message for consultaListProcessosPorOficio, sent as a wrapped body: a
' consultaListProcessosPorOficio element in the service namespace around a single arg0 element
' that carries an oficioED.
Imports System.Xml.Serialization

Namespace GpnOficioWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaListProcessosPorOficio", WrapperNamespace:="http://oficio.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaListProcessosPorOficioRequest

        ''' <summary>
        ''' Order 0 makes arg0 the first and only body member; the unqualified form leaves the
        ''' element without a namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As oficioED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As oficioED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
