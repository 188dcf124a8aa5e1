Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace TelvaDor
    
    ''' <summary>
    ''' Request message for consultaProfis. The values travel as arg0 inside a consultaProfis wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProfis", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaProfisRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaProfis. The result arrives in a return element inside listaProfisResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProfisResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profisPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaProfisVinc. The values travel as arg0 inside a listaProfisVinc wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisVinc", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProfisVincRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As profisPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaProfisVinc. The result arrives in a return element inside listaProfisVincResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfisVincResponse", WrapperNamespace:="http://profissional.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProfisVincResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://profissional.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As profisPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As profisPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
