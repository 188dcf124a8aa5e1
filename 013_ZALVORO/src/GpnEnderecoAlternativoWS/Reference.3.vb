Option Strict Off
Option Explicit On

Namespace GpnEnderecoAlternativoWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaRequest
        
        ''' <summary>
        ''' consulta, consultaEnderecoCodIndiv, inclui, altera and desativa each send one
        ''' enderecoAlternativoED. The wrapper name is the only thing that selects the operation, so
        ''' a copied class with an unchanged WrapperName sends the call to the wrong operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' With this constructor arg0 starts as Nothing, so the enderecoAlternativoED for consulta
        ''' must be assigned before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record in arg0 without validation, and it becomes the only child
        ''' element of the consulta wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEnderecoCodIndiv", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class consultaEnderecoCodIndivRequest
        
        ''' <summary>
        ''' The wrapper name keeps CodIndiv exactly as written, because it is matched literally.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' Creates an empty request whose arg0 is Nothing until a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same enderecoAlternativoED type as consultaRequest, so an object built for one
        ''' query can be passed unchanged to the other.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class incluiRequest
        
        ''' <summary>
        ''' Order 0 together with the Unqualified form makes arg0 the first child of the inclui
        ''' wrapper, and its element name is not qualified by the wrapper namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so the record to include has to be set on the public field
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the reference into arg0 as is, with no check, so Nothing passes through.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaRequest
        
        ''' <summary>
        ''' lista and listaEnderecos have identical members and differ only in their wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' Order 1 makes propriedadesLista the second child element. Changing it reorders the
        ''' elements on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Both arg0 and arg1 start as Nothing, and each must be assigned separately if the lista
        ''' call needs them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There is no validation here, so either argument may be Nothing and is stored unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED, ByVal arg1 As propriedadesLista)
            ' The base constructor runs first, and then the arguments are stored in parameter
            ' order, arg0 followed by arg1.
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaEnderecos", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaEnderecosRequest
        
        ''' <summary>
        ''' This field has the same layout as in listaRequest, with the address record at order 0
        ''' ahead of the list properties.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' propriedadesLista is the second child of the listaEnderecos wrapper, and the two Order
        ''' values must stay distinct to keep that fixed sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Starts with both body members as Nothing, just like the parameterless listaRequest
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map by position onto arg0 and arg1, and neither is checked, so either may
        ''' be Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class alteraRequest
        
        ''' <summary>
        ''' This is the only body member of altera, and it carries the whole address record with the
        ''' changes to apply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing, so it has to be set before
        ''' sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the record as given without validation, so the contents of the object are what is
        ''' sent under altera.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://enderecoalternativo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class desativaRequest
        
        ''' <summary>
        ''' desativa takes the whole address record rather than a separate key argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://enderecoalternativo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As enderecoAlternativoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so the record to deactivate must be set on the field before the
        ''' call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the record directly to arg0 with no check, in the same way as the other
        ''' single-argument requests in this namespace.
        ''' </summary>
        Public Sub New(ByVal arg0 As enderecoAlternativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
