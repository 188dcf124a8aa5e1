' Two-argument request for lista in the parametro service. The body is a lista wrapper element in
' the parametro namespace holding arg0, a parametroED, and then arg1, a propriedadesLista.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        ''' <summary>
        ''' Order 1 puts arg1 after arg0 in the wrapper; both are unqualified, so neither carries a
        ''' namespace of its own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both members at once, in the order they are written to the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As parametroED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
