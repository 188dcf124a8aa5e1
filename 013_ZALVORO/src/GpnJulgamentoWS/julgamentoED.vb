' Holds one judgement record as a flat set of properties that XmlSerializer reads and writes as
' the XML body of a web-service message, and raises a change notification each time a property is
' set. Each value-type element except confirmaDeferimentoAutomatico has a companion Boolean
' ...Specified property that decides whether the element appears on the wire. String and object
' properties have no such flag and depend on Nothing to be left out. Callers must set both the
' value and its flag, because no setter touches the flag of its partner.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnJulgamentoWS

    ''' <summary>
    ''' Serializable permits runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' these accessors, and XmlType places the type in the service's XML namespace, so the
    ''' namespace must match the service contract or deserialization will not recognise the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class julgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start at the type's default values: Nothing for strings and objects, 0
        ''' for numbers, False for flags, and Date.MinValue for the date.
        ''' </summary>
        Private alegacaoField As String
        
        Private chInternaTxtExecGpdField As String
        
        Private checklistField As String
        
        ''' <summary>
        ''' Each numeric field is paired with the Boolean field that follows it. That flag starts
        ''' False, so the number stays off the wire until a caller or the deserializer sets it True.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTextoExecGpdField As Integer
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a member of codigoEtapaKGID602Enum. Its default is the enum's zero value, which is
        ''' written only once codigoEtapaK602FieldSpecified is True.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        Private codigoResultadoField As Short
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with no Specified partner, so it is written on every serialization, including
        ''' the default False.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        ''' <summary>
        ''' Nested message objects are stored by reference. When one is Nothing, XmlSerializer
        ''' leaves its element out because the attribute sets no IsNullable.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' Defaults to Date.MinValue. Without dthJulgamentoFieldSpecified set to True, that
        ''' placeholder is not sent.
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
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        Private tpJulgamentoField As Short
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers 0 to 25 fix the element sequence on output and on input, so a new property
        ''' needs its own Order value or the whole type fails to serialize. Unqualified form writes
        ''' each element name without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' Each setter stores the value and then raises PropertyChanged with the literal
                ' property name. It does not compare the old value with the new one, so assigning
                ' the same value still notifies.
                Me.alegacaoField = value
                ' The name passed must match the property name exactly, because binding listeners
                ' look properties up by this string. Renaming a property means changing this
                ' literal too.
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
        ''' Setting only this value does not send it. For example, assigning 3 while
        ''' codGddTpDefesaRecursoSpecified is False leaves the element out; the 3 is written only
        ''' once that flag is True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer uses any Boolean named
        ''' after a member plus "Specified" to decide whether to write that member, and sets it True
        ''' when the element arrives.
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
        
        ''' <summary>
        ''' A Long, unlike the other numeric members, which are Short or Integer. Its wire value
        ''' must fit 64 bits.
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
        ''' Controls only whether codProcessoPenalidade is emitted. Reading this flag after
        ''' deserialization tells a received 0 apart from an absent element.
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
        ''' XmlSerializer writes the enum member's name, not its number. An incoming value with no
        ''' matching member makes deserialization fail.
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
        ''' Governs codigoEtapaK602 in the same way. A False flag means the enum's default member
        ''' was not received.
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
        ''' Ordered ninth and always present on output, so a receiver cannot tell an explicit False
        ''' from an unset one.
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
        ''' Carries a nested sessionED element. The setter stores the reference given, so later
        ''' changes to that object through another reference show up here without raising this
        ''' class's PropertyChanged.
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
        ''' The property has the same name as its type. Inside this class, the bare name
        ''' defesaRecursoED can therefore mean either one, which matters when editing the code.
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
        ''' XmlSerializer writes this Date as an xs:dateTime string. The time and Kind of the stored
        ''' value shape the text that is sent.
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
        ''' When True with no date assigned, the output carries Date.MinValue rather than leaving
        ''' the element out.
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
        ''' Stored as a string, so whatever text is assigned is passed through without numeric
        ''' checks.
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
        ''' Integer identifiers in this block each have a Specified partner. On input, a missing
        ''' element leaves the number at 0 and its flag at False.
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
        ''' Identifier of the judgement. To send it, set both this value and
        ''' nroIntJulgamentoSpecified to True.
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
        ''' Declared as Short, so values outside -32768 to 32767 cannot be held. Because Option
        ''' Strict is Off, an Integer assigned here converts at run time and throws
        ''' OverflowException when out of range.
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
        
        ''' <summary>
        ''' Another nested object sharing its type's name. Set to Nothing to leave the element out
        ''' of the message.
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
        ''' Holds the nested processoPenalidadeED object. This is separate from the numeric
        ''' codProcessoPenalidade; the class keeps the two independently and does not check that
        ''' they agree.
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
        ''' Short code sent only when tpJulgamentoSpecified is True. This class gives the numeric
        ''' range no meaning.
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
        ''' Last element in the sequence, at Order 25. Any element appended after it needs Order 26
        ''' or higher.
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
        ''' Like every Specified setter here, this one raises its own PropertyChanged with a name
        ''' ending in "Specified". Listeners therefore see two notifications when a caller sets both
        ''' a value and its flag.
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
        ''' Implements INotifyPropertyChanged, so data-binding code can subscribe. XmlSerializer
        ''' does not serialize the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on instances
            ' nobody listens to. Handlers run synchronously on the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
