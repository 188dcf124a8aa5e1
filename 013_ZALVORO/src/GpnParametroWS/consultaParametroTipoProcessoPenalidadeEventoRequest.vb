' Request for consultaParametroTipoProcessoPenalidadeEvento, which takes a valorParametroED rather
' than a parametroED. The argument is sent as arg0 inside a wrapper element named after the
' operation, in the parametro namespace.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaParametroTipoProcessoPenalidadeEvento", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaParametroTipoProcessoPenalidadeEventoRequest
        
        ''' <summary>
        ''' With Order 0 and the unqualified form, arg0 is the only child and has no namespace of
        ''' its own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given argument as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
