' Wraps one valorParametroED as the argument of alteraValorParametro. The message body is an
' alteraValorParametro element in the parametro namespace containing arg0.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraValorParametroRequest
        
        ''' <summary>
        ''' The element form is unqualified, so arg0 carries no namespace while its wrapper does;
        ''' Order 0 puts it first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        ''' <summary>
        ''' Lets the serializer create an empty request when reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
