' Defines three data classes that XmlSerializer turns into XML elements in one namespace and reads
' back from it. Each class keeps its values in private fields behind public properties, and every
' setter stores the value and then raises PropertyChanged. Elements are written in the fixed
' sequence given by each Order value, and child names carry no namespace prefix. Optional
' value-typed elements are paired with an ignored Boolean property ending in Specified that
' decides whether the element is written, so callers set both halves of a pair. efeitoSuspensivoED
' nests a controlePropriedadesOrg through its controlePropriedades property, and the first two
' classes each carry a sessionED.
Option Strict On
Option Explicit On


Namespace GpnControleInfracaoWS
    
    ''' <summary>
    ''' Holds twenty elements, Order 0 through 19, and thirteen Specified flags. ativa and suspensa
    ''' are value types with no flag, so they are always written. The reference-typed dadosSessao
    ''' and the strings nome, rg, serie and ufCnh are governed by Nothing instead.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' makes the designer open the class as code. Without a TypeName, XmlType takes the class name
    ''' as the XML type name, so renaming the class changes the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.example/")>  _
    Public Class infracao162PesqED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no Specified companion, so its value is always serialized and a new instance sends
        ''' false.
        ''' </summary>
        Private ativaField As Boolean
        
        ''' <summary>
        ''' Stays 0 until assigned. Whether it is sent depends only on cnhCondFieldSpecified, never
        ''' on whether the value is 0.
        ''' </summary>
        Private cnhCondField As Long
        
        ''' <summary>
        ''' Starts False, so a freshly constructed instance omits the cnhCond element entirely.
        ''' </summary>
        Private cnhCondFieldSpecified As Boolean
        
        Private codGddSituacPenlField As Short
        
        Private codGddSituacPenlFieldSpecified As Boolean
        
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it has no Specified flag. The element is left out when this is
        ''' Nothing, the same rule the String fields in this class follow.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' SByte holds only -128 to 127, so values from wider integers need an explicit narrowing
        ''' conversion under Option Strict On.
        ''' </summary>
        Private detConsistenciaField As SByte
        
        Private detConsistenciaFieldSpecified As Boolean
        
        Private indConvField As Integer
        
        Private indConvFieldSpecified As Boolean
        
        Private indInclCancField As SByte
        
        Private indInclCancFieldSpecified As Boolean
        
        Private indJudicialField As Integer
        
        Private indJudicialFieldSpecified As Boolean
        
        Private indSituacaoField As Integer
        
        Private indSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing omits the element, while an empty string still produces an empty nome element,
        ''' so the two reach the service differently.
        ''' </summary>
        Private nomeField As String
        
        Private ordemField As SByte
        
        Private ordemFieldSpecified As Boolean
        
        Private rgField As String
        
        Private samdDocField As Integer
        
        Private samdDocFieldSpecified As Boolean
        
        Private serieField As String
        
        Private suspensaField As Boolean
        
        Private tipoDocField As SByte
        
        Private tipoDocFieldSpecified As Boolean
        
        Private ufCnhField As String
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires Order on every serialized
        ''' member of the class. Keep the sequence intact when adding a property, or building the
        ''' serializer fails. Order 0 makes ativa the first child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativa() As Boolean
            Get
                ' Returns the stored value directly. Nothing here distinguishes a value that was
                ' deserialized from the default false.
                Return Me.ativaField
            End Get
            Set
                ' The field is stored before the event is raised, so any handler that reads ativa
                ' sees the new value.
                Me.ativaField = value
                ' Fires on every assignment, even when the new value equals the old one, because
                ' no comparison is made.
                Me.RaisePropertyChanged("ativa")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. Assigning this property does not set cnhCondSpecified, so the value is silently
        ''' dropped on serialization unless the flag is set too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCond() As Long
            Get
                Return Me.cnhCondField
            End Get
            Set
                ' Only the value changes here. The paired flag stays as it was, which is how a
                ' value can be held but not sent.
                Me.cnhCondField = value
                Me.RaisePropertyChanged("cnhCond")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer consults it by the name
        ''' pattern to decide whether cnhCond is written. Example: cnhCond = 123 with the flag False
        ''' writes no element, while cnhCond = 0 with the flag True writes a cnhCond element with
        ''' text 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhCondSpecified() As Boolean
            Get
                Return Me.cnhCondFieldSpecified
            End Get
            Set
                Me.cnhCondFieldSpecified = value
                ' Raised under the flag's own name, so a listener watching only cnhCond is not
                ' told when the flag flips.
                Me.RaisePropertyChanged("cnhCondSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Like the other numeric elements, it travels only when
        ''' codGddSituacPenlSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddSituacPenl() As Short
            Get
                Return Me.codGddSituacPenlField
            End Get
            Set
                Me.codGddSituacPenlField = value
                Me.RaisePropertyChanged("codGddSituacPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading XML, the serializer sets this to True only if a codGddSituacPenl element
        ''' was present. A False flag with a 0 value therefore means the element was absent, not
        ''' that it held 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacPenlSpecified() As Boolean
            Get
                Return Me.codGddSituacPenlFieldSpecified
            End Get
            Set
                Me.codGddSituacPenlFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3, Integer. Sent only when codOatSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A property with the same name exists in efeitoSuspensivoED at Order 2. The two are
        ''' separate fields on separate objects, and nothing copies one to the other.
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
        
        ''' <summary>
        ''' Long, Order 5. As with every paired element, set cpfSpecified as well or the number is
        ''' not transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Example on reading: XML without a cpf element leaves cpf at 0 and this flag False, while
        ''' XML holding cpf with text 0 leaves cpf at 0 and this flag True. Check the flag to tell
        ''' the two cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. PropertyChanged fires only when this property is reassigned, not when members
        ''' inside the assigned sessionED change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' Order 7. Under Option Strict On, putting an Integer here needs CSByte. At run time
        ''' CSByte of an Integer holding 200 raises OverflowException, because SByte stops at 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property detConsistencia() As SByte
            Get
                Return Me.detConsistenciaField
            End Get
            Set
                Me.detConsistenciaField = value
                Me.RaisePropertyChanged("detConsistencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property detConsistenciaSpecified() As Boolean
            Get
                Return Me.detConsistenciaFieldSpecified
            End Get
            Set
                Me.detConsistenciaFieldSpecified = value
                Me.RaisePropertyChanged("detConsistenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. Paired with indConvSpecified, so a value left unflagged is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indConv() As Integer
            Get
                Return Me.indConvField
            End Get
            Set
                Me.indConvField = value
                Me.RaisePropertyChanged("indConv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indConvSpecified() As Boolean
            Get
                Return Me.indConvFieldSpecified
            End Get
            Set
                Me.indConvFieldSpecified = value
                Me.RaisePropertyChanged("indConvSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 9, with the same -128 to 127 range and explicit-conversion rule as
        ''' detConsistencia.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indInclCanc() As SByte
            Get
                Return Me.indInclCancField
            End Get
            Set
                Me.indInclCancField = value
                Me.RaisePropertyChanged("indInclCanc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indInclCancSpecified() As Boolean
            Get
                Return Me.indInclCancFieldSpecified
            End Get
            Set
                Me.indInclCancFieldSpecified = value
                Me.RaisePropertyChanged("indInclCancSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10. Serialized only while indJudicialSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indJudicial() As Integer
            Get
                Return Me.indJudicialField
            End Get
            Set
                Me.indJudicialField = value
                Me.RaisePropertyChanged("indJudicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indJudicialSpecified() As Boolean
            Get
                Return Me.indJudicialFieldSpecified
            End Get
            Set
                Me.indJudicialFieldSpecified = value
                Me.RaisePropertyChanged("indJudicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. An unflagged value is indistinguishable on the wire from an absent one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indSituacao() As Integer
            Get
                Return Me.indSituacaoField
            End Get
            Set
                Me.indSituacaoField = value
                Me.RaisePropertyChanged("indSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when an indSituacao element is read. Callers set it themselves
        ''' when sending.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSituacaoSpecified() As Boolean
            Get
                Return Me.indSituacaoFieldSpecified
            End Get
            Set
                Me.indSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("indSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. A string, so Nothing suppresses the element and no Specified flag exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 13, paired with ordemSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property ordem() As SByte
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemSpecified() As Boolean
            Get
                Return Me.ordemFieldSpecified
            End Get
            Set
                Me.ordemFieldSpecified = value
                Me.RaisePropertyChanged("ordemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. A string with no flag, so it is written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property rg() As String
            Get
                Return Me.rgField
            End Get
            Set
                Me.rgField = value
                Me.RaisePropertyChanged("rg")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15. Sent only when samdDocSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property samdDoc() As Integer
            Get
                Return Me.samdDocField
            End Get
            Set
                Me.samdDocField = value
                Me.RaisePropertyChanged("samdDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDocSpecified() As Boolean
            Get
                Return Me.samdDocFieldSpecified
            End Get
            Set
                Me.samdDocFieldSpecified = value
                Me.RaisePropertyChanged("samdDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16. Written whenever it is not Nothing, including as an empty element for an empty
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
                Me.RaisePropertyChanged("serie")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17. A Boolean with no Specified pair, so this element is always present in the
        ''' output, false by default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property suspensa() As Boolean
            Get
                Return Me.suspensaField
            End Get
            Set
                Me.suspensaField = value
                Me.RaisePropertyChanged("suspensa")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 18. Wider integer sources need CSByte, which overflows above 127 or below
        ''' -128.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tipoDoc() As SByte
            Get
                Return Me.tipoDocField
            End Get
            Set
                Me.tipoDocField = value
                Me.RaisePropertyChanged("tipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocSpecified() As Boolean
            Get
                Return Me.tipoDocFieldSpecified
            End Get
            Set
                Me.tipoDocFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19 is the last element of this type. A new property appended after it needs Order
        ''' 20 to keep the sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property ufCnh() As String
            Get
                Return Me.ufCnhField
            End Get
            Set
                Me.ufCnhField = value
                Me.RaisePropertyChanged("ufCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning any property on this class raises this event, including the Specified flags.
        ''' RaiseEvent does nothing when no handler is attached, as on objects just produced by the
        ''' deserializer.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously on the thread of the setter. An exception thrown by a handler
        ''' escapes the setter after the field has already been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds seventeen elements, Order 0 through 16. Every value-typed element here has a Specified
    ''' flag. The nested controlePropriedadesOrg and the three documentoExternoED references are
    ''' left out when Nothing. The three documentoExternoED properties are serialized under their
    ''' own element names at Orders 5, 6 and 7, and nothing in this class links them to
    ''' nroIntDocExtInc or nroIntDocExtLib.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.example/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short at Order 0, sent only when codGddMotEfeitoSuspFieldSpecified is True.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested object's own elements appear as children of the controlePropriedades element
        ''' at Order 3. Its PropertyChanged events are separate from this class's.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This field and the two that follow share one type but are independent. Assigning one
        ''' does not populate the others.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue. Without dthLiberacaoFieldSpecified that default would
        ''' be indistinguishable from a real value, so the flag governs whether it is sent.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0. Like every paired property in this class, its value reaches the XML only when
        ''' its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotEfeitoSusp() As Short
            Get
                Return Me.codGddMotEfeitoSuspField
            End Get
            Set
                Me.codGddMotEfeitoSuspField = value
                Me.RaisePropertyChanged("codGddMotEfeitoSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotEfeitoSuspSpecified() As Boolean
            Get
                Return Me.codGddMotEfeitoSuspFieldSpecified
            End Get
            Set
                Me.codGddMotEfeitoSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. Independent of codGddMotEfeitoSusp, so each keeps its own flag and either may
        ''' be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotLiberSusp() As Short
            Get
                Return Me.codGddMotLiberSuspField
            End Get
            Set
                Me.codGddMotLiberSuspField = value
                Me.RaisePropertyChanged("codGddMotLiberSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotLiberSuspSpecified() As Boolean
            Get
                Return Me.codGddMotLiberSuspFieldSpecified
            End Get
            Set
                Me.codGddMotLiberSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberSuspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        
        ''' <summary>
        ''' Order 3. Setting a new controlePropriedadesOrg raises PropertyChanged here, but later
        ''' edits to that object raise events only on the nested object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. Nothing leaves the element out, since a reference type has no Specified pair.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Nothing omits the element regardless of nroIntDocExtInc or its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property documentoExternoEDInc() As documentoExternoED
            Get
                Return Me.documentoExternoEDIncField
            End Get
            Set
                Me.documentoExternoEDIncField = value
                Me.RaisePropertyChanged("documentoExternoEDInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Serialized independently of nroIntDocExtLib.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property documentoExternoEDLib() As documentoExternoED
            Get
                Return Me.documentoExternoEDLibField
            End Get
            Set
                Me.documentoExternoEDLibField = value
                Me.RaisePropertyChanged("documentoExternoEDLib")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8. The Kind of the assigned Date influences how the time-zone part is written. Set
        ''' dthLiberacaoSpecified to True or the date is not sent at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading XML, True means a dthLiberacao element was present. False leaves
        ''' dthLiberacao at Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Same pairing and time-zone behaviour as dthLiberacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthSuspensao() As Date
            Get
                Return Me.dthSuspensaoField
            End Get
            Set
                Me.dthSuspensaoField = value
                Me.RaisePropertyChanged("dthSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSuspensaoSpecified() As Boolean
            Get
                Return Me.dthSuspensaoFieldSpecified
            End Get
            Set
                Me.dthSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 10, written only while nroIntDocExtIncSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntDocExtInc() As Integer
            Get
                Return Me.nroIntDocExtIncField
            End Get
            Set
                Me.nroIntDocExtIncField = value
                Me.RaisePropertyChanged("nroIntDocExtInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtIncSpecified() As Boolean
            Get
                Return Me.nroIntDocExtIncFieldSpecified
            End Get
            Set
                Me.nroIntDocExtIncFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 11, governed by nroIntDocExtLibSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDocExtLib() As Integer
            Get
                Return Me.nroIntDocExtLibField
            End Get
            Set
                Me.nroIntDocExtLibField = value
                Me.RaisePropertyChanged("nroIntDocExtLib")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExtLibSpecified() As Boolean
            Get
                Return Me.nroIntDocExtLibFieldSpecified
            End Get
            Set
                Me.nroIntDocExtLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtLibSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. Reading XML without this element leaves it at 0 and its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
                Return Me.nroIntEfeitoSuspensivoField
            End Get
            Set
                Me.nroIntEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.nroIntEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.nroIntEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. A string, so Nothing omits it and an empty string yields an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property observacaoEfeito() As String
            Get
                Return Me.observacaoEfeitoField
            End Get
            Set
                Me.observacaoEfeitoField = value
                Me.RaisePropertyChanged("observacaoEfeito")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14, with the same Nothing-versus-empty rule as observacaoEfeito.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property observacaoLiberacao() As String
            Get
                Return Me.observacaoLiberacaoField
            End Get
            Set
                Me.observacaoLiberacaoField = value
                Me.RaisePropertyChanged("observacaoLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 15. Explicit CSByte conversion is needed from wider integers, and it
        ''' overflows outside -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpEfeitoSuspensivo() As SByte
            Get
                Return Me.tpEfeitoSuspensivoField
            End Get
            Set
                Me.tpEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.tpEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 16, the last element of this type, governed by tpSituacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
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
        ''' Every setter in this class raises this event after storing, including Specified flags,
        ''' without comparing old and new values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Runs handlers synchronously. A throwing handler leaves the already-stored value in place
        ''' and propagates out of the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds eight elements, Order 0 through 7, appearing as children of efeitoSuspensivoED's
    ''' controlePropriedades element when nested there. ctrDthAtu, ctrDthInc, ctrUsuAtu and
    ''' ctrUsuInc have Specified flags. The four strings are omitted only when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.example/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to Date.MinValue, and is sent only when ctrDthAtuFieldSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string with no flag, written whenever it is not Nothing.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long defaulting to 0. Its flag, not its value, decides whether it is serialized.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0. Setting the date alone leaves ctrDthAtuSpecified False and the element unsent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, independent of ctrDthAtu. Each date has its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 2 through 5 are plain strings and never need a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Assign ctrUsuAtuSpecified as well when this value must reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 is the last element here. Reading XML without it leaves 0 with
        ''' ctrUsuIncSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to a nested instance must attach here. The parent efeitoSuspensivoED does
        ''' not forward these events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and subclasses raise the event. Handlers run synchronously
        ''' within the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
