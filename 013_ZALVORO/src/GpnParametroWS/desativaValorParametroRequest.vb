' Carries one valorParametroED for desativaValorParametro. The wrapped body is a
' desativaValorParametro element in the parametro namespace whose only child is arg0.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaValorParametroRequest
        
        ''' <summary>
        ''' The unqualified form writes arg0 with no namespace, unlike its wrapper; Order 0 puts it
        ''' first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given valorParametroED to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As valorParametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
