' Two-argument request for consultaPenaDefaultPorTipoProcessoPenalidade: a
' tipoProcessoPenalidadeED as arg0, followed by a categoriaEnum as arg1. Both sit inside a wrapper
' element named after the operation, in the penacnh namespace.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultPorTipoProcessoPenalidade", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultPorTipoProcessoPenalidadeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0; both children are unqualified, so neither carries its
        ''' own namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As categoriaEnum
        
        ''' <summary>
        ''' Lets the serializer create the request before it fills in the members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members in one call, matching their order in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1 As categoriaEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
