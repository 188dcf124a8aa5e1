' Defines the request bodies for two operations of the encerramentoprocessopenalidade service,
' both built around an encerramentoProcessoPenalidadeED. The lista request adds a
' propriedadesLista as a second member. In each wrapper, arg0 comes before arg1.
Option Strict Off
Option Explicit On

Namespace GpnEncerramentoProcessoPenalidadeWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAtivoPorProcessoPenalidade", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaAtivoPorProcessoPenalidadeRequest
        
        ''' <summary>
        ''' This is the single Order 0 member. Its element is written without a namespace inside the
        ''' namespaced wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As encerramentoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaRequest
        
        ''' <summary>
        ''' Other namespaces here also declare a class named listaRequest. On the wire, this one
        ''' differs from them only by its wrapper namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' Order 1 places this element after arg0. It is omitted if left Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields directly, without null checks.
        ''' </summary>
        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
