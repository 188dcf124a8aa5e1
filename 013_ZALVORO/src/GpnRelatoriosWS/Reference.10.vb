Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' julgamentoED is one ruling record as the service exchanges it. XmlType places the type in
    ''' the service namespace, while Form Unqualified on each element keeps the child elements in no
    ''' namespace. Both must stay as they are for the service to recognise the elements.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class julgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields have no Specified companion. Leaving a string as Nothing leaves its
        ''' element out of the XML.
        ''' </summary>
        Private alegacaoField As String
        
        ''' <summary>
        ''' No constructor is declared, so Visual Basic supplies a public parameterless one, which
        ''' XmlSerializer needs in order to build instances on read. Every field therefore starts at
        ''' its type's default: Nothing for strings and nested records, 0 for numbers, False for
        ''' Booleans and flags.
        ''' </summary>
        Private chInternaTxtExecGpdField As String
        
        ''' <summary>
        ''' XmlSerializer works only through the public properties, never these private fields. A
        ''' value written straight into a field from inside the class is still serialized, but it
        ''' raises no PropertyChanged, so bound listeners miss it.
        ''' </summary>
        Private checklistField As String
        
        ''' <summary>
        ''' A Short spans -32,768 to 32,767. If the service sends this element with a larger number,
        ''' such as 40000, reading fails with an exception for the whole julgamentoED. The number is
        ''' not cut down to fit.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        ''' <summary>
        ''' codGddTpDefesaRecursoSpecified follows the XmlSerializer "Specified" pattern. The
        ''' serializer writes codGddTpDefesaRecurso only when this flag is True, and sets it to True
        ''' when it reads that element. A Short cannot be Nothing, so without the flag a missing
        ''' value and a real 0 would look the same. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' The flag is stored apart from the value. Setting it False leaves
                ' codGddTpDefesaRecursoField untouched, so setting it True again later sends the
                ' old value again.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is False on a new instance, so none of the value-typed elements of a fresh
        ''' julgamentoED are sent until their flags are set.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' XmlSerializer pairs a flag with its value purely by name: the value's property name plus
        ''' "Specified". If either property is renamed without the other, the pairing is lost
        ''' silently, and the value is then written on every serialization, including a meaningless
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                ' Assigning codProcessoPenalidade = 12345 without setting this flag still sends no
                ' element. Setting this flag True without ever assigning the value sends 0.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer spans -2,147,483,648 to 2,147,483,647. An incoming number outside that range
        ''' makes the read fail rather than wrap around.
        ''' </summary>
        Private codTextoExecGpdField As Integer
        
        ''' <summary>
        ''' After a read, check this flag before trusting codTextoExecGpd. The serializer sets it to
        ''' True only when the element was actually present in the XML.
        ''' </summary>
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
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' A new instance holds the enum's zero value. With codigoEtapaK602Specified True, writing
        ''' fails if that number is not one of the enum's named members, because XmlSerializer can
        ''' only write a member name.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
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
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        ''' <summary>
        ''' The XML element takes the property name codigoResultado. The field name plays no part in
        ''' it.
        ''' </summary>
        Private codigoResultadoField As Short
        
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
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because there is no flag, a read where this element is missing also leaves the value
        ''' False. After a read, a real false and an absent element cannot be told apart.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        ''' <summary>
        ''' Only assigning dadosSessao raises PropertyChanged on julgamentoED. Changes made later
        ''' inside the assigned object are not reported by this class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' When this is set, the whole defesaRecursoED is written as a nested element. Which of its
        ''' members appear is decided by that object's own Specified flags, not by the flags on
        ''' julgamentoED.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' If dthJulgamentoSpecified is True while the field was never assigned, the service
        ''' receives the year-one value rather than an absent date.
        ''' </summary>
        Private dthJulgamentoField As Date
        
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
        
        Private dthJulgamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nrFolha is carried as text, so leading zeros and non-digit characters are kept exactly
        ''' as assigned.
        ''' </summary>
        Private nrFolhaField As String
        
        Private nroIntDefesaRecursoField As Integer
        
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
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntJulgamento has its own flag. A fresh instance sends no nroIntJulgamento element
        ''' until that flag is True, even if the value was set.
        ''' </summary>
        Private nroIntJulgamentoField As Integer
        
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
        
        Private nroIntJulgamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each nroInt value pairs with its own flag, and setting one flag never sets another. To
        ''' send both nroIntMotAltJulg and nroIntMotCancJulg, both of their flags must be True.
        ''' </summary>
        Private nroIntMotAltJulgField As Integer
        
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
        
        Private nroIntMotAltJulgFieldSpecified As Boolean
        
        Private nroIntMotCancJulgField As Integer
        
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
        
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntPenaCnh is stored apart from the nested penaCnhED record, and nothing here
        ''' compares the two.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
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
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a Short, unlike its Integer neighbours. Under Option Strict Off, assigning an
        ''' Integer such as 40000 converts it implicitly and throws OverflowException, while values
        ''' up to 32,767 pass.
        ''' </summary>
        Private nroIntResultServGpdField As Short
        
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
        
        Private nroIntResultServGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Characters such as &lt; and &amp; in this text are escaped by the serializer on write
        ''' and restored on read. Callers store and receive the plain text.
        ''' </summary>
        Private observacaoField As String
        
        Private parecerField As String
        
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' julgamentoED holds processoPenalidadeED both here and inside defesaRecursoED. These are
        ''' two separate properties and may point to different objects or to the same one.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        ''' <summary>
        ''' tpJulgamento and tpSituacao are both Short with their own flags. Leaving either flag
        ''' False omits that element, whatever number the field holds.
        ''' </summary>
        Private tpJulgamentoField As Short
        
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
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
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
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires every serialized member of the
        ''' class to carry one. A new element therefore needs an Order and a place in the sequence 0
        ''' to 25. Elements are written in ascending Order, and on reading they are expected in that
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' Assigning Nothing drops the element from the next write. Assigning an empty
                ' string still writes an empty alegacao element, and reading that back gives an
                ' empty string, not Nothing.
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
                ' Every setter stores the value before it raises the event, so a handler that
                ' reads the property sees the new value.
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
        ''' This setter does not touch codGddTpDefesaRecursoSpecified. Assigning 3 here and leaving
        ''' the flag False sends no codGddTpDefesaRecurso element at all, so callers must set both.
        ''' The same applies to every value-typed property that has a Specified companion.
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
        ''' codProcessoPenalidade is a Long here and in defesaRecursoED. An Integer would overflow
        ''' above 2,147,483,647, so the two declarations should keep the same type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' This property is a Long in both classes, so copying it between julgamentoED and
                ' defesaRecursoED needs no conversion. Its flag must be copied as well for the
                ' element to be sent.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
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
        
        ''' <summary>
        ''' XmlSerializer writes an enum as the text name of its member, not as a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoEtapaK602() As codigoEtapaKGID602Enum
            Get
                Return Me.codigoEtapaK602Field
            End Get
            Set
                ' Any Integer cast to the enum is accepted here without a check. An undefined
                ' value fails only later, when the object is serialized.
                Me.codigoEtapaK602Field = value
                Me.RaisePropertyChanged("codigoEtapaK602")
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
        
        ''' <summary>
        ''' confirmaDeferimentoAutomatico has no Specified companion, so it is always written. A new
        ''' instance that never sets it sends false, not an absent element. Compare
        ''' indCancelaPorAntecipacao in defesaRecursoED, which can be left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property confirmaDeferimentoAutomatico() As Boolean
            Get
                Return Me.confirmaDeferimentoAutomaticoField
            End Get
            Set
                ' A Boolean is written as the text true or false.
                Me.confirmaDeferimentoAutomaticoField = value
                Me.RaisePropertyChanged("confirmaDeferimentoAutomatico")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference-typed elements such as dadosSessao need no Specified flag. Leaving the
        ''' reference as Nothing leaves the element out.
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
        ''' This nested record is independent of nroIntDefesaRecurso and codGddTpDefesaRecurso on
        ''' this class. Nothing here keeps the nested values and these values in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                ' Assigning a new defesaRecursoED replaces the nested record as a whole, and
                ' listeners receive only the name defesaRecursoED. Members changed inside the
                ' nested record are reported by that object's own event.
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        ''' <summary>
        ''' An unset Date holds 1/1/0001 00:00:00. It is only sent when dthJulgamentoSpecified is
        ''' True, and it is written as an xs:dateTime.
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
        ''' nroIntDefesaRecurso is also carried inside defesaRecursoED, and the two copies are
        ''' stored separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                ' Setting this value does not update defesaRecursoED.nroIntDefesaRecurso, and the
                ' reverse is also true. Code that needs both to agree must assign both.
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntJulgamento() As Integer
            Get
                Return Me.nroIntJulgamentoField
            End Get
            Set
                ' nroIntJulgamento has Order 14. On read it must come after nroIntDefesaRecurso
                ' and before nroIntMotAltJulg.
                Me.nroIntJulgamentoField = value
                Me.RaisePropertyChanged("nroIntJulgamento")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntResultServGpd() As Short
            Get
                Return Me.nroIntResultServGpdField
            End Get
            Set
                ' This is a Short property, so a caller holding an Integer must make sure the
                ' number fits before assigning it.
                Me.nroIntResultServGpdField = value
                Me.RaisePropertyChanged("nroIntResultServGpd")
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
                ' penaCnhED has no Specified flag. Whether it is sent depends only on whether a
                ' record is assigned.
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tpJulgamento() As Short
            Get
                Return Me.tpJulgamentoField
            End Get
            Set
                ' The setter has no range check. Any Short, negative numbers included, is stored
                ' and sent once tpJulgamentoSpecified is True.
                Me.tpJulgamentoField = value
                Me.RaisePropertyChanged("tpJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                ' tpSituacao carries Order 25, the highest in this class, so it is the last
                ' element written for a julgamentoED.
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter, including the Specified flags, reports its change through this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raises on every assignment, even when the new value equals the old one, because
        ''' there is no comparison. Setting a value and its Specified flag raises two events. The
        ''' name passed in must match the property name exactly, because binding matches by that
        ''' string. Renaming a property without changing its literal leaves listeners waiting on a
        ''' name that never arrives.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached. An instance
            ' that no one subscribes to, such as one just built by the serializer, raises without
            ' effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' defesaRecursoED is the defence or appeal record. It appears alone or nested in julgamentoED.
    ''' It has the same namespace, Specified pattern and change notification as julgamentoED, but
    ''' its own Order sequence from 0 to 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a separate copy of the value held in julgamentoED.codGddTpDefesaRecurso. To
        ''' carry a missing value across when copying, copy the Specified flag together with the
        ''' number.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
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
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field holds 0 until assigned. Like every flagged value in this class, it is sent
        ''' only when its flag is True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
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
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The session record here is independent of julgamentoED.dadosSessao. A nested
        ''' defesaRecursoED can carry its own session record or none.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dthDefesaRecursoField As Date
        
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
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing compares dthLimite with dthDefesaRecurso. A limit earlier than the filing date
        ''' is stored and sent as given.
        ''' </summary>
        Private dthLimiteField As Date
        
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
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCancelaPorAntecipacaoField is a Boolean that has a Specified flag, so False and "not
        ''' sent" are distinguishable. That differs from confirmaDeferimentoAutomatico in
        ''' julgamentoED.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        ''' <summary>
        ''' With this flag True and the value False, the element is written as false. With the flag
        ''' False, it is absent. After a read, both cases leave the value False and differ only in
        ''' this flag.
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
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCancelaVirtual is a number, while indCancelamento and indVirtual are strings. Its
        ''' absence is marked by its flag, theirs by Nothing.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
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
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The strings indCancelamento, indRecurso2, indVirtual and motivoExclusaoRecurso have no
        ''' flag. Leaving one as Nothing omits it, and an empty string sends an empty element.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        ''' <summary>
        ''' The element name nroIntDefesaRecurso also appears in julgamentoED. Each class owns its
        ''' own copy, and the copies are written inside different parent elements.
        ''' </summary>
        Private nroIntDefesaRecursoField As Integer
        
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
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        Private nroProtocoloGpdField As Long
        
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
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' This nested record is separate from julgamentoED.processoPenalidadeED and from
        ''' codProcessoPenalidade in this class. No code here keeps them consistent.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' A limit of 0 with its flag False is not sent at all. With the flag True, it is sent as
        ''' 0.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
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
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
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
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three valorLimite values each have their own flag, so any one of them can be sent
        ''' without the others.
        ''' </summary>
        Private valorLimiteParecerField As Integer
        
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
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering is per class and starts again at 0 here. It does not continue from
        ''' julgamentoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                ' codGddTpDefesaRecurso has Order 0, so it is the first element inside a
                ' defesaRecursoED. A new member placed before it would need its own Order and a
                ' renumbering of the sequence.
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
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
        ''' An unset dthDefesaRecurso holds 1/1/0001 and is only sent once dthDefesaRecursoSpecified
        ''' is True.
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
        
        ''' <summary>
        ''' dthLimite holds 1/1/0001 until set. It is only sent when dthLimiteSpecified is True.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indCancelaPorAntecipacao() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoField
            End Get
            Set
                ' On read, the serializer accepts true, false, 1 or 0 for this element, and it
                ' sets indCancelaPorAntecipacaoSpecified when the element is present.
                Me.indCancelaPorAntecipacaoField = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacao")
            End Set
        End Property
        
        ''' <summary>
        ''' indCancelaVirtual is an Integer, while indVirtual is a String. The two are separate
        ''' elements with separate types.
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
                ' Assigning 0 here is a real value, and it is sent only if
                ' nroIntDefesaRecursoSpecified is True.
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' nroProtocoloGpd is a Long, so protocol numbers above 2,147,483,647 still fit. For
        ''' example, 3,000,000,000 would overflow an Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                ' The setter has no check. Negative numbers and 0 are stored and sent once the
                ' flag is True.
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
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
        ''' The valorLimite values are only carried. Nothing in these classes checks the length of
        ''' alegacao, observacao or parecer in julgamentoED against them.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property valorLimiteObservacao() As Integer
            Get
                Return Me.valorLimiteObservacaoField
            End Get
            Set
                ' A limit is not checked against the other limits or against any text. For
                ' example, valorLimiteObservacao = -5 is stored and, with its flag True, sent.
                Me.valorLimiteObservacaoField = value
                Me.RaisePropertyChanged("valorLimiteObservacao")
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
        
        ''' <summary>
        ''' The event is raised on the same thread that runs the setter, so handlers run before the
        ''' assignment returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Like the julgamentoED version, this raises on every assignment, and the name string must
        ''' equal the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The field is already assigned when the event is raised. A handler that throws
            ' propagates the exception out of the setter, and the new value stays stored. During a
            ' read, such an exception also stops deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
