' Request message for altera in the parametro service. It is a wrapped body whose altera element,
' in the parametro namespace, holds one parametroED as arg0.
Imports System.Xml.Serialization

Namespace GpnParametroWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://parametro.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        ''' <summary>
        ''' The unqualified form writes arg0 without a namespace; Order 0 makes it the only body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://parametro.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As parametroED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given parametroED to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As parametroED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
