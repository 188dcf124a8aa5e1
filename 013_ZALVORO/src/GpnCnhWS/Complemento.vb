Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnCnhWS
    
    ''' <summary>
    ''' Request message for cancelaRecolhimentoCnhHAB. The values travel as arg0 inside a
    ''' cancelaRecolhimentoCnhHAB wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoCnhHAB", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoCnhHAB1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhCobolED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhCobolED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of cancelaRecolhimentoCnh. It has no body members: a successful call yields nothing to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaRecolhimentoCnhResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaRecolhimentoCnhResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for recolheCnh. The values travel as arg0 inside a recolheCnh wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCnh", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCnh1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of recolheCnh. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCnhResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCnhResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of substituiRecolhimentoCnh. It has no body members: a successful call yields nothing to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimentoCnhResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimentoCnhResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of substituiRecolhimento. It has no body members: a successful call yields nothing to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiRecolhimentoResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiRecolhimentoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of verificarDevolucoesPendentes. It has no body members: a successful call yields nothing
    ''' to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificarDevolucoesPendentesResponse", WrapperNamespace:="http://cnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificarDevolucoesPendentesResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
