Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnVaraWS
    
    ''' <summary>
    ''' Request message for altera. The values travel as arg0 inside a altera wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of alteraAutoridadeOrgao. The result arrives in a return element inside
    ''' alteraAutoridadeOrgaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraAutoridadeOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraAutoridadeOrgaoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As autoridadeOrgaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaAutoridadeOrgao. The values travel as arg0 inside a
    ''' consultaAutoridadeOrgao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAutoridadeOrgao1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaSimples. The result arrives in a return element inside consultaSimplesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As varaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of incluiSetorRespOrgao. The result arrives in a return element inside
    ''' incluiSetorRespOrgaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiSetorRespOrgaoResponse", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiSetorRespOrgaoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As setorRespOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As setorRespOrgaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
