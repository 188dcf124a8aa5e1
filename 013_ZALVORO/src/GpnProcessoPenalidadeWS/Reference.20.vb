' Declares the XML message types that a web-service client exchanges with the endpoint in the
' namespace each XmlTypeAttribute names. Each class is either a request shape, whose argN
' properties become child elements, or a Response shape, whose single [return] property carries
' the reply. Some carry nothing at all. XmlSerializer turns these objects into XML and back, using
' each member's Order and Unqualified form to lay out the child elements. Every class also
' implements INotifyPropertyChanged the same way: each setter stores the value in its backing
' field and then raises PropertyChanged with the property's own name as a literal string.
Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Reply shape holding a single andamentoProcessoED under an element named return, written
    ''' without a namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class excluiAndamentoEventoManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for [return]; it stays Nothing until a setter or the deserializer assigns
        ''' it, and a Nothing value is not written as an element.
        ''' </summary>
        Private returnField As andamentoProcessoED
        
        ''' <summary>
        ''' Order:=0 puts this first among the child elements; Unqualified means the element itself
        ''' carries no namespace, even though the type is bound to the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As andamentoProcessoED
            Get
                ' Returns the stored reference directly, so callers that mutate the returned
                ' object change this message's content without raising PropertyChanged here.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised after the assignment so handlers that read [return] see the new value; it
                ' fires on every set, even when the same reference is assigned again.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here; with none attached, RaiseEvent in RaisePropertyChanged does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class; the name passed must match the property name
        ''' exactly, because binding code matches on that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always this instance, so one handler can serve several message objects and
            ' tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request shape with one andamentoProcessoED argument, serialized as an arg0 child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class excluiAndamentoEventoManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Uses the literal "arg0", so renaming the property without changing this string
                ' would leave bindings listening for a name that no longer exists.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request shape whose single arg0 is a processoPenalidadeED rather than an andamentoProcessoED
    ''' as in the neighbouring requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class consultaSePossuiProcessoAtivoNoGpn
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Same store-then-notify order as every other setter in this namespace.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply shape whose [return] is a tipoDefesaRecursoEnum, paired with a returnSpecified flag
    ''' that decides whether the element appears in the XML at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class carregaTipoDefesaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the reply value; it is only meaningful when returnFieldSpecified is True.
        ''' </summary>
        Private returnField As tipoDefesaRecursoEnum
        
        ''' <summary>
        ''' Starts False, so a freshly constructed reply writes no return element until
        ''' returnSpecified is set.
        ''' </summary>
        Private returnFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting this property does not touch returnSpecified; a caller building the message must
        ''' set both, or the value is silently left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoDefesaRecursoEnum
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notifies only for "return"; listeners that care about presence must also watch
                ' "returnSpecified".
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer recognizes the name
        ''' pattern memberSpecified, writes return only when it is True, and sets it to True when a
        ''' return element is read. For example, after deserializing a body with no return element,
        ''' [return] keeps its default and this reads False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                Return Me.returnFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored value in place, so turning it back on
                ' re-emits whatever [return] held before.
                Me.returnFieldSpecified = value
                Me.RaisePropertyChanged("returnSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries three ordered elements: a sessionED, a nomeCampo string and a valor string. It is
    ''' used as the value half of each dadosServicoEDEntry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class campoDadosServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private nomeCampoField As String
        
        Private valorField As String
        
        ''' <summary>
        ''' Order values 0, 1 and 2 fix the element sequence as dadosSessao, nomeCampo, valor,
        ''' regardless of the order the setters are called in.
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
        Public Property nomeCampo() As String
            Get
                Return Me.nomeCampoField
            End Get
            Set
                ' Strings are stored as given; a Nothing value means the element is omitted on
                ' write, while an empty string is written as an empty element.
                Me.nomeCampoField = value
                Me.RaisePropertyChanged("nomeCampo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Recursive container type: it holds keyed entries in campos, nested dadosServicoED instances
    ''' in lista, an error-message string and a servFuncED. Five elements are written in Order 0 to
    ''' 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class dadosServicoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array of key/value entries; it is replaced as a whole by the setter, so editing an
        ''' element in place raises no notification.
        ''' </summary>
        Private camposField() As dadosServicoEDEntry
        
        Private dadosSessaoField As sessionED
        
        Private listaField() As dadosServicoED
        
        Private msgErroField As String
        
        Private servFuncEDField As servFuncED
        
        ''' <summary>
        ''' XmlArray plus XmlArrayItem("entry") produce a wrapper campos element containing one
        ''' entry element per item; IsNullable:=false means a Nothing item is skipped rather than
        ''' written as a nil entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property campos() As dadosServicoEDEntry()
            Get
                Return Me.camposField
            End Get
            Set
                Me.camposField = value
                Me.RaisePropertyChanged("campos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' A plain XmlElement on an array writes the items as repeated sibling lista elements with
        ''' no wrapper, and IsNullable:=true writes a Nothing item as an empty lista element marked
        ''' xsi:nil. For example, a two-item array with the second item Nothing gives one filled
        ''' lista and one nil lista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property lista() As dadosServicoED()
            Get
                ' Each item is itself a dadosServicoED, so the structure can nest to any depth the
                ' sender provides; nothing here limits recursion.
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string element at position 3; nothing in this class checks or reacts to its
        ''' content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property msgErro() As String
            Get
                Return Me.msgErroField
            End Get
            Set
                Me.msgErroField = value
                Me.RaisePropertyChanged("msgErro")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type servFuncED; inside this class, the As clause
        ''' still resolves to the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property servFuncED() As servFuncED
            Get
                Return Me.servFuncEDField
            End Get
            Set
                Me.servFuncEDField = value
                ' Notification name is the literal "servFuncED", matching the property rather than
                ' the backing field.
                Me.RaisePropertyChanged("servFuncED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType:=true tells XmlSerializer that this type has no named schema type of its own
    ''' and describes the inline content of each entry element under campos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class dadosServicoEDEntry
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As String
        
        Private valueField As campoDadosServicoED
        
        ''' <summary>
        ''' key is written first, then value, matching Order 0 and 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named value and holds a campoDadosServicoED; it has no connection to the
        ''' implicit setter parameter of the same name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property value() As campoDadosServicoED
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set block, value resolves to the setter's implicit parameter, which
                ' shadows the property, so this assigns the incoming object rather than reading
                ' the current one.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request shape taking a whole dadosServicoED tree as arg0; it has the same single-argument
    ''' layout as the other one-argument requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class carregaTipoDefesa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As dadosServicoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As dadosServicoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies with "arg0" after replacing the reference; changes made inside the held
                ' dadosServicoED are not reported through this object.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply shape with no members, so it serializes to an empty element and deserializing it
    ''' yields nothing beyond the fact that a reply arrived.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class cancelaNotificacaoPostalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request shape with a single andamentoProcessoED arg0, laid out identically to
    ''' excluiAndamentoEventoManual.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class cancelaNotificacaoPostal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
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
    
    ''' <summary>
    ''' Another member-less reply shape; the PropertyChanged plumbing is kept only so that it
    ''' matches the interface every class here implements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaNotificacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request shape here with two arguments: a processoPenalidadeED followed by an
    ''' eventoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaNotificacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        Private arg1Field As eventoED
        
        ''' <summary>
        ''' arg0 is written first because of Order:=0, before arg1 with Order:=1.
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
        
        ''' <summary>
        ''' Order:=1 places arg1 after arg0 in the serialized request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As eventoED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Each argument raises its own notification, so setting both arguments produces
                ' two separate PropertyChanged events, for arg0 and then arg1, in the order the
                ' setters are called.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the caller's thread; a handler that throws will propagate
            ' out of whichever setter triggered it, after the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
