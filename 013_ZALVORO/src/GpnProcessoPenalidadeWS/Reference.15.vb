' Defines the XML message types for the penalty process web service. Request wrappers carry a
' processoPenalidadeED in arg0, and response wrappers carry the result in a property named return.
' The result structures are tipoCumprimentoPenaED and acaoBotaoEmissaoED. XmlSerializer reads and
' writes each type through its public properties: Order fixes the sequence of child elements, and
' Form Unqualified writes those children with no namespace while the type itself sits in the
' service namespace. Each Boolean element has a companion XmlIgnore'd Specified flag that decides
' whether it is written. Every setter stores the value and then raises PropertyChanged, so
' listeners see each assignment.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoCumprimentoPenaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session data sent with the result. When it is Nothing, XmlSerializer leaves the
        ''' dadosSessao element out instead of writing an empty one, because the element is not
        ''' marked nillable.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' Boolean is a value type and has no Nothing state, so preveExamesFieldSpecified is the
        ''' only way to tell an absent element from one holding False.
        ''' </summary>
        Private preveExamesField As Boolean
        
        ''' <summary>
        ''' Read and written by XmlSerializer through the preveExamesSpecified property, using its
        ''' name-based Specified convention.
        ''' </summary>
        Private preveExamesFieldSpecified As Boolean
        
        Private preveRecolhimentoCNHField As Boolean
        
        Private preveRecolhimentoCNHFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 places this element first. Once one member of a type carries an Order, every
        ''' serialized member of that type must carry one, so a new property needs an Order value
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this alone does not cause it to be sent. For example, preveExames = True with
        ''' preveExamesSpecified still False writes no preveExames element, and the other side sees
        ''' the default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property preveExames() As Boolean
            Get
                Return Me.preveExamesField
            End Get
            Set
                Me.preveExamesField = value
                Me.RaisePropertyChanged("preveExames")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes preveExames only while this is True, and sets it to True while
        ''' reading when the element is present. After reading a message without the element, both
        ''' this flag and preveExames are False, so check this flag before trusting a False value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preveExamesSpecified() As Boolean
            Get
                Return Me.preveExamesFieldSpecified
            End Get
            Set
                Me.preveExamesFieldSpecified = value
                Me.RaisePropertyChanged("preveExamesSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property preveRecolhimentoCNH() As Boolean
            Get
                Return Me.preveRecolhimentoCNHField
            End Get
            Set
                Me.preveRecolhimentoCNHField = value
                Me.RaisePropertyChanged("preveRecolhimentoCNH")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with preveRecolhimentoCNH in the same way as preveExamesSpecified. It must be set
        ''' to True by the caller before serializing, or the value is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preveRecolhimentoCNHSpecified() As Boolean
            Get
                Return Me.preveRecolhimentoCNHFieldSpecified
            End Get
            Set
                Me.preveRecolhimentoCNHFieldSpecified = value
                Me.RaisePropertyChanged("preveRecolhimentoCNHSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each type here because every class implements
        ''' INotifyPropertyChanged on its own, with no shared base other than Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed in must match the property name exactly, so renaming a property means
        ''' also changing its literal in the setter, or listeners filtering by name stop seeing the
        ''' change. Setters call this on every assignment, even when the new value equals the old
        ''' one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects created only for
            ' serialization pay little for the notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class obtemTipoCumprimentoPenaImposicaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the payload of the obtemTipoCumprimentoPenaImposicao reply. It stays Nothing if
        ''' the reply has no return element.
        ''' </summary>
        Private returnField As tipoCumprimentoPenaED
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return so the element can be named return,
        ''' matching the XML. The notification at the setter uses the plain text return without
        ''' brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoCumprimentoPenaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name passed is return, not [return], because brackets are only Visual Basic
                ' syntax and are not part of the property name seen by listeners.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class obtemTipoCumprimentoPenaImposicao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single argument of the obtemTipoCumprimentoPenaImposicao request. The arg0 name and
        ''' Order 0 decide the XML element name and position, so changing either changes the message
        ''' sent.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        ''' <summary>
        ''' The same processoPenalidadeED type is the argument for
        ''' obtemTipoCumprimentoPenaImposicao, obtemStatusSituacaoProcesso and habilitaBotaoEmissao,
        ''' so one populated instance can be reused across these requests.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class obtemStatusSituacaoProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the other responses, this reply carries a plain String rather than a structure. A
        ''' missing element leaves it Nothing, which is distinct from an empty string that the
        ''' serializer reads from an empty element.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' String is a reference type, so it needs no Specified companion: Nothing already means
        ''' the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class obtemStatusSituacaoProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument for obtemStatusSituacaoProcesso. Its shape is identical to arg0 in
        ''' obtemTipoCumprimentoPenaImposicao, but the wrapper type, and so the XML root element
        ''' name, differs.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class acaoBotaoEmissaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The flags in this class come in value and Specified pairs, and each pair is serialized
        ''' independently. A reply may set any subset of them, so each one needs its own Specified
        ''' check.
        ''' </summary>
        Private cancelaSegundaViaImposicaoField As Boolean
        
        ''' <summary>
        ''' False by default, so a newly created acaoBotaoEmissaoED serializes with none of its
        ''' Boolean elements, only dadosSessao if that is set.
        ''' </summary>
        Private cancelaSegundaViaImposicaoFieldSpecified As Boolean
        
        Private cancelaSegundaViaInstauracaoField As Boolean
        
        Private cancelaSegundaViaInstauracaoFieldSpecified As Boolean
        
        Private cancelaSegundaViaRecCETRANField As Boolean
        
        Private cancelaSegundaViaRecCETRANFieldSpecified As Boolean
        
        Private cancelaSegundaViaRecJARIField As Boolean
        
        Private cancelaSegundaViaRecJARIFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only reference-typed member of this class, and so the only one with no Specified
        ''' companion.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private executaEmissaoField As Boolean
        
        Private executaEmissaoFieldSpecified As Boolean
        
        Private executaSegundaViaImposicaoField As Boolean
        
        Private executaSegundaViaImposicaoFieldSpecified As Boolean
        
        Private executaSegundaViaInstauracaoField As Boolean
        
        Private executaSegundaViaInstauracaoFieldSpecified As Boolean
        
        Private executaSegundaViaRecCETRANField As Boolean
        
        Private executaSegundaViaRecCETRANFieldSpecified As Boolean
        
        Private executaSegundaViaRecJARIField As Boolean
        
        Private executaSegundaViaRecJARIFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 9 run through the members in alphabetical order of their names, with
        ''' dadosSessao at 4. The serializer writes elements in ascending Order, so inserting a
        ''' member means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cancelaSegundaViaImposicao() As Boolean
            Get
                Return Me.cancelaSegundaViaImposicaoField
            End Get
            Set
                Me.cancelaSegundaViaImposicaoField = value
                Me.RaisePropertyChanged("cancelaSegundaViaImposicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Read as True after deserializing only when the cancelaSegundaViaImposicao element was
        ''' present in the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaImposicaoSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaImposicaoFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaImposicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cancelaSegundaViaInstauracao() As Boolean
            Get
                Return Me.cancelaSegundaViaInstauracaoField
            End Get
            Set
                Me.cancelaSegundaViaInstauracaoField = value
                Me.RaisePropertyChanged("cancelaSegundaViaInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaInstauracaoSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaInstauracaoFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaInstauracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cancelaSegundaViaRecCETRAN() As Boolean
            Get
                Return Me.cancelaSegundaViaRecCETRANField
            End Get
            Set
                Me.cancelaSegundaViaRecCETRANField = value
                Me.RaisePropertyChanged("cancelaSegundaViaRecCETRAN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaRecCETRANSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaRecCETRANFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaRecCETRANFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaRecCETRANSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cancelaSegundaViaRecJARI() As Boolean
            Get
                Return Me.cancelaSegundaViaRecJARIField
            End Get
            Set
                Me.cancelaSegundaViaRecJARIField = value
                Me.RaisePropertyChanged("cancelaSegundaViaRecJARI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaRecJARISpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaRecJARIFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaRecJARIFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaRecJARISpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 puts dadosSessao between the cancela and executa groups in the written XML, not
        ''' at the start as in tipoCumprimentoPenaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every flag here, a True value travels only when executaEmissaoSpecified is also
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property executaEmissao() As Boolean
            Get
                Return Me.executaEmissaoField
            End Get
            Set
                Me.executaEmissaoField = value
                Me.RaisePropertyChanged("executaEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaEmissaoSpecified() As Boolean
            Get
                Return Me.executaEmissaoFieldSpecified
            End Get
            Set
                Me.executaEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("executaEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property executaSegundaViaImposicao() As Boolean
            Get
                Return Me.executaSegundaViaImposicaoField
            End Get
            Set
                Me.executaSegundaViaImposicaoField = value
                Me.RaisePropertyChanged("executaSegundaViaImposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaImposicaoSpecified() As Boolean
            Get
                Return Me.executaSegundaViaImposicaoFieldSpecified
            End Get
            Set
                Me.executaSegundaViaImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaImposicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property executaSegundaViaInstauracao() As Boolean
            Get
                Return Me.executaSegundaViaInstauracaoField
            End Get
            Set
                Me.executaSegundaViaInstauracaoField = value
                Me.RaisePropertyChanged("executaSegundaViaInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaInstauracaoSpecified() As Boolean
            Get
                Return Me.executaSegundaViaInstauracaoFieldSpecified
            End Get
            Set
                Me.executaSegundaViaInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaInstauracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property executaSegundaViaRecCETRAN() As Boolean
            Get
                Return Me.executaSegundaViaRecCETRANField
            End Get
            Set
                Me.executaSegundaViaRecCETRANField = value
                Me.RaisePropertyChanged("executaSegundaViaRecCETRAN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaRecCETRANSpecified() As Boolean
            Get
                Return Me.executaSegundaViaRecCETRANFieldSpecified
            End Get
            Set
                Me.executaSegundaViaRecCETRANFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaRecCETRANSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property executaSegundaViaRecJARI() As Boolean
            Get
                Return Me.executaSegundaViaRecJARIField
            End Get
            Set
                Me.executaSegundaViaRecJARIField = value
                Me.RaisePropertyChanged("executaSegundaViaRecJARI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaRecJARISpecified() As Boolean
            Get
                Return Me.executaSegundaViaRecJARIFieldSpecified
            End Get
            Set
                Me.executaSegundaViaRecJARIFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaRecJARISpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event and raise pattern as the other types. Subscribers get one notification per
        ''' setter call, so setting a value and then its Specified flag produces two events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for members they add, using the
        ''' same name-matching rule.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class habilitaBotaoEmissaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of habilitaBotaoEmissao. Nothing here means the reply had no return element, and
        ''' a caller that reads its flags must check for Nothing first.
        ''' </summary>
        Private returnField As acaoBotaoEmissaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As acaoBotaoEmissaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class habilitaBotaoEmissao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Argument of the habilitaBotaoEmissao request, a processoPenalidadeED written at Order 0
        ''' as an unqualified arg0 element.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class executaEmissaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply payload of the executaEmissao operation, held as a pdfED structure. It stays
        ''' Nothing when the reply has no return element.
        ''' </summary>
        Private returnField As pdfED
        
        ''' <summary>
        ''' Same bracketed return pattern as the other responses: the XML element is return, and the
        ''' notification name is the unbracketed text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each response and request type carries its own copy of this helper, so a change to how
        ''' notifications are raised has to be repeated in every class of the namespace.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
