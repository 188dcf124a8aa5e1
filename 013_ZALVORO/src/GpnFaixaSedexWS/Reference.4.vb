' Defines the request bodies for two operations of the faixasedex web service, both built around a
' faixaSedexED. geraProximoNumeroSedex pairs it with a Boolean flag, and lista pairs it with a
' propriedadesLista. In each wrapper, arg0 is written before arg1.
Option Strict Off
Option Explicit On

Namespace GpnFaixaSedexWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="geraProximoNumeroSedex", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class geraProximoNumeroSedexRequest
        
        ''' <summary>
        ''' This element comes first because of Order 0 and carries no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As faixaSedexED
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so unlike the reference members, this element is always
        ''' written. After New() it holds False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both values as given. New(f, True) sends arg0 followed by arg1 set to true.
        ''' </summary>
        Public Sub New(ByVal arg0 As faixaSedexED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://faixasedex.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As faixaSedexED
        
        ''' <summary>
        ''' Order 1 puts the list properties after arg0. The element is omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://faixasedex.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields directly, with no validation.
        ''' </summary>
        Public Sub New(ByVal arg0 As faixaSedexED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
End Namespace
