' Defines two XML-serializable data classes whose properties map one to one onto child elements,
' in a fixed sequence, within one XML namespace, so XmlSerializer can turn them into and out of
' messages. Every property setter stores its value and then raises PropertyChanged with that
' property's own name, so bound views or listeners see each assignment. Most value-type properties
' have a companion Boolean ...Specified property, and the serializer checks that flag, not the
' value, to decide whether the element is present. Callers must set both the value and its flag.
' julgamentoED holds a defesaRecursoED and other nested objects, so a populated instance
' serializes as a tree of elements.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnAlteraDataEventoWS
    
    ''' <summary>
    ''' XmlType puts the type in the given namespace. The Form Unqualified setting on each member
    ''' writes child element names without a namespace prefix. DebuggerStepThrough makes the
    ''' debugger step over these accessors instead of into them, and Serializable also permits
    ''' runtime serialization of instances.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class julgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the raw values. Reference-type fields start as Nothing, and
        ''' value-type fields start as zero, False or Date.MinValue, until a setter or the
        ''' deserializer assigns them.
        ''' </summary>
        Private alegacaoField As String
        
        Private chInternaTxtExecGpdField As String
        
        Private checklistField As String
        
        ''' <summary>
        ''' Short maps to xs:short, so an incoming element outside -32768..32767, such as 40000,
        ''' makes deserialization fail instead of truncating.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        ''' <summary>
        ''' Presence flag for the field above. XmlSerializer writes codGddTpDefesaRecurso only while
        ''' this is True, and sets it to True when it reads that element. So a value of 0 with the
        ''' flag False means the element is absent, while 0 with the flag True is a zero that was
        ''' actually sent.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTextoExecGpdField As Integer
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum-typed field. XmlSerializer writes the member's XML name rather than its numeric
        ''' value, and incoming text that matches no member makes deserialization throw.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        Private codigoResultadoField As Short
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the neighbouring value fields, this Boolean has no Specified partner. It is
        ''' therefore always written, False included, and a message that lacks the element leaves it
        ''' False.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        ''' <summary>
        ''' Nested object. When it is Nothing the serializer omits the element entirely; when it is
        ''' set, its own properties are written as child elements beneath it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The nested defesaRecursoED has its own codGddTpDefesaRecurso, codProcessoPenalidade and
        ''' nroIntDefesaRecurso, separate from the same-named fields here. Nothing in either class
        ''' copies values between them, so a sender must keep them consistent.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' The default is Date.MinValue. While dthJulgamentoFieldSpecified is False the date is not
        ''' sent, so that default reaches the XML only if the flag is set without a real date.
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
        
        ''' <summary>
        ''' Nested object serialized as a subtree when set and omitted when Nothing. Its contents
        ''' are written by its own type's serialization rules.
        ''' </summary>
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' processoPenalidadeED is referenced both here and inside defesaRecursoED. XmlSerializer
        ''' keeps no object identity, so one instance assigned to both places is written twice and
        ''' comes back as two distinct copies.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        Private tpJulgamentoField As Short
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the sequence, from 0 first to 25 last in this
        ''' class. Once any member uses Order, XmlSerializer requires it on every serialized member,
        ''' so a new property needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads alegacao
                ' sees the new text.
                Me.alegacaoField = value
                ' Raised on every assignment, even when the new value equals the old one. The name
                ' string must match the property name exactly, or listeners refresh the wrong
                ' member.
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
        ''' Written only while codGddTpDefesaRecursoSpecified is True; assigning a value here does
        ''' not set that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognises it by the
        ''' member-name-plus-Specified pattern and uses it to decide whether codGddTpDefesaRecurso
        ''' is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own change notification, separate from the value's,
                ' so a listener that tracks presence must watch this name as well.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long maps to xs:long. Like the other flagged members, it is sent only while its
        ''' Specified flag is True: a value of 123 with the flag False produces no
        ''' codProcessoPenalidade element.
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
        ''' Order 6. The enum is written by name, and only while codigoEtapaK602Specified is True,
        ''' so its default value is not sent unless the flag is set.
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
        ''' No Specified companion exists here, so this element appears in every serialized
        ''' julgamentoED as either true or false.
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
        ''' Assigning Nothing removes the dadosSessao element from the next serialization. If the
        ''' same sessionED instance is also placed in defesaRecursoED.dadosSessao, it is written
        ''' separately under each parent.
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
        ''' Replacing the nested object raises PropertyChanged for defesaRecursoED. Later changes to
        ''' properties of the nested instance raise events on that instance, not on this one.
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
        ''' Written as an xs:dateTime string, and only while dthJulgamentoSpecified is True. Any
        ''' time-of-day part is kept along with the date.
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
        
        ''' <summary>
        ''' A deserialized message that contains dthJulgamento sets this flag to True. Reading the
        ''' flag therefore tells whether the date came from the XML or is still the default.
        ''' </summary>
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
        ''' String members have no Specified flag. Nothing omits the element, while an empty string
        ''' still writes an empty element, so the two are distinguishable on the wire.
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
        
        ''' <summary>
        ''' nroIntDefesaRecurso also exists on the nested defesaRecursoED, at Order 11 there and 13
        ''' here. The two values are serialized independently of each other.
        ''' </summary>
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
        ''' Integer maps to xs:int. Its flag, nroIntJulgamentoSpecified, decides whether 0 here
        ''' means absent or a real zero.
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
        
        ''' <summary>
        ''' Same flagged Integer pattern as its neighbours. Setting nroIntMotAltJulg alone, without
        ''' nroIntMotAltJulgSpecified, leaves it out of the XML.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same flagged Integer pattern: the flag must be True for the value to be written.
        ''' </summary>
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
        
        ''' <summary>
        ''' Independent of the nested penaCnhED object. Setting one does not fill in or check the
        ''' other.
        ''' </summary>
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
        ''' Declared Short, unlike the Integer nroInt members around it, so values above 32767 can
        ''' neither be held nor received here.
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
        
        ''' <summary>
        ''' Free-text member with no length check in this class. Any limit is applied elsewhere, if
        ''' at all.
        ''' </summary>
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
        
        ''' <summary>
        ''' Like the other strings, it is omitted when Nothing and written as-is otherwise.
        ''' XmlSerializer escapes characters such as &lt; and &amp; on output.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nested object. When Nothing, its element is left out; when set, it is written as a
        ''' subtree at Order 21.
        ''' </summary>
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
        ''' Position 22 in the sequence. See the note on the backing field about the second
        ''' reference held by defesaRecursoED.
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
        
        ''' <summary>
        ''' String, so it has no presence flag; Nothing omits it.
        ''' </summary>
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
        ''' Short with a presence flag. Both the value and tpJulgamentoSpecified must be set for it
        ''' to appear in the XML.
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
        
        ''' <summary>
        ''' Cleared or set independently of tpJulgamento. Setting this to False keeps the stored
        ''' value but stops it from being sent.
        ''' </summary>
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
        ''' Last element in the sequence, Order 25. A property added after it must take a higher
        ''' Order to keep the existing positions.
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
        
        ''' <summary>
        ''' Flag for tpSituacao. The deserializer sets it to True only when that element is present
        ''' in the incoming XML.
        ''' </summary>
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
        ''' With no subscribers, RaiseEvent does nothing, so the setters work on objects that nobody
        ''' observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise notifications for properties they add. Every
        ''' setter in this class routes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs on each call. Handlers run synchronously on
            ' the caller's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' defesaRecursoED uses the same attributes and property pattern in the same XML namespace. It
    ''' is carried inside julgamentoED but, as a public type, can also be serialized on its own.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Element ordering restarts at 0 for this class and is independent of julgamentoED's
        ''' sequence.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long with a presence flag, serialized separately from julgamentoED's field of the same
        ''' name.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object with no presence flag. Nothing omits its element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date with a presence flag. Its default of Date.MinValue is not sent while the flag is
        ''' False.
        ''' </summary>
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Date in this class, following the same flag rule. The two dates are not compared
        ''' or ordered anywhere in this class.
        ''' </summary>
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike confirmaDeferimentoAutomatico in julgamentoED, this Boolean has a Specified
        ''' partner, so False can be told apart from absent.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as an Integer, whereas indCancelamento and indVirtual are Strings. Each is
        ''' serialized according to its own declared type.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCancelamento, indRecurso2, indVirtual and motivoExclusaoRecurso hold raw text, and
        ''' this class applies no validation to them.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to xs:long and is written only while nroProtocoloGpdSpecified is True.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another processoPenalidadeED reference. It has no link to julgamentoED's own
        ''' processoPenalidadeED except through whatever instance a caller assigns to each.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' The three valorLimite integers are only stored and serialized here. Nothing in this
        ''' class checks julgamentoED's alegacao, observacao or parecer against them.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' First element (Order 0) of defesaRecursoED. It is sent only while
        ''' codGddTpDefesaRecursoSpecified is True.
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
        
        ''' <summary>
        ''' Presence flag read by XmlSerializer and kept out of the XML by XmlIgnore, as in
        ''' julgamentoED.
        ''' </summary>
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
        ''' Written as xs:dateTime, and only while dthDefesaRecursoSpecified is True.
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
        ''' Sent only while dthLimiteSpecified is True. Otherwise the receiver gets no dthLimite
        ''' element at all.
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
        ''' A Boolean with a flag. To send false explicitly, set this to False and
        ''' indCancelaPorAntecipacaoSpecified to True.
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
        
        ''' <summary>
        ''' Raises its own notification, separate from indCancelaPorAntecipacao's.
        ''' </summary>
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
        ''' Integer with a presence flag. 0 is written only when indCancelaVirtualSpecified is True.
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
        
        ''' <summary>
        ''' String at Order 7; Nothing omits the element.
        ''' </summary>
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
        
        ''' <summary>
        ''' String at Order 10, with no flag; Nothing leaves it out.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same value as julgamentoED.nroIntDefesaRecurso only if a caller sets both; no code here
        ''' links them.
        ''' </summary>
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
        ''' Long at Order 12, governed by nroProtocoloGpdSpecified.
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
        ''' Nested object at Order 13. Changes inside it are not reported through this object's
        ''' PropertyChanged event.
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
        ''' Integer with a presence flag. A limit of 0 with the flag True is sent as 0, while the
        ''' flag False sends nothing.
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
        
        ''' <summary>
        ''' Same flagged pattern as valorLimiteAlegacao.
        ''' </summary>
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
        ''' Same flagged pattern. It is the last element, Order 16, of this class.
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
        
        ''' <summary>
        ''' Final presence flag. The deserializer sets it when a valorLimiteParecer element is read.
        ''' </summary>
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
        ''' Each class declares its own event and raiser, so handlers attached to a julgamentoED are
        ''' not told about changes made on its nested defesaRecursoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in defesaRecursoED, including the Specified flags.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so a handler subscribed to several instances can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
