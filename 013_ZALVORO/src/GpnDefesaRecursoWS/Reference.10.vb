' Declares the message shapes for a SOAP service in the namespace set by the attributes. Request
' classes carry a defesaRecursoED, an instrucaoAutomaticaED array or a propriedadesLista as
' arg0/arg1. Reply classes carry a [return] value, or have no members when the reply is empty.
' Each MessageContract class is wrapped, so WCF writes its body members as unqualified child
' elements, in their Order, inside an element named by WrapperName. The two XmlType classes are
' serializable data types that raise PropertyChanged when set, and no class holds logic beyond
' constructors that copy arguments into public fields.
Option Strict On
Option Explicit On


Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' XmlSerializer maps this class to an XML type in the service namespace. It has no data
    ''' members, so an instance serializes to an element with no children, and only the
    ''' PropertyChanged plumbing is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class validaSePodeJulgarEmLoteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. No property exists here, so only a derived
        ''' class calling RaisePropertyChanged would ever raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can notify. RaiseEvent does nothing when no handler is attached,
        ''' so no Nothing check is needed before raising.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data type with one element, arg0. XmlSerializer reads and writes it through the public arg0
    ''' property, not the private field, so the property setter also runs while incoming XML is
    ''' deserialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class validaSePodeJulgarEmLote
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Assigning it directly skips the PropertyChanged notification, so
        ''' code that needs listeners informed must go through the property.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The unqualified form writes arg0 without the service namespace prefix, and Order 0 fixes
        ''' its position. Once any member uses Order, XmlSerializer requires Order on every
        ''' serialized member, so an added element needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' There is no equality check, so assigning the same reference again still raises
                ' PropertyChanged for arg0.
                Me.arg0Field = value
                ' The literal must match the property name exactly, because listeners match on
                ' this string. Renaming the property requires changing this text as well.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call and passes Me as sender, so a
        ''' listener can tell which instance changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body wrapped in a validaSePodeJulgarEmLote element in the service namespace, with
    ''' arg0 inside it. The element name comes from WrapperName, not from the class name, so
    ''' renaming this class leaves the XML unchanged, while editing WrapperName changes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaSePodeJulgarEmLote", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaSePodeJulgarEmLote1
        
        ''' <summary>
        ''' The body-member namespace, the unqualified XmlElement form and Order 0 together decide
        ''' how arg0 appears inside the wrapper: as the first child, without a namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        ''' <summary>
        ''' Parameterless constructor the serializer uses to create the message before filling arg0
        ''' from incoming XML. arg0 stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given, with no checks, so Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper with no body members. The reply is an empty validaSePodeJulgarEmLoteResponse
    ''' element, so the caller gets no value back, only the completion of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaSePodeJulgarEmLoteResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaSePodeJulgarEmLoteResponse1
        
        ''' <summary>
        ''' This is the only constructor, and the serializer needs it to create the empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as listaInfracaoGPD, carrying one defesaRecursoED. By wrapper name it pairs
    ''' with listaInfracaoGPDResponse, whose reply is an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInfracaoGPD", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInfracaoGPD1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the argument into the public field unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying zero or more infracaoDefesaGpdED items in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInfracaoGPDResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInfracaoGPDResponse
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each item becomes its own return element directly
        ''' inside the wrapper, with no enclosing list element. Two items, for example, produce two
        ''' sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As infracaoDefesaGpdED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy, so later changes to that array's
        ''' items show through this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As infracaoDefesaGpdED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as incluiDataLimiteRecurso1Instancia. Like the other single-argument
    ''' requests, it sends one defesaRecursoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiDataLimiteRecurso1Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiDataLimiteRecurso1Instancia1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose single body member is a defesaRecursoED named return, so this operation hands an
    ''' object back instead of an empty reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiDataLimiteRecurso1InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiDataLimiteRecurso1InstanciaResponse1
        
        ''' <summary>
        ''' The attributes are listed in a different order here than in most classes, but that has
        ''' no effect: Order 0 and the unqualified form decide where return goes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' return is bracketed because Return is a Visual Basic keyword. The XML element is still
        ''' named return.
        ''' </summary>
        Public Sub New(ByVal [return] As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper carrying one defesaRecursoED as return. The wrapper element name ends in
    ''' Response, which tells it apart from request wrappers in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCondicoesParaAlterarCancelarJulgamentoResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCondicoesParaAlterarCancelarJulgamentoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as consultaDefesaPrincipalComProtocoloGPD, carrying one defesaRecursoED in
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDefesaPrincipalComProtocoloGPD", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDefesaPrincipalComProtocoloGPD1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument to the public field, so both constructors leave the object in the
        ''' same state apart from arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the consultaDefesaPrincipalComProtocoloGPD wrapper, holding a single
    ''' defesaRecursoED, or Nothing if none was set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDefesaPrincipalComProtocoloGPDResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDefesaPrincipalComProtocoloGPDResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as alteraDataLimiteRecurso2Instancia, carrying one defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteRecurso2Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteRecurso2Instancia1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper: only the wrapper element is exchanged, and no value comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteRecurso2InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteRecurso2InstanciaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose payload is an array rather than a single defesaRecursoED. The explicit name
    ''' arg0 on XmlElement emits each item as a repeated arg0 element directly inside the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaQuadroProcessos", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaQuadroProcessos
        
        ''' <summary>
        ''' Three items, for example, produce three sibling arg0 elements with no container element,
        ''' and the receiver gathers them back into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0() As instrucaoAutomaticaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal arg0() As instrucaoAutomaticaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose element type matches the request array, so items sent in arg0 and items returned
    ''' in return have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaQuadroProcessosResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaQuadroProcessosResponse
        
        ''' <summary>
        ''' Flattened like the request: each returned item appears as its own return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As instrucaoAutomaticaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As instrucaoAutomaticaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as cancelaDefesa2Instancia, carrying one defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaDefesa2Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaDefesa2Instancia1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for cancelaDefesa2Instancia, with no body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaDefesa2InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaDefesa2InstanciaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as alteraDataLimiteDefesa, carrying one defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteDefesa", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteDefesa1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraDataLimiteDefesa: the caller receives only the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDataLimiteDefesaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDataLimiteDefesaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as consultaDataLimiteRecurso1Instancia, carrying one defesaRecursoED in
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDataLimiteRecurso1Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDataLimiteRecurso1Instancia1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as validaCondicoesParaAlterarCancelarJulgamentoRevelia, carrying one
    ''' defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCondicoesParaAlterarCancelarJulgamentoRevelia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCondicoesParaAlterarCancelarJulgamentoRevelia1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as cancelaDefesa1Instancia, carrying one defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaDefesa1Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaDefesa1Instancia1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for cancelaDefesa1Instancia.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaDefesa1InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaDefesa1InstanciaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request here with two body members. The defesaRecursoED goes in arg0 and a
    ''' propriedadesLista goes in arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDefesaRecurso", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDefesaRecurso1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the wrapper, so swapping the Order values changes
        ''' the element order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored unchecked, and either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As defesaRecursoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply returning zero or more defesaRecursoED items as flattened sibling return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDefesaRecursoResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDefesaRecursoResponse
        
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as the reply payload.
        ''' </summary>
        Public Sub New(ByVal [return]() As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as consulta, carrying one defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta, holding one defesaRecursoED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As defesaRecursoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply returning instrucaoAutomaticaED items as repeated return elements, the same item type
    ''' listaQuadroProcessosResponse uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRequerimentosGuiaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequerimentosGuiaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As instrucaoAutomaticaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As instrucaoAutomaticaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as consultaCodProcessoPenalidadeRecurso2Instancia, carrying one
    ''' defesaRecursoED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCodProcessoPenalidadeRecurso2Instancia", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCodProcessoPenalidadeRecurso2Instancia1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As defesaRecursoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As defesaRecursoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The only reply here whose value is a primitive rather than a data type or array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCodProcessoPenalidadeRecurso2InstanciaResponse", WrapperNamespace:="http://defesarecurso.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCodProcessoPenalidadeRecurso2InstanciaResponse1
        
        ''' <summary>
        ''' Long is a value type, so the parameterless constructor leaves return at 0 rather than
        ''' Nothing. A value of 0 cannot be told apart from an unset field by reading this member
        ''' alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Long into the field. Widening from Integer is implicit, but Option Strict
        ''' rejects passing a Double or Decimal without an explicit conversion.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
