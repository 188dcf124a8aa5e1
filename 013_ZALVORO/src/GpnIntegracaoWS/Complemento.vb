Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnIntegracaoWS
    
    ''' <summary>
    ''' Reply of alteraCumprimentoCondutorGravandoNulos. It has no body members: a successful call
    ''' yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutorGravandoNulosResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutorGravandoNulosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of alteraGravandoNulos. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraGravandoNulosResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraGravandoNulosResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaCumprimentoCondutor. The values travel as arg0 inside a
    ''' consultaCumprimentoCondutor wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCumprimentoCondutor", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaCumprimentoCondutor1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaProcessoIntegracao. The result arrives in a return element inside
    ''' consultaProcessoIntegracaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaProcessoIntegracaoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of incluiProcessoIntegracaoLista. It has no body members: a successful call yields nothing
    ''' to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoIntegracaoListaResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiProcessoIntegracaoListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for solicitaAtualizacaoBCA. The values travel as arg0 inside a
    ''' solicitaAtualizacaoBCA wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="solicitaAtualizacaoBCA", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class solicitaAtualizacaoBCA1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As Long)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
