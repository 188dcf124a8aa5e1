' Defines the request bodies for seven operations of the etapa web service. Four of them (altera,
' consultaSimples, desativa, inclui) carry one etapaED, and lista adds a propriedadesLista. The
' process lookups listaEtapasProcesso and consultaEtapaAtual carry a processoPenalidadeED instead.
' Every class wraps its fields in an element named after the operation, in the etapa namespace, so
' the wrapper name decides which operation a body reaches.
Option Strict Off
Option Explicit On

Namespace GpnEtapaWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class alteraRequest
        
        ''' <summary>
        ''' The only body member, written unqualified at Order 0 inside the altera wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        ''' <summary>
        ''' The serializer needs this public parameterless constructor, so it must stay even though
        ''' it does nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the etapaED reference without checks. A Nothing argument produces an altera
        ''' wrapper with no child element.
        ''' </summary>
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' The layout matches alteraRequest. Only the consultaSimples wrapper name differs, so
        ''' choosing the wrong class silently calls the wrong operation with the same data.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class desativaRequest
        
        ''' <summary>
        ''' The same etapaED body again, under the desativa wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class incluiRequest
        
        ''' <summary>
        ''' Also identical in shape to the other single-etapaED requests. The inclui wrapper name is
        ''' what distinguishes it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaRequest
        
        ''' <summary>
        ''' arg0 is written first because of Order 0. Its element carries no namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        ''' <summary>
        ''' With Order 1, the list properties follow arg0. If arg1 is Nothing, its element is
        ''' dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given. New(e, Nothing) sends a lista body that contains only
        ''' arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As etapaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaEtapasProcesso", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaEtapasProcessoRequest
        
        ''' <summary>
        ''' Unlike the etapaED requests above, this body holds a processoPenalidadeED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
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
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEtapaAtual", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaEtapaAtualRequest
        
        ''' <summary>
        ''' It shares its body type with listaEtapasProcessoRequest. Only the consultaEtapaAtual
        ''' wrapper name sets it apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument directly and performs no validation.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
