' Defines the objects exchanged as XML with a remote service. It has operation wrappers whose
' arg0/arg1 properties hold nested values, response types with no data members, and entity types
' such as batchED, correiosED and etapaED that the wrappers nest. XmlSerializer reads and writes
' each element in the fixed sequence given by its Order value, unqualified, under the type's XML
' namespace. A value-type element that has a companion ...Specified flag is written only while
' that flag is True. Every property setter stores its value and then raises PropertyChanged with
' that property's own name, so bound views can follow edits.
Option Strict On
Option Explicit On


Namespace GpnCorreiosWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of instances. XmlType puts this complex type in
    ''' the service namespace, while its child elements, being Unqualified, are written without a
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class batchED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private jndiNameField As String
        
        ''' <summary>
        ''' Holds the campoBatchED items written as repeated listaCampos elements. Nothing here and
        ''' an array with no items both produce no listaCampos element.
        ''' </summary>
        Private listaCamposField() As campoBatchED
        
        Private metodoField As String
        
        Private organizacaoField As String
        
        Private pwdField As String
        
        Private sistemaField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so the default 0 is indistinguishable from a real 0 without
        ''' the separate flag below.
        ''' </summary>
        Private usuarioField As Long
        
        ''' <summary>
        ''' Decides whether usuario is written at all. It starts False, so a new batchED sends no
        ''' usuario element until this is set.
        ''' </summary>
        Private usuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 to 6 fix the sequence jndiName, listaCampos, metodo, organizacao, pwd, sistema,
        ''' usuario. XmlSerializer throws when Order is set on some serialized members but not
        ''' others, so a new element here needs Order:=7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property jndiName() As String
            Get
                Return Me.jndiNameField
            End Get
            Set
                ' The field is updated before the event is raised, so a handler that reads
                ' jndiName sees the new value.
                Me.jndiNameField = value
                ' There is no equality check. Assigning the same value again still raises, and so
                ' does each assignment XmlSerializer makes while reading, though a freshly created
                ' instance has no handlers yet.
                Me.RaisePropertyChanged("jndiName")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item becomes its own listaCampos element directly inside batchED, with no
        ''' wrapping element. IsNullable makes a Nothing item come out as an element marked xsi:nil
        ''' instead of being dropped, which keeps the item positions on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCampos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property listaCampos() As campoBatchED()
            Get
                ' Returns the stored array itself. Replacing an item through it changes this
                ' object but raises no PropertyChanged, because only the setter raises.
                Return Me.listaCamposField
            End Get
            Set
                Me.listaCamposField = value
                Me.RaisePropertyChanged("listaCampos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property metodo() As String
            Get
                Return Me.metodoField
            End Get
            Set
                Me.metodoField = value
                Me.RaisePropertyChanged("metodo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property organizacao() As String
            Get
                Return Me.organizacaoField
            End Get
            Set
                Me.organizacaoField = value
                Me.RaisePropertyChanged("organizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Handled like every other string here: Nothing omits the pwd element, while an empty
        ''' string writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
                Me.RaisePropertyChanged("pwd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to xs:long. Because Order 6 is last, this element closes the batchED sequence when
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property usuario() As Long
            Get
                Return Me.usuarioField
            End Get
            Set
                ' Setting usuario does not touch usuarioSpecified. For example, usuario = 1234
                ' with the flag left False produces no usuario element, so callers must set both.
                Me.usuarioField = value
                Me.RaisePropertyChanged("usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with usuario by the name
        ''' pattern: it writes usuario only when this is True, and sets it True when a usuario
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property usuarioSpecified() As Boolean
            Get
                Return Me.usuarioFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from usuario's. Setting the value and then
                ' the flag therefore fires two events in that order.
                Me.usuarioFieldSpecified = value
                Me.RaisePropertyChanged("usuarioSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can report changes through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise handlers run
            ' synchronously on the setter's thread, and an exception from one escapes the setter
            ' after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps two values: arg0 is written as the first element and arg1 as the second, as their
    ''' Order values require.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class processaRetornoGID
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As eventoED
        
        Private arg1Field As batchED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference only. Later changes inside the eventoED raise that object's
                ' own events and are not forwarded as an arg0 change on this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As batchED
            Get
                Return Me.arg1Field
            End Get
            Set
                ' A Nothing arg1 omits the element, because IsNullable is not set on it.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it serializes as an empty element, and any child content in a reply
    ''' has no member to be read into. The event is present but nothing in the class raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class reprocessamentoArquivoEnviadoPelosCorreiosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries file text, a path, file names, session data, an enum choice and a list of strings.
    ''' It is the single argument of reprocessamentoArquivoEnviadoPelosCorreios.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class correiosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aquivoTextoField As String
        
        Private caminhoField As String
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An enum value is written as its XML name, not its number, and only while the flag below
        ''' is True.
        ''' </summary>
        Private empresaArquivoCorreiosEnumField As empresaArquivoCorreiosEnum
        
        Private empresaArquivoCorreiosEnumFieldSpecified As Boolean
        
        Private nomeArquivoComExtensaoField As String
        
        Private nomeArquivoParaReprocessamentoField As String
        
        Private nomeArquivoSemExtensaoField As String
        
        ''' <summary>
        ''' Written as repeated sedexParaReprocessar elements, one per string.
        ''' </summary>
        Private sedexParaReprocessarField() As String
        
        ''' <summary>
        ''' A Nothing string omits the aquivoTexto element entirely, while an empty string writes an
        ''' empty element. A reader can tell the two apart only by the presence of the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property aquivoTexto() As String
            Get
                Return Me.aquivoTextoField
            End Get
            Set
                Me.aquivoTextoField = value
                Me.RaisePropertyChanged("aquivoTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property caminho() As String
            Get
                Return Me.caminhoField
            End Get
            Set
                Me.caminhoField = value
                Me.RaisePropertyChanged("caminho")
            End Set
        End Property
        
        ''' <summary>
        ''' The session object is written as a nested element in position 2. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' The property name matches its enum type's name, which VB accepts. The property type
        ''' still resolves to the enum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property empresaArquivoCorreiosEnum() As empresaArquivoCorreiosEnum
            Get
                Return Me.empresaArquivoCorreiosEnumField
            End Get
            Set
                ' Leaves empresaArquivoCorreiosEnumSpecified unchanged. Assigning the enum alone
                ' therefore keeps it off the wire until the flag is also set True.
                Me.empresaArquivoCorreiosEnumField = value
                Me.RaisePropertyChanged("empresaArquivoCorreiosEnum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property empresaArquivoCorreiosEnumSpecified() As Boolean
            Get
                Return Me.empresaArquivoCorreiosEnumFieldSpecified
            End Get
            Set
                Me.empresaArquivoCorreiosEnumFieldSpecified = value
                Me.RaisePropertyChanged("empresaArquivoCorreiosEnumSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeArquivoComExtensao() As String
            Get
                Return Me.nomeArquivoComExtensaoField
            End Get
            Set
                ' The three file-name properties are independent. Setting nomeArquivoComExtensao
                ' to "a.txt" leaves nomeArquivoSemExtensao and nomeArquivoParaReprocessamento as
                ' they were.
                Me.nomeArquivoComExtensaoField = value
                Me.RaisePropertyChanged("nomeArquivoComExtensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeArquivoParaReprocessamento() As String
            Get
                Return Me.nomeArquivoParaReprocessamentoField
            End Get
            Set
                Me.nomeArquivoParaReprocessamentoField = value
                Me.RaisePropertyChanged("nomeArquivoParaReprocessamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeArquivoSemExtensao() As String
            Get
                Return Me.nomeArquivoSemExtensaoField
            End Get
            Set
                Me.nomeArquivoSemExtensaoField = value
                Me.RaisePropertyChanged("nomeArquivoSemExtensao")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing entry in the array come out as an element marked xsi:nil, so
        ''' the entry still occupies its place. Only a Nothing array writes no sedexParaReprocessar
        ''' elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("sedexParaReprocessar", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property sedexParaReprocessar() As String()
            Get
                Return Me.sedexParaReprocessarField
            End Get
            Set
                Me.sedexParaReprocessarField = value
                Me.RaisePropertyChanged("sedexParaReprocessar")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument wrapper. Its whole payload is the correiosED in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class reprocessamentoArquivoEnviadoPelosCorreios
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As correiosED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As correiosED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises a change for arg0 only. Edits made later on the same
                ' correiosED are reported by that object, not here.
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
    ''' Pairs an eventoED in arg0 with a plain string in arg1, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class verificaDiretorioGPN
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As eventoED
        
        Private arg1Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Being a String, arg1 needs no Specified flag: Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As String
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the other response type, it has no data members and serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class recebeArquivoEnviadoPelosCorreiosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups a numeric code, a controlePropriedadesOrg, session data, a text description, a list
    ''' of eventoFluxoPenalidadeED and indAtivo, written in Orders 0 to 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class etapaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer defaulting to 0. It is sent only when codEtapaSpecified is True.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private eventoFluxoPenalidadeListaField() As eventoFluxoPenalidadeED
        
        ''' <summary>
        ''' indAtivo is a String, not a Boolean, so it carries no Specified flag: Nothing omits it
        ''' and any text is written as given.
        ''' </summary>
        Private indAtivoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this True when a codEtapa element is read. A False value after a read
        ''' means the element was absent, not that its value was 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as an eventoFluxoPenalidadeED element carrying both the inherited
        ''' eventoED members and the ones declared below. A Nothing item gives an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("eventoFluxoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property eventoFluxoPenalidadeLista() As eventoFluxoPenalidadeED()
            Get
                Return Me.eventoFluxoPenalidadeListaField
            End Get
            Set
                Me.eventoFluxoPenalidadeListaField = value
                Me.RaisePropertyChanged("eventoFluxoPenalidadeLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends eventoED and declares no event or RaisePropertyChanged of its own, so its setters
    ''' use the ones inherited from eventoED. Its Order numbering starts again at 0, and
    ''' XmlSerializer writes these elements after the base type's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://correios.gpn.example/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. Under Option Strict, an Integer must be converted
        ''' explicitly, and CShort(40000) throws OverflowException before the setter runs.
        ''' </summary>
        Private codGddResultOperField As Short
        
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each of the four numeric members below has its own Specified flag. A value is sent only
        ''' when its own flag is True, independent of the others.
        ''' </summary>
        Private codigoEtapaRotaField As Integer
        
        Private codigoEtapaRotaFieldSpecified As Boolean
        
        Private codigoEventoField As Integer
        
        Private codigoEventoFieldSpecified As Boolean
        
        Private codigoEventoRotaField As Integer
        
        Private codigoEventoRotaFieldSpecified As Boolean
        
        Private descricaoEtapaField As String
        
        Private descricaoEtapaRotaField As String
        
        Private descricaoEventoRotaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                ' Writing the value does not mark it specified. codGddResultOperSpecified must be
                ' set True separately for the element to be sent.
                Me.codGddResultOperField = value
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaRotaSpecified() As Boolean
            Get
                Return Me.codigoEtapaRotaFieldSpecified
            End Get
            Set
                Me.codigoEtapaRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaRotaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                ' Changes only this object's codigoEvento. The base type's members are reached
                ' through its own properties.
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                ' Set True by XmlSerializer when a codigoEvento element is read. Callers building
                ' an instance by hand must set it themselves.
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoRotaSpecified() As Boolean
            Get
                Return Me.codigoEventoRotaFieldSpecified
            End Get
            Set
                Me.codigoEventoRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoRotaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                ' The three description strings are stored independently of the numeric codes
                ' above. Nothing here checks that a description matches its code.
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                Me.descricaoEventoRotaField = value
                ' As the last element in Order 6, descricaoEventoRota closes this type's own
                ' sequence. Like every other setter in this type, it relies on the inherited
                ' RaisePropertyChanged to notify listeners.
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class
End Namespace
