' Defines the request bodies for four operations of the email web service, each wrapping one arg0
' field in an element named after its operation. Three of them take the same emailPesqED and
' differ only in their wrapper name, which alone decides which operation a message reaches.
Option Strict Off
Option Explicit On

Namespace GpnEmailWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmail", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class enviarEmailRequest
        
        ''' <summary>
        ''' This is the only body member. With Unqualified form its element has no namespace, while
        ''' the enviarEmail wrapper uses the email service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailED
        
        ''' <summary>
        ''' Kept public and empty so the serializer can construct the object. arg0 starts as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given emailED as is, without validation. Passing Nothing yields an empty
        ''' enviarEmail wrapper, because XmlSerializer omits null elements when IsNullable is not
        ''' set.
        ''' </summary>
        Public Sub New(ByVal arg0 As emailED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="enviarEmailPorTipo", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class enviarEmailPorTipoRequest
        
        ''' <summary>
        ''' The body is the same type as in the carregarEmail and consultaEmailCredenciadoKGID200
        ''' requests. Moving a value between these three classes changes only the wrapper element
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As emailPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="carregarEmail", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class carregarEmailRequest
        
        ''' <summary>
        ''' The wrapper name carregarEmail is the only difference from the other emailPesqED
        ''' requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As emailPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEmailCredenciadoKGID200", WrapperNamespace:="http://email.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaEmailCredenciadoKGID200Request
        
        ''' <summary>
        ''' The wrapper name must match the operation name exactly, including the KGID200 suffix, or
        ''' the message will not map to that operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://email.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As emailPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As emailPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
