' Request for listaValorParametro with two arguments: a valorParametroED as arg0 and a
' propriedadesLista as arg1. They are written in that order inside a listaValorParametro wrapper
' element in the parametro namespace.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValorParametro", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaValorParametroRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As valorParametroED
        
        ''' <summary>
        ''' Order 1 keeps arg1 second; changing the Order values would reorder the elements the
        ''' service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members in one call, arg0 first and then arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As valorParametroED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
