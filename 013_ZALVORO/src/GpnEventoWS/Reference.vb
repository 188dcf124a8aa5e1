' Defines three record classes that XmlSerializer maps to and from XML elements in one fixed XML
' namespace: encerramentoProcessoPenalidadeED holds a documentoExternoED, which in turn holds a
' tipoDocumentoExternoED. Each value-type element is paired with a Boolean XxxSpecified property
' that decides whether the element is written at all. Strings and nested objects are left out when
' they are Nothing. Each setter stores the value and then raises PropertyChanged with the
' property's name, so listeners see every assignment. To reach the XML, a value and its Specified
' flag must both be set, and Option Strict On means narrowing conversions into the Short fields
' need explicit casts.
Option Strict On
Option Explicit On


Namespace GpnEventoWS
    
    ''' <summary>
    ''' Serialized members carry Order 0 through 12, so the XML element sequence is fixed by these
    ''' attributes and not by the order in which callers assign the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short maps to a 16-bit element, so only -32768 to 32767 fit. Under Option Strict an
        ''' Integer must be passed through CShort, which throws OverflowException for a value such
        ''' as 40000.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        ''' <summary>
        ''' Presence flag for codGddMotCancInfrField. It starts False, so a new object writes no
        ''' codGddMotCancInfr element even after a value is assigned, until this flag is set True.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Holds Date.MinValue when never assigned or when the element was absent on input, so test
        ''' dthEncerramentoSpecified rather than the date itself to tell whether a date was sent.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private indAlterouDocumentoField As Boolean
        
        Private indAlterouDocumentoFieldSpecified As Boolean
        
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntEncerrProcField As Integer
        
        Private nroIntEncerrProcFieldSpecified As Boolean
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        Private observacaoField As String
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an unqualified child element at position 0, only when
        ''' codGddMotCancInfrSpecified is True. For example, value 5 with the flag False writes
        ''' nothing, while the flag True writes a codGddMotCancInfr element containing 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                ' The setter never compares with the old value, so assigning the same number again
                ' still raises PropertyChanged. It also leaves codGddMotCancInfrSpecified
                ' untouched, so that flag must be set separately.
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with its element purely
        ''' by the name pattern member plus Specified, and sets it True when the element is read.
        ''' Renaming either half breaks the pairing, after which the element is written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Zero is a legitimate Long value here, which is why presence is tracked by the flag below
        ''' rather than by checking for 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reference-typed member with no Specified companion: Nothing means the element is omitted
        ''' on write, and a missing element leaves it Nothing on read. This session object is
        ''' independent of the one on the nested documentoExternoED, and setting one does not set
        ''' the other.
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
        ''' The nested record is written inline as this element, with its own children in their own
        ''' order. The setter stores the reference, so later edits to that object raise its own
        ''' PropertyChanged, not this record's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Date element at position 4; written only when dthEncerramentoSpecified is True,
        ''' otherwise the stored Date.MinValue never appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True together with dthEncerramento when sending a closing date. XmlSerializer sets
        ''' it True on read when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' False is both the default and a real answer, so only indAlterouDocumentoSpecified
        ''' distinguishes a sent False from an element that was not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested reason record written as element 6. It is omitted when Nothing, and no numeric
        ''' check ties it to nroIntMotEncerrPenl.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' The same identifier name exists on documentoExternoED. Nothing in these classes keeps
        ''' the two copies in step, so callers that need them equal must assign both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for nroIntDocExterno to be written; left False, the Integer stays out of
        ''' the XML even when non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 8, paired with nroIntEncerrProcSpecified like the other
        ''' value-type members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 9; its flag below controls whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element without a Specified flag: Nothing omits it, while an empty string still
        ''' produces an empty observacao element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Nested process record written as element 11. As with the other nested objects, it is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' Last serialized member, at position 12. A Short value, so Integer inputs need CShort
        ''' under Option Strict.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Presence flag for tpSituacao. Like every other Specified property here, it is excluded
        ''' from the XML and only steers whether tpSituacao is written.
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
        ''' Declared to satisfy INotifyPropertyChanged. Handlers run synchronously inside the setter
        ''' that triggered them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters also work on objects
        ''' that nobody observes, such as those created during deserialization.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me and the name is passed as given, so each setter's string literal
            ' must match its property name exactly for listeners that filter by name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Seventeen serialized members are ordered 0 through 16. Nine value-type members have
    ''' Specified flags, and the rest are strings or nested records that are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short value, so Integer sources need CShort under Option Strict, and values outside
        ''' -32768 to 32767 cannot be held.
        ''' </summary>
        Private codGddTipoProtocoloField As Short
        
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' This session reference belongs only to this document; it is not shared with the
        ''' enclosing encerramentoProcessoPenalidadeED.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoFatoField As String
        
        Private descricaoOrigemField As String
        
        ''' <summary>
        ''' dtImposicao, dthDoc and dthNovaDoc each have their own flag. A date left unflagged stays
        ''' Date.MinValue and is not written.
        ''' </summary>
        Private dtImposicaoField As Date
        
        Private dtImposicaoFieldSpecified As Boolean
        
        Private dthDocField As Date
        
        Private dthDocFieldSpecified As Boolean
        
        Private dthNovaDocField As Date
        
        Private dthNovaDocFieldSpecified As Boolean
        
        ''' <summary>
        ''' nomeDocto and nroDoc are plain text, so a document number keeps any leading zeros,
        ''' unlike the numeric identifiers below.
        ''' </summary>
        Private nomeDoctoField As String
        
        Private nroDocField As String
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same identifier name also appears on the nested tipoDocumentoExternoED. The two
        ''' values are stored separately and are not synchronized.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer
        
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private nroProcessoField As String
        
        ''' <summary>
        ''' Long protocol number paired with nroProtocoloFieldSpecified. Zero is storable but is
        ''' only written when the flag is True.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED
        
        Private tpDoctoEfeitoSuspensivoField As Short
        
        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean
        
        Private varaEDField As varaED
        
        ''' <summary>
        ''' When any serialized member has an Order, XmlSerializer requires all of them to have one.
        ''' A new property added to this class needs an Order value that fits into the 0 to 16
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property
        
        ''' <summary>
        ''' Only steers whether codGddTipoProtocolo is written. XmlSerializer sets it True on read
        ''' when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 1. Nothing omits it, and the reference is stored as given.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' First of three Date members. Each Date is written only when its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 5. If dthDocSpecified stays False, a value assigned here is kept in memory but
        ''' never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 6. It has its own flag, independent of dthDocSpecified, so sending one date does
        ''' not send the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 9. See nroIntDocExternoSpecified; setting only this value does not put it in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 10. It can differ from tipoDocumentoExternoED.nroIntTpDocExterno because the two
        ''' are separate fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 11, paired with nroIntVaraSpecified. No code links it to
        ''' varaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element with no presence flag. Nothing omits it, and an empty string writes an
        ''' empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 13. Long holds 64-bit protocol numbers, and writing depends on
        ''' nroProtocoloSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested type record written as element 14, with its own five-member layout defined in the
        ''' class below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element at position 15, written only when tpDoctoEfeitoSuspensivoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, at position 16. It is omitted when Nothing, like the other nested
        ''' references.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as the closing record. Handlers run synchronously on every
        ''' assignment, including assignments made during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must equal the property name, because listeners such as data bindings
        ''' match on the text.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Innermost record of this nesting, with five serialized members ordered 0 through 4. Only its
    ''' Integer identifier has a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested reference written as element 0. It is omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Kept as a String rather than a Boolean, so it serializes whatever text it holds. It has
        ''' no Specified flag, and Nothing omits the element.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTpDocExternoField As Integer
        
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        ''' Text element at position 2. Nothing omits it, while an empty string writes an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 4. Written only when nroIntTpDocExternoSpecified is True, so a stored zero or
        ''' other value is otherwise silent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property
        
        ''' <summary>
        ''' The only presence flag in this class, because nroIntTpDocExterno is its only value-type
        ''' member.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged in the same way as the two classes above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class funnels through here, so a listener sees one notification per
        ''' assignment, in the order the assignments happen.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
