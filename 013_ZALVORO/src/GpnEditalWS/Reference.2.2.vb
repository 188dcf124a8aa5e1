' Defines the request message bodies for five operations of the edital web service. Each class is
' a WCF message contract: because IsWrapped is true, its public fields are written inside one
' wrapper element named by WrapperName and placed in WrapperNamespace. The list and search
' requests carry an editalED plus a propriedadesLista, and the cancel and detail requests carry
' only the editalED. The process request carries a processoPenalidadeED instead. Option Strict Off
' lets callers assign loosely typed values to these fields through implicit conversions.
Option Strict Off
Option Explicit On

Namespace GpnEditalWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaRequest
        
        ''' <summary>
        ''' Order 0 puts arg0 first inside the lista wrapper. Unqualified form writes this child
        ''' element with no namespace, so it is matched by its local name alone, even though the
        ''' wrapper itself is namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        ''' <summary>
        ''' arg1 follows arg0 because of Order 1. No IsNullable is set, so when arg1 is Nothing,
        ''' XmlSerializer leaves the element out instead of writing an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' The serializer needs this public parameterless constructor to create instances, so it
        ''' must remain even though it sets nothing and leaves both fields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored exactly as passed, with no checks. For example, New(e,
        ''' Nothing) gives a body that holds only the arg0 element.
        ''' </summary>
        Public Sub New(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class pesquisaEditalRequest
        
        ''' <summary>
        ''' The fields are the same as in listaRequest. Only the pesquisaEdital wrapper name tells
        ''' the two operations apart, so swapping the classes sends the same data to the other
        ''' operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As editalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class cancelaEditalRequest
        
        ''' <summary>
        ''' This request has a single body member, so the cancelaEdital wrapper holds arg0 and
        ''' nothing else.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDetalhesEdital", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaDetalhesEditalRequest
        
        ''' <summary>
        ''' The body matches the cancel request. Only the consultaDetalhesEdital wrapper name
        ''' selects this operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaEditaisDoProcesso", WrapperNamespace:="http://edital.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaEditaisDoProcessoRequest
        
        ''' <summary>
        ''' Unlike the other requests in this file, the Order 0 element here is typed
        ''' processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
