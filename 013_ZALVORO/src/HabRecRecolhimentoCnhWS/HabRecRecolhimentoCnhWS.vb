' Defines the XML and message-contract types that a client uses to exchange requests and replies
' with a SOAP service in one XML namespace. The property-based classes keep their state in private
' fields. Each setter stores the new value and then calls RaisePropertyChanged, which raises
' PropertyChanged with the property name so bound views can refresh. recCnhCofreED, ordem and
' propriedadesLista carry data, while consultaCnhCofre, altera and lista wrap their members as
' arg0 and arg1 child elements, and alteraResponse and alertaRecolhimentoResponse have no content
' at all. lista1, listaResponse and alertaRecolhimento are message contracts whose public fields
' become children of a named wrapper element, so they carry no change notification.
Option Strict Off
Option Explicit On

Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' XmlType puts this record in the service namespace, while the Unqualified form on each member
    ''' writes its child elements without a namespace prefix. The Order values 0 to 18 fix the
    ''' element sequence for both writing and reading. Once any member carries Order, the
    ''' XmlSerializer rejects the type unless every serialized member has one, so a new member needs
    ''' the next Order value. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class recCnhCofreED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members have no Specified companion. A value of Nothing leaves the element out of
        ''' the XML, while an empty string still writes an empty clientePosse element.
        ''' </summary>
        Private clientePosseField As String
        
        ''' <summary>
        ''' A value-type field can't be Nothing, so its default 0 looks the same as a real 0. The
        ''' paired FieldSpecified flag is what decides whether the element is written at all.
        ''' </summary>
        Private cnhNroFormField As Long
        
        ''' <summary>
        ''' This flag starts False, so a new instance sends no cnhNroForm element even after
        ''' cnhNroForm has been given a value. Setting cnhNroForm never changes this flag.
        ''' </summary>
        Private cnhNroFormFieldSpecified As Boolean
        
        Private cnhNumeroField As Long
        
        Private cnhNumeroFieldSpecified As Boolean
        
        Private cnhSamdEmissaoField As Integer
        
        Private cnhSamdEmissaoFieldSpecified As Boolean
        
        Private cnhSamdValidadeField As Integer
        
        Private cnhSamdValidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127. Under Option Strict Off an Integer can be assigned to
        ''' cnhTipo without a cast, but a value such as 200 throws OverflowException at the
        ''' conversion instead of being truncated. An out-of-range number in incoming XML likewise
        ''' makes deserialization throw.
        ''' </summary>
        Private cnhTipoField As SByte
        
        Private cnhTipoFieldSpecified As Boolean
        
        Private cnhUfField As String
        
        ''' <summary>
        ''' The receiver can tell false apart from absent only when cnhValidaSpecified is True; with
        ''' the flag False the element is dropped.
        ''' </summary>
        Private cnhValidaField As Boolean
        
        Private cnhValidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' cnhVencida is independent of cnhValida, and nothing in this class keeps the two values
        ''' consistent with each other.
        ''' </summary>
        Private cnhVencidaField As Boolean
        
        Private cnhVencidaFieldSpecified As Boolean
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as dadosSessao and propListaED are written as nested
        ''' elements when set and omitted when Nothing, so they need no Specified flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private indCnhDanificadaField As String
        
        ''' <summary>
        ''' A Short limits indPermissao to -32768 through 32767. With Option Strict Off, assigning a
        ''' wider value compiles but throws OverflowException when the value falls outside that
        ''' range.
        ''' </summary>
        Private indPermissaoField As Short
        
        Private indPermissaoFieldSpecified As Boolean
        
        Private nomeField As String
        
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private origemField As String
        
        Private propListaEDField As propListaED
        
        Private setorPosseField As String
        
        Private situacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' clientePosse already sees the new value. The event fires even when the new value
                ' equals the old one.
                Me.clientePosseField = value
                ' The string literal must match the property name exactly. If the property is
                ' renamed without updating it, listeners that filter on the name stop refreshing.
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhNroForm() As Long
            Get
                Return Me.cnhNroFormField
            End Get
            Set
                ' This setter leaves cnhNroFormSpecified unchanged. To send form 12345, a caller
                ' sets cnhNroForm = 12345 and also cnhNroFormSpecified = True; otherwise the XML
                ' carries no cnhNroForm element.
                Me.cnhNroFormField = value
                Me.RaisePropertyChanged("cnhNroForm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNroFormSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML. The XmlSerializer pairs it with
                ' cnhNroForm through the member-plus-Specified naming pattern: it reads the flag
                ' when writing and sets it to True when the element is present on reading.
                Return Me.cnhNroFormFieldSpecified
            End Get
            Set
                Me.cnhNroFormFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one raised by
                ' cnhNroForm.
                Me.RaisePropertyChanged("cnhNroFormSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cnhNumero() As Long
            Get
                Return Me.cnhNumeroField
            End Get
            Set
                ' As with cnhNroForm, storing a number here doesn't mark it for sending;
                ' cnhNumeroSpecified must be True as well.
                Me.cnhNumeroField = value
                Me.RaisePropertyChanged("cnhNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNumeroSpecified() As Boolean
            Get
                Return Me.cnhNumeroFieldSpecified
            End Get
            Set
                Me.cnhNumeroFieldSpecified = value
                Me.RaisePropertyChanged("cnhNumeroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cnhSamdEmissao() As Integer
            Get
                Return Me.cnhSamdEmissaoField
            End Get
            Set
                ' The value is kept as a plain Integer and is sent only when
                ' cnhSamdEmissaoSpecified is True. No range or format check is made here.
                Me.cnhSamdEmissaoField = value
                Me.RaisePropertyChanged("cnhSamdEmissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdEmissaoSpecified() As Boolean
            Get
                Return Me.cnhSamdEmissaoFieldSpecified
            End Get
            Set
                Me.cnhSamdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdEmissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cnhSamdValidade() As Integer
            Get
                Return Me.cnhSamdValidadeField
            End Get
            Set
                ' The same pairing rule applies: setting cnhSamdValidade alone, for example to 0,
                ' produces no element until cnhSamdValidadeSpecified is set.
                Me.cnhSamdValidadeField = value
                Me.RaisePropertyChanged("cnhSamdValidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdValidadeSpecified() As Boolean
            Get
                Return Me.cnhSamdValidadeFieldSpecified
            End Get
            Set
                Me.cnhSamdValidadeFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdValidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cnhTipo() As SByte
            Get
                Return Me.cnhTipoField
            End Get
            Set
                ' Any SByte is accepted without validation. The only limit is the type's own
                ' range, which applies before this setter runs.
                Me.cnhTipoField = value
                Me.RaisePropertyChanged("cnhTipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhTipoSpecified() As Boolean
            Get
                Return Me.cnhTipoFieldSpecified
            End Get
            Set
                Me.cnhTipoFieldSpecified = value
                Me.RaisePropertyChanged("cnhTipoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cnhUf() As String
            Get
                Return Me.cnhUfField
            End Get
            Set
                ' With no Specified flag, clearing cnhUf to Nothing is how the element is left
                ' out.
                Me.cnhUfField = value
                Me.RaisePropertyChanged("cnhUf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property cnhValida() As Boolean
            Get
                Return Me.cnhValidaField
            End Get
            Set
                ' When read back, the serializer sets cnhValidaSpecified to True only if the
                ' cnhValida element was present. A False flag after reading therefore means the
                ' element was absent, not that the license was invalid.
                Me.cnhValidaField = value
                Me.RaisePropertyChanged("cnhValida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhValidaSpecified() As Boolean
            Get
                Return Me.cnhValidaFieldSpecified
            End Get
            Set
                Me.cnhValidaFieldSpecified = value
                Me.RaisePropertyChanged("cnhValidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cnhVencida() As Boolean
            Get
                Return Me.cnhVencidaField
            End Get
            Set
                ' cnhVencida is notified independently. Handlers that derive state from both
                ' cnhValida and cnhVencida receive two separate events when both change.
                Me.cnhVencidaField = value
                Me.RaisePropertyChanged("cnhVencida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhVencidaSpecified() As Boolean
            Get
                Return Me.cnhVencidaFieldSpecified
            End Get
            Set
                Me.cnhVencidaFieldSpecified = value
                Me.RaisePropertyChanged("cnhVencidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                ' codIndiv follows the value-plus-flag rule. A caller that forgets
                ' codIndivSpecified sends the request without this element.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' No check is made for Nothing. Assigning Nothing removes the dadosSessao element
                ' from the next serialized message.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indCnhDanificada() As String
            Get
                Return Me.indCnhDanificadaField
            End Get
            Set
                ' indCnhDanificada is stored as free text. No allowed values are enforced here, so
                ' any string, empty or not, is serialized as given.
                Me.indCnhDanificadaField = value
                Me.RaisePropertyChanged("indCnhDanificada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indPermissao() As Short
            Get
                Return Me.indPermissaoField
            End Get
            Set
                ' Like the other numeric members, the value travels only together with
                ' indPermissaoSpecified set to True.
                Me.indPermissaoField = value
                Me.RaisePropertyChanged("indPermissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indPermissaoSpecified() As Boolean
            Get
                Return Me.indPermissaoFieldSpecified
            End Get
            Set
                Me.indPermissaoFieldSpecified = value
                Me.RaisePropertyChanged("indPermissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' A Nothing nome omits the element, while an empty string sends an empty one, so
                ' the two are different on the wire.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                ' nroRequerimento is a Long, so the full 64-bit range is accepted. It is emitted
                ' only when nroRequerimentoSpecified is True.
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property origem() As String
            Get
                Return Me.origemField
            End Get
            Set
                Me.origemField = value
                Me.RaisePropertyChanged("origem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                ' The property has the same name as its type. The nested object is serialized
                ' under the element name propListaED with Order 16.
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property situacao() As String
            Get
                Return Me.situacaoField
            End Get
            Set
                ' situacao is the last element, at Order 18. A member added after it needs Order
                ' 19 to keep the sequence valid.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so that any consumer holding the object as
        ''' INotifyPropertyChanged receives the same event that RaisePropertyChanged raises.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications for members it adds. Every setter in
        ''' this class passes its own property name here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so setters need no
            ' subscription check. A new PropertyChangedEventArgs is created on every call, and
            ' handlers run on the calling thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class consultaCnhCofre
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single child element arg0 at Order 0. If arg0 is Nothing, the consultaCnhCofre element
        ''' is written with no child.
        ''' </summary>
        Private arg0Field As recCnhCofreED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recCnhCofreED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The new record replaces the old one, and the only notification is for arg0.
                ' Changes made later inside the record raise events on the record itself, not on
                ' this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no data members this class serializes to an empty element. No member ever calls
        ''' RaisePropertyChanged, so this event is declared but never raised.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one recRecolhimentoCnhED as the arg0 child element at Order 0. It is the same
        ''' element layout used by consultaCnhCofre, but with a different record type.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' No check is made for Nothing. A Nothing arg0 sends an altera element with no
                ' child.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class alertaRecolhimentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty like alteraResponse: it has nothing to serialize but its own element, and no
        ''' setter exists to raise this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' crescente has no Specified companion, so it is always written. A new ordem sends
        ''' crescente as false unless it is set.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' propriedade is omitted from the XML when Nothing, which leaves an ordem entry with only
        ''' crescente.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                ' Both members notify independently. Flipping crescente raises exactly one event,
                ' named crescente.
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlElement on an array writes one ordenacao element per item, in array order, with no
        ''' enclosing wrapper. For example, two ordem items give two sibling ordenacao elements.
        ''' IsNullable True turns a Nothing item into an element marked xsi:nil instead of skipping
        ''' it, and a Nothing array writes no ordenacao elements at all.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' primeiro and quantidade have no Specified flag, so both are always sent, as 0 when left
        ''' unset.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' The array reference is stored, not copied. Later changes the caller makes to its
                ' slots alter what is serialized, without raising this event.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                ' No range check is made, so negative values are stored and serialized as given.
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                ' quantidade accepts any Integer, including 0 and negative numbers, and nothing
                ' here relates it to primeiro.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A request with two children in fixed order: arg0 holds a recRecolhimentoCnhED, and arg1
        ''' holds a propriedadesLista with its ordenacao, primeiro and quantidade values.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED
        
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises only the arg0 event. The propriedadesLista in arg1 is left
                ' untouched.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Setting arg1 to Nothing omits the arg1 element entirely, so none of its values,
                ' including primeiro and quantidade, are sent.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<comentários/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://recolhimentocnh.hab.servico.example/", IsWrapped:=true)>  _
    Public Class lista1
        
        '''<comentários/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
        
        '''<comentários/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As ZALVORO.HabRecRecolhimentoCnhWS.propriedadesLista
        
        '''<comentários/>
        Public Sub New()
            ' lista1 is a message contract whose wrapper element is named lista in the service
            ' namespace, so on the wire it has the same layout as the lista class above. It
            ' carries arg0 and arg1 as public fields at body orders 0 and 1 rather than as
            ' notifying properties. This constructor leaves both fields Nothing for callers that
            ' assign them afterwards.
            MyBase.New
        End Sub
        
        '''<comentários/>
        Public Sub New(ByVal arg0 As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED, ByVal arg1 As ZALVORO.HabRecRecolhimentoCnhWS.propriedadesLista)
            MyBase.New
            ' Both arguments are stored exactly as passed, with no Nothing check, and changes to
            ' the fields raise no events.
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<comentários/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://recolhimentocnh.hab.servico.example/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<comentários/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
        
        '''<comentários/>
        Public Sub New()
            ' listaResponse wraps its one field in a listaResponse element. The field is escaped
            ' in brackets because return is a VB keyword, and its array items are written as
            ' repeated return elements with no inner wrapper. This constructor leaves the array
            ' Nothing.
            MyBase.New
        End Sub
        
        '''<comentários/>
        Public Sub New(ByVal [return]() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            MyBase.New
            ' The caller's array reference is kept, so changing its elements afterwards changes
            ' the message that is serialized.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<comentários/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alertaRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.servico.example/", IsWrapped:=true)>  _
    Public Class alertaRecolhimento
        
        '''<comentários/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
        
        '''<comentários/>
        Public Sub New()
            ' The alertaRecolhimento wrapper carries an array of records. The XmlElement name arg0
            ' makes each item a separate arg0 element directly inside the wrapper, so three
            ' records give three sibling arg0 elements. This constructor leaves arg0 Nothing.
            MyBase.New
        End Sub
        
        '''<comentários/>
        Public Sub New(ByVal arg0() As ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED)
            MyBase.New
            ' The array is stored by reference and not validated. Nothing entries and an empty
            ' array both pass through unchanged.
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
