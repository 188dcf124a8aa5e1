' Defines two XML-serializable data classes for a SOAP web-service namespace: julgamentoED and
' defesaRecursoED, which julgamentoED embeds as a child element. XmlSerializer reads and writes
' every public property in its Order sequence. Each value-type element is paired with a Boolean
' ...Specified property, so the caller decides whether that element appears on the wire. Every
' setter stores the value and then raises PropertyChanged, so bound views and listeners see each
' assignment. Neither class checks or validates any value, so all business rules rest with the
' service and with the callers that fill these objects.
Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' julgamentoED is the XML element type in the service namespace, with 26 ordered child
    ''' elements. Its Order values run without gaps from 0 to 25. XmlSerializer requires that once
    ''' one member carries an Order, every serialized member does, so a new property must also get
    ''' an Order, and renumbering changes the element sequence the schema expects.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.example/")>  _
    Public Class julgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String-backed elements have no ...Specified partner. XmlSerializer leaves out a Nothing
        ''' string, while an empty string is written as an empty element.
        ''' </summary>
        Private alegacaoField As String
        
        Private chInternaTxtExecGpdField As String
        
        Private checklistField As String
        
        ''' <summary>
        ''' Short limits the value to -32768..32767. An incoming value outside that range makes
        ''' deserialization fail, and a VB conversion such as CShort(40000) throws OverflowException
        ''' before the setter runs.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        ''' <summary>
        ''' This flag is the presence marker for codGddTpDefesaRecursoField. False, the default,
        ''' means the element is omitted even when the Short holds a nonzero value.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long field, 64-bit. Its 0 default is indistinguishable from a real zero unless the
        ''' paired Specified flag is checked.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTextoExecGpdField As Integer
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds an enum value whose XML text comes from the enum's own member mapping. The default
        ''' is the enum's zero value, and it is only emitted when codigoEtapaK602FieldSpecified is
        ''' True.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        Private codigoResultadoField As Short
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Boolean has no Specified partner, so the element is always written, as false when
        ''' never set. Deserializing a message that lacks it leaves False.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        ''' <summary>
        ''' Reference to a nested element object. When this is Nothing, the element is simply
        ''' omitted and no Specified flag is involved.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds the nested defesaRecursoED shown below. Its own properties serialize inside this
        ''' element in their own Order sequence.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' The default is Date.MinValue. Pair it with dthJulgamentoFieldSpecified so that an unset
        ''' date is not sent as that minimum value.
        ''' </summary>
        Private dthJulgamentoField As Date
        
        Private dthJulgamentoFieldSpecified As Boolean
        
        Private nrFolhaField As String
        
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        Private nroIntJulgamentoField As Integer
        
        Private nroIntJulgamentoFieldSpecified As Boolean
        
        Private nroIntMotAltJulgField As Integer
        
        Private nroIntMotAltJulgFieldSpecified As Boolean
        
        Private nroIntMotCancJulgField As Integer
        
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private nroIntResultServGpdField As Short
        
        Private nroIntResultServGpdFieldSpecified As Boolean
        
        Private observacaoField As String
        
        Private parecerField As String
        
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' Both classes hold a processoPenalidadeED. If the same instance is placed here and in
        ''' defesaRecursoED, XmlSerializer writes it twice, and deserialization produces two
        ''' separate objects.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        Private tpJulgamentoField As Short
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 puts this element first. Form Unqualified writes child element names without a
        ''' namespace prefix, while the type itself sits in the namespace given by XmlType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' No equality check is made. Assigning the same value again still raises
                ' PropertyChanged, and so does each property set by XmlSerializer while reading a
                ' message.
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chInternaTxtExecGpd() As String
            Get
                Return Me.chInternaTxtExecGpdField
            End Get
            Set
                Me.chInternaTxtExecGpdField = value
                Me.RaisePropertyChanged("chInternaTxtExecGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property checklist() As String
            Get
                Return Me.checklistField
            End Get
            Set
                Me.checklistField = value
                Me.RaisePropertyChanged("checklist")
            End Set
        End Property
        
        ''' <summary>
        ''' The wire value only matters when codGddTpDefesaRecursoSpecified is True. Both properties
        ''' must be set together to send it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                ' Assigning the value does not set codGddTpDefesaRecursoSpecified. For example,
                ' after setting 3 while leaving the flag False, the serialized message has no
                ' codGddTpDefesaRecurso element at all.
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer recognises the name suffix Specified. On writing, it emits
        ''' codGddTpDefesaRecurso only when this returns True. On reading, it sets this to True when
        ''' the element was present. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' The flag change raises its own PropertyChanged notification, separate from the
                ' one for the value, so a listener sees two events when both are set.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: codProcessoPenalidade = 123 with codProcessoPenalidadeSpecified = True
        ''' yields &lt;codProcessoPenalidade&gt;123&lt;/codProcessoPenalidade&gt;. Leaving the flag
        ''' False drops the element, and the receiver cannot tell 0 from missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTextoExecGpd() As Integer
            Get
                Return Me.codTextoExecGpdField
            End Get
            Set
                Me.codTextoExecGpdField = value
                Me.RaisePropertyChanged("codTextoExecGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTextoExecGpdSpecified() As Boolean
            Get
                Return Me.codTextoExecGpdFieldSpecified
            End Get
            Set
                Me.codTextoExecGpdFieldSpecified = value
                Me.RaisePropertyChanged("codTextoExecGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The enum is serialized as its mapped text rather than a number. A received text with no
        ''' matching enum member makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoEtapaK602() As codigoEtapaKGID602Enum
            Get
                Return Me.codigoEtapaK602Field
            End Get
            Set
                Me.codigoEtapaK602Field = value
                Me.RaisePropertyChanged("codigoEtapaK602")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaK602Specified() As Boolean
            Get
                Return Me.codigoEtapaK602FieldSpecified
            End Get
            Set
                Me.codigoEtapaK602FieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaK602Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codigoResultado() As Short
            Get
                Return Me.codigoResultadoField
            End Get
            Set
                Me.codigoResultadoField = value
                Me.RaisePropertyChanged("codigoResultado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoResultadoSpecified() As Boolean
            Get
                Return Me.codigoResultadoFieldSpecified
            End Get
            Set
                Me.codigoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("codigoResultadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent every time, because there is no Specified flag, so false is transmitted explicitly
        ''' instead of being omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property confirmaDeferimentoAutomatico() As Boolean
            Get
                Return Me.confirmaDeferimentoAutomaticoField
            End Get
            Set
                Me.confirmaDeferimentoAutomaticoField = value
                Me.RaisePropertyChanged("confirmaDeferimentoAutomatico")
            End Set
        End Property
        
        ''' <summary>
        ''' The session element is nested under this judgement and also exists on defesaRecursoED.
        ''' Each is serialized independently of the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' A property whose name matches its type name. The nested object's fields serialize under
        ''' an element of this name at position 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:dateTime. Because the Date value has no offset of its own, how time
        ''' zones appear depends on the Date's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthJulgamento() As Date
            Get
                Return Me.dthJulgamentoField
            End Get
            Set
                Me.dthJulgamentoField = value
                Me.RaisePropertyChanged("dthJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthJulgamentoSpecified() As Boolean
            Get
                Return Me.dthJulgamentoFieldSpecified
            End Get
            Set
                Me.dthJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so any text round-trips unchanged and no numeric parsing or Specified
        ''' flag applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nrFolha() As String
            Get
                Return Me.nrFolhaField
            End Get
            Set
                Me.nrFolhaField = value
                Me.RaisePropertyChanged("nrFolha")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element with its own Specified flag. Deserialization sets
        ''' nroIntJulgamentoSpecified True only when the incoming message contained the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntJulgamento() As Integer
            Get
                Return Me.nroIntJulgamentoField
            End Get
            Set
                Me.nroIntJulgamentoField = value
                Me.RaisePropertyChanged("nroIntJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntJulgamentoSpecified() As Boolean
            Get
                Return Me.nroIntJulgamentoFieldSpecified
            End Get
            Set
                Me.nroIntJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntJulgamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotAltJulg() As Integer
            Get
                Return Me.nroIntMotAltJulgField
            End Get
            Set
                Me.nroIntMotAltJulgField = value
                Me.RaisePropertyChanged("nroIntMotAltJulg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAltJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotAltJulgFieldSpecified
            End Get
            Set
                Me.nroIntMotAltJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAltJulgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntMotCancJulg() As Integer
            Get
                Return Me.nroIntMotCancJulgField
            End Get
            Set
                Me.nroIntMotCancJulgField = value
                Me.RaisePropertyChanged("nroIntMotCancJulg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJulgFieldSpecified
            End Get
            Set
                Me.nroIntMotCancJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJulgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short again, so the same -32768..32767 limit and the same presence rule through
        ''' nroIntResultServGpdSpecified apply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntResultServGpd() As Short
            Get
                Return Me.nroIntResultServGpdField
            End Get
            Set
                Me.nroIntResultServGpdField = value
                Me.RaisePropertyChanged("nroIntResultServGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntResultServGpdSpecified() As Boolean
            Get
                Return Me.nroIntResultServGpdFieldSpecified
            End Get
            Set
                Me.nroIntResultServGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntResultServGpdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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
        ''' Position 22. Setting this to Nothing omits the element, and the nested object's own
        ''' presence flags govern its inner elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property recorrente() As String
            Get
                Return Me.recorrenteField
            End Get
            Set
                Me.recorrenteField = value
                Me.RaisePropertyChanged("recorrente")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element, emitted only when tpJulgamentoSpecified is True. Its meaning is not
        ''' defined in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tpJulgamento() As Short
            Get
                Return Me.tpJulgamentoField
            End Get
            Set
                Me.tpJulgamentoField = value
                Me.RaisePropertyChanged("tpJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpJulgamentoSpecified() As Boolean
            Get
                Return Me.tpJulgamentoFieldSpecified
            End Get
            Set
                Me.tpJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("tpJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, Order 25. A new element added after it would take 26 to keep the
        ''' sequence contiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The INotifyPropertyChanged event. Every setter in this class raises it with the
        ''' property's own name, including the ...Specified properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and subclasses raise the event. It fires synchronously on
        ''' the thread that performed the assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so setters work on
            ' objects with no listeners. A new PropertyChangedEventArgs is allocated on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' defesaRecursoED is the second element type, used standalone or nested in
    ''' julgamentoED.defesaRecursoED. It follows the same patterns: ordered unqualified elements 0
    ''' to 16, Specified flags for value types, and change notification on every set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.example/")>  _
    Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Session data can appear both here and on an enclosing julgamentoED, and the two are
        ''' serialized separately.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike julgamentoED.confirmaDeferimentoAutomatico, this Boolean has a Specified partner,
        ''' so false can be left out rather than sent.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared Integer although other ind... fields are String or Boolean. Any Integer value
        ''' is accepted without range checks.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' String-typed, so it needs no Specified flag, and Nothing omits it from the message.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' One of three Integer limit values for alegacao, observacao and parecer. Nothing in this
        ''' class applies them to the matching julgamentoED strings.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 here, because each type has its own element sequence. The same
        ''' property name in julgamentoED uses Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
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
        
        ''' <summary>
        ''' Date with a Specified flag. Unset, it holds Date.MinValue and is omitted while
        ''' dthDefesaRecursoSpecified stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDefesaRecurso() As Date
            Get
                Return Me.dthDefesaRecursoField
            End Get
            Set
                Me.dthDefesaRecursoField = value
                Me.RaisePropertyChanged("dthDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDefesaRecursoSpecified() As Boolean
            Get
                Return Me.dthDefesaRecursoFieldSpecified
            End Get
            Set
                Me.dthDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("dthDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same presence rule: set dthLimiteSpecified to True, or the limit date is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthLimite() As Date
            Get
                Return Me.dthLimiteField
            End Get
            Set
                Me.dthLimiteField = value
                Me.RaisePropertyChanged("dthLimite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimiteSpecified() As Boolean
            Get
                Return Me.dthLimiteFieldSpecified
            End Get
            Set
                Me.dthLimiteFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Writes true or false only when indCancelaPorAntecipacaoSpecified is True. The receiver
        ''' otherwise sees no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indCancelaPorAntecipacao() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoField
            End Get
            Set
                Me.indCancelaPorAntecipacaoField = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaPorAntecipacaoSpecified() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoFieldSpecified
            End Get
            Set
                Me.indCancelaPorAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted only when indCancelaVirtualSpecified is True, so 0 can be sent explicitly or
        ''' left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indCancelaVirtual() As Integer
            Get
                Return Me.indCancelaVirtualField
            End Get
            Set
                Me.indCancelaVirtualField = value
                Me.RaisePropertyChanged("indCancelaVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaVirtualSpecified() As Boolean
            Get
                Return Me.indCancelaVirtualFieldSpecified
            End Get
            Set
                Me.indCancelaVirtualFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaVirtualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indCancelamento() As String
            Get
                Return Me.indCancelamentoField
            End Get
            Set
                Me.indCancelamentoField = value
                Me.RaisePropertyChanged("indCancelamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indRecurso2() As String
            Get
                Return Me.indRecurso2Field
            End Get
            Set
                Me.indRecurso2Field = value
                Me.RaisePropertyChanged("indRecurso2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indVirtual() As String
            Get
                Return Me.indVirtualField
            End Get
            Set
                Me.indVirtualField = value
                Me.RaisePropertyChanged("indVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoExclusaoRecurso() As String
            Get
                Return Me.motivoExclusaoRecursoField
            End Get
            Set
                Me.motivoExclusaoRecursoField = value
                Me.RaisePropertyChanged("motivoExclusaoRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' 64-bit element. Values beyond the Long range fail to deserialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 13. A circular chain of nested references would make XmlSerializer fail when
        ''' writing, because it does not track object identity.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer limit, sent only when valorLimiteAlegacaoSpecified is True. Unset, it reads back
        ''' as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property valorLimiteAlegacao() As Integer
            Get
                Return Me.valorLimiteAlegacaoField
            End Get
            Set
                Me.valorLimiteAlegacaoField = value
                Me.RaisePropertyChanged("valorLimiteAlegacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteAlegacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteAlegacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteAlegacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property valorLimiteObservacao() As Integer
            Get
                Return Me.valorLimiteObservacaoField
            End Get
            Set
                Me.valorLimiteObservacaoField = value
                Me.RaisePropertyChanged("valorLimiteObservacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteObservacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteObservacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteObservacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteObservacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, Order 16. New elements must continue from 17 to keep the sequence
        ''' contiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property valorLimiteParecer() As Integer
            Get
                Return Me.valorLimiteParecerField
            End Get
            Set
                Me.valorLimiteParecerField = value
                Me.RaisePropertyChanged("valorLimiteParecer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteParecerSpecified() As Boolean
            Get
                Return Me.valorLimiteParecerFieldSpecified
            End Get
            Set
                Me.valorLimiteParecerFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteParecerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The change event for defesaRecursoED. It is separate from julgamentoED's, so a change
        ''' inside the nested object does not notify listeners on the enclosing judgement.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds the event arguments with the given name, and raises nothing when no listener is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
