' Defines two data classes that XmlSerializer converts to and from XML elements for a web service
' exchange: julgamentoED, which embeds a defesaRecursoED, and defesaRecursoED itself. Each value
' lives in a private field behind a public property. Each setter stores the value and then calls
' RaisePropertyChanged with the property's own name, so attached listeners hear of every
' assignment. Most value-type elements are paired with an XmlIgnore Boolean "Specified" property,
' which the serializer reads to decide whether to write the element and sets when it reads one
' back. No setter updates its Specified partner, so callers must set both before serializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    ''' <summary>
    ''' XmlType places julgamentoED in the service's schema namespace. Serializable permits runtime
    ''' serialization of its fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors. The child elements are written in ascending Order value, 0 through 25, whatever
    ''' order the fields are declared in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class julgamentoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for alegacao. No String field in either class has a Specified partner,
        ''' because XmlSerializer leaves out an element whose reference value is Nothing. An
        ''' unassigned string therefore never appears in the output.
        ''' </summary>
        Private alegacaoField As String
        
        Private chInternaTxtExecGpdField As String
        
        Private checklistField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Under Option Strict Off, an Integer such as 40000 assigned
        ''' to this property compiles, but the narrowing conversion throws OverflowException at run
        ''' time.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        ''' <summary>
        ''' Starts False, so a new object writes no codGddTpDefesaRecurso element even though the
        ''' field reads 0. It stays False until a caller sets it; assigning codGddTpDefesaRecurso
        ''' does not set it.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is 64-bit, unlike the Short and Integer codes around it. Callers passing this value
        ''' on to other members must not narrow it without a range check.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer code. Like the other Integer fields, it has a Specified partner, so 0 is sent
        ''' only when that flag is True.
        ''' </summary>
        Private codTextoExecGpdField As Integer
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field of the enum type. XmlSerializer writes it as the member's text form, not as a
        ''' number. Before assignment it holds the enum's zero value, which is sent only when
        ''' codigoEtapaK602FieldSpecified is True.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        ''' <summary>
        ''' Short code read back from the XML. If the element is absent, the field stays 0 and
        ''' codigoResultadoFieldSpecified stays False, so readers should test the flag before
        ''' trusting the 0.
        ''' </summary>
        Private codigoResultadoField As Short
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only value-type field in julgamentoED without a Specified partner, so its element is
        ''' always written. An object whose confirmaDeferimentoAutomatico was never assigned sends
        ''' false.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        ''' <summary>
        ''' Nested object reference; Nothing leaves the dadosSessao element out. defesaRecursoED has
        ''' its own dadosSessao, and nothing in these classes keeps the two the same.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Embedded defesaRecursoED, serialized as a child element laid out by that class's own
        ''' Order values. Its codGddTpDefesaRecurso, codProcessoPenalidade and nroIntDefesaRecurso
        ''' can differ from the same-named fields on this object, because no code copies between
        ''' them.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' Date is written as an xs:dateTime value. The field starts at the default Date value,
        ''' which is sent only if dthJulgamentoFieldSpecified is set.
        ''' </summary>
        Private dthJulgamentoField As Date
        
        ''' <summary>
        ''' Must be True for dthJulgamento to be written at all. When an incoming element carries a
        ''' date, the serializer sets this flag to True.
        ''' </summary>
        Private dthJulgamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no Specified partner; Nothing omits the element.
        ''' </summary>
        Private nrFolhaField As String
        
        ''' <summary>
        ''' Integer with a Specified partner, declared again with the same name and type in
        ''' defesaRecursoED.
        ''' </summary>
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer identifier for this record. If nroIntJulgamentoFieldSpecified is False, the
        ''' element is omitted even when the field holds a nonzero value.
        ''' </summary>
        Private nroIntJulgamentoField As Integer
        
        Private nroIntJulgamentoFieldSpecified As Boolean
        
        Private nroIntMotAltJulgField As Integer
        
        Private nroIntMotAltJulgFieldSpecified As Boolean
        
        Private nroIntMotCancJulgField As Integer
        
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer reference number. It sits beside the penaCnhED object reference, and the two are
        ''' serialized independently.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short value with a Specified partner; the same -32768 to 32767 range applies.
        ''' </summary>
        Private nroIntResultServGpdField As Short
        
        Private nroIntResultServGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-text string. Nothing in these classes checks its length against any other value.
        ''' </summary>
        Private observacaoField As String
        
        Private parecerField As String
        
        ''' <summary>
        ''' Nested penaCnhED reference, written as a child element only when not Nothing. Changes
        ''' made inside that object raise no PropertyChanged here.
        ''' </summary>
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' Nested processoPenalidadeED reference, also held by defesaRecursoED. XmlSerializer does
        ''' not track shared references. If one instance is assigned to both, it is written twice
        ''' and read back as two separate objects.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        ''' <summary>
        ''' Short value with a Specified partner.
        ''' </summary>
        Private tpJulgamentoField As Short
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes alegacao the first child element. Unqualified form writes the element name
        ''' without a namespace, even though the enclosing type is namespace-qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.alegacaoField = value
                ' Fires on every assignment, including one that repeats the current value. Callers
                ' that only want real changes must compare values themselves.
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
        ''' Order 3. If any property gains an Order, XmlSerializer requires every serialized
        ''' property of the type to have one, so a new element must also get an Order value.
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
        ''' XmlIgnore keeps the flag out of the XML. The serializer pairs it with
        ''' codGddTpDefesaRecurso because its name is that property name plus "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' Writing the flag raises its own notification, so setting a value and then its
                ' flag produces two PropertyChanged events.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 element carrying the 64-bit Long.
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
        
        ''' <summary>
        ''' For example, with codProcessoPenalidade = 123 and this flag left False, the output
        ''' contains no codProcessoPenalidade element at all.
        ''' </summary>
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
        ''' Enum-typed element at Order 6. An incoming value that matches no enum member makes
        ''' deserialization fail with an exception.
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
        
        ''' <summary>
        ''' When reading, the serializer sets this flag to True whenever a codigoEtapaK602 element
        ''' is present.
        ''' </summary>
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
        ''' No Specified partner, so this element is always present in the output.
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
        ''' Order 9; an element written only when dadosSessao is not Nothing.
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
        ''' The property name matches its type name. The element name comes from the property.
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
        ''' Order 11. The Date is emitted in XML dateTime form, and the serializer parses it on
        ''' read.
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
        ''' Reading an element such as dthJulgamento with a date value sets the date and this flag
        ''' to True. If the element is missing, both keep their defaults.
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
        ''' Order 14. For example, reading the element nroIntJulgamento with text 7 sets this
        ''' property to 7 and nroIntJulgamentoSpecified to True. Without that element, the property
        ''' is 0 and the flag is False.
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
        
        ''' <summary>
        ''' Callers that build a julgamentoED for sending must set this to True alongside
        ''' nroIntJulgamento, or the number is dropped.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 21. A nested object whose own properties are serialized inside this element.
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
        ''' Order 22; the same element name and type appear at Order 13 in defesaRecursoED.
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
        ''' Order 24. Short value whose Specified partner follows.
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
        ''' Order 25, the last element of julgamentoED. An element added after it needs Order 26 or
        ''' higher to be written last.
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
        ''' One event serves every property of this class; handlers tell properties apart by
        ''' PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications too. The string must match the property
        ''' name exactly, because listeners such as data bindings look the property up by that name.
        ''' Renaming a property without its string silently stops its updates.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects used only for
            ' serialization need no listener. Handlers run synchronously inside the setter, and an
            ' exception thrown by a handler leaves the setter after the field is already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same attribute set as julgamentoED, in the same namespace. defesaRecursoED's elements run
    ''' from Order 0 to Order 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class defesaRecursoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Duplicates the field of the same name in julgamentoED. The two objects hold separate
        ''' copies.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' 64-bit Long with a Specified partner, as in julgamentoED.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested reference, omitted from the XML when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date with a Specified partner; the element is written only when
        ''' dthDefesaRecursoFieldSpecified is True.
        ''' </summary>
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Date of this class, with its own Specified partner; no code compares it with
        ''' dthDefesaRecurso.
        ''' </summary>
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike confirmaDeferimentoAutomatico in julgamentoED, this Boolean has a Specified
        ''' partner. With the flag False, even an explicit False is left out. A reader then gets
        ''' False with the flag False, so it can tell an absent value from a sent false.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, not Boolean, despite sharing a prefix with the neighbouring Boolean field. Any
        ''' value in the Integer range is carried unchanged.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' String indicator with no Specified partner; Nothing omits it.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        ''' <summary>
        ''' Integer identifier with a Specified partner. It is also present in julgamentoED, where
        ''' it is set independently.
        ''' </summary>
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long number with a Specified partner. A value of 0 is written only if
        ''' nroProtocoloGpdFieldSpecified is True.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same type as julgamentoED.processoPenalidadeED. A julgamentoED whose defesaRecursoED is
        ''' filled in can carry two processoPenalidadeED elements at different depths.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' Integer with a Specified partner. Neither class reads this value, so no length check is
        ''' applied to alegacao.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a Specified partner, sent only when its flag is True.
        ''' </summary>
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a Specified partner, sent only when its flag is True.
        ''' </summary>
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0, the first element of defesaRecursoED; the same element name sits at Order 3 in
        ''' julgamentoED.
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
        ''' Excluded from the XML; the serializer pairs it with codGddTpDefesaRecurso by the
        ''' "Specified" name suffix.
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
        ''' Boolean element at Order 5, written only when indCancelaPorAntecipacaoSpecified is True.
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
        ''' For example, assigning indCancelaPorAntecipacao = True but leaving this flag False sends
        ''' nothing for the value.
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
        ''' Order 6; its presence in the output depends on indCancelaVirtualSpecified.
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
        ''' Orders 7 to 10 are strings with no Specified partners, so each is written exactly when
        ''' it is not Nothing.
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
        ''' Order 12; the Long is written only when its Specified flag is set.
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
        ''' Nested object at Order 13. Its contents go through processoPenalidadeED's own
        ''' serialization rules.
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
        ''' Orders 14 to 16 are Integers, each paired with a Specified flag that controls whether it
        ''' is written.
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
        ''' Event for this class alone; it is separate from julgamentoED's event even when a
        ''' defesaRecursoED is embedded there.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in julgamentoED: the name string must equal the property name. Each
        ''' setter passes its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs the handlers synchronously on the caller's thread after the field is updated;
            ' it does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
