' Declares three XML-serializable data classes that hold no logic beyond storing values and
' announcing changes. controleInfracaoED carries an array of processoPenalidadeInfracaoED, and
' processoPenalidadeInfracaoReavaliacaoED nests one controleInfracaoED plus one
' processoPenalidadeInfracaoED, so one reassessment object can hold a whole tree of the other two.
' XmlSerializer reads and writes them: each Order argument fixes element sequence, and each
' value-type element is paired with an XmlIgnore'd Specified flag that decides whether it is
' written and records whether it was read. Each setter stores its value and then raises
' PropertyChanged with the property's own name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' opens the class in code view rather than a designer. The XmlType namespace is the XML
    ''' namespace the serializer uses for this type. Serializable allows formatter-based
    ''' serialization alongside XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class processoPenalidadeInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type field below that has a matching ...FieldSpecified Boolean uses the
        ''' serializer's Specified pattern. A value type can never be Nothing, so the flag alone
        ''' says whether the element exists: False means "absent", even when the value field holds a
        ''' real number.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        Private codInfrKsit521Field As Integer
        
        Private codInfrKsit521FieldSpecified As Boolean
        
        Private codOatKsit521Field As Integer
        
        Private codOatKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified companion. Nothing is the only
        ''' "absent" signal, and XmlSerializer omits a Nothing element because IsNullable is not set
        ''' on it.
        ''' </summary>
        Private controlePropriedadesField As ZALVORO.GpnProcessoPenalidadeWS.controlePropriedadesOrg
        
        ''' <summary>
        ''' Holds a sessionED instance. The same kind of field appears separately in all three
        ''' classes, and nothing here links or copies one object's dadosSessao into a nested
        ''' object's.
        ''' </summary>
        Private dadosSessaoField As ZALVORO.GpnProcessoPenalidadeWS.sessionED
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, which is a real date. Only
        ''' dthLimReativacaoFieldSpecified tells the serializer whether to emit it, so callers must
        ''' not treat MinValue as "missing" without also checking the flag.
        ''' </summary>
        Private dthLimReativacaoField As Date
        
        Private dthLimReativacaoFieldSpecified As Boolean
        
        Private hmsInfrKsit521Field As Integer
        
        Private hmsInfrKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' The three ind... strings are emitted whenever they are not Nothing. An empty string
        ''' still produces an empty element, while Nothing produces none.
        ''' </summary>
        Private indAtivoField As String
        
        Private indCondutorField As String
        
        Private indReutilizadaField As String
        
        Private nroIntContrInfrField As Integer
        
        Private nroIntContrInfrFieldSpecified As Boolean
        
        Private nroIntProcPenlInfrField As Integer
        
        Private nroIntProcPenlInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' The sequence value is held as a 64-bit Long here, while the other counters in this class
        ''' are Integer or smaller.
        ''' </summary>
        Private nseqInfrKsit521Field As Long
        
        Private nseqInfrKsit521FieldSpecified As Boolean
        
        Private nsuAinfrKsit521Field As String
        
        ''' <summary>
        ''' SByte limits pontuacao to -128 through 127. An incoming element with a value such as 200
        ''' cannot be read into this field and makes deserialization fail, rather than being
        ''' truncated.
        ''' </summary>
        Private pontuacaoField As SByte
        
        Private pontuacaoFieldSpecified As Boolean
        
        Private samdInfrKsit521Field As Integer
        
        Private samdInfrKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this element first inside the type; the numbers run 0 to 15 in this class.
        ''' Once one member carries an Order, XmlSerializer requires an Order on every serialized
        ''' member, so a new property here needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read
                ' codGddMotCancInfr see the new value. The event fires even when the new value
                ' equals the old one.
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by its
        ''' name, the property name plus "Specified", and uses it for the codGddMotCancInfr element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                ' Setting codGddMotCancInfr does not set this flag. A caller that assigns 3
                ' without also setting codGddMotCancInfrSpecified = True sends no
                ' codGddMotCancInfr element at all. On reading, the serializer sets this flag to
                ' True only when the element was present.
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codInfrKsit521() As Integer
            Get
                Return Me.codInfrKsit521Field
            End Get
            Set
                ' Assigning a value and then its flag raises two separate PropertyChanged
                ' notifications, in that order, one per property name.
                Me.codInfrKsit521Field = value
                Me.RaisePropertyChanged("codInfrKsit521")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codInfrKsit521Specified() As Boolean
            Get
                Return Me.codInfrKsit521FieldSpecified
            End Get
            Set
                Me.codInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codInfrKsit521Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOatKsit521() As Integer
            Get
                Return Me.codOatKsit521Field
            End Get
            Set
                Me.codOatKsit521Field = value
                Me.RaisePropertyChanged("codOatKsit521")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatKsit521Specified() As Boolean
            Get
                Return Me.codOatKsit521FieldSpecified
            End Get
            Set
                Me.codOatKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codOatKsit521Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' controlePropriedadesOrg is used only as an opaque nested object here; when it is Nothing
        ''' the element is left out, and when present its own members are serialized inside this
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As ZALVORO.GpnProcessoPenalidadeWS.controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places this nested session element between controlePropriedades and
        ''' dthLimReativacao; reordering the Order numbers changes the XML element sequence the
        ''' other side must expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As ZALVORO.GpnProcessoPenalidadeWS.sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' With no DataType argument, the serializer writes this Date as an XML dateTime value. It
        ''' is written only when dthLimReativacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthLimReativacao() As Date
            Get
                Return Me.dthLimReativacaoField
            End Get
            Set
                Me.dthLimReativacaoField = value
                Me.RaisePropertyChanged("dthLimReativacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimReativacaoSpecified() As Boolean
            Get
                Return Me.dthLimReativacaoFieldSpecified
            End Get
            Set
                ' After deserialization this flag is True if the XML contained dthLimReativacao,
                ' letting callers distinguish a received Date.MinValue from a date that was never
                ' sent.
                Me.dthLimReativacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLimReativacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property hmsInfrKsit521() As Integer
            Get
                Return Me.hmsInfrKsit521Field
            End Get
            Set
                Me.hmsInfrKsit521Field = value
                Me.RaisePropertyChanged("hmsInfrKsit521")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsInfrKsit521Specified() As Boolean
            Get
                Return Me.hmsInfrKsit521FieldSpecified
            End Get
            Set
                Me.hmsInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("hmsInfrKsit521Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified companion exists for String members; the null check on the value decides
        ''' emission instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indCondutor() As String
            Get
                Return Me.indCondutorField
            End Get
            Set
                Me.indCondutorField = value
                Me.RaisePropertyChanged("indCondutor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indReutilizada() As String
            Get
                Return Me.indReutilizadaField
            End Get
            Set
                Me.indReutilizadaField = value
                Me.RaisePropertyChanged("indReutilizada")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer here, while controleInfracaoED declares nroIntContrInfr as Long. Copying from
        ''' the Long property into this one needs a narrowing conversion, which throws an
        ''' OverflowException in Visual Basic when the value exceeds Integer.MaxValue (2147483647).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntContrInfr() As Integer
            Get
                Return Me.nroIntContrInfrField
            End Get
            Set
                Me.nroIntContrInfrField = value
                Me.RaisePropertyChanged("nroIntContrInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContrInfrSpecified() As Boolean
            Get
                Return Me.nroIntContrInfrFieldSpecified
            End Get
            Set
                Me.nroIntContrInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntContrInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Also present with the same Integer type in processoPenalidadeInfracaoReavaliacaoED, but
        ''' the two copies are independent fields and nothing keeps them equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntProcPenlInfr() As Integer
            Get
                Return Me.nroIntProcPenlInfrField
            End Get
            Set
                Me.nroIntProcPenlInfrField = value
                Me.RaisePropertyChanged("nroIntProcPenlInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcPenlInfrSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlInfrFieldSpecified
            End Get
            Set
                Me.nroIntProcPenlInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcPenlInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 places the Long sequence element after nroIntProcPenlInfr and before
        ''' nsuAinfrKsit521.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nseqInfrKsit521() As Long
            Get
                Return Me.nseqInfrKsit521Field
            End Get
            Set
                Me.nseqInfrKsit521Field = value
                Me.RaisePropertyChanged("nseqInfrKsit521")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nseqInfrKsit521Specified() As Boolean
            Get
                Return Me.nseqInfrKsit521FieldSpecified
            End Get
            Set
                Me.nseqInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("nseqInfrKsit521Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' A String with no Specified flag: Nothing means the element is omitted, and any text,
        ''' including digits, is carried as-is without numeric validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nsuAinfrKsit521() As String
            Get
                Return Me.nsuAinfrKsit521Field
            End Get
            Set
                Me.nsuAinfrKsit521Field = value
                Me.RaisePropertyChanged("nsuAinfrKsit521")
            End Set
        End Property
        
        ''' <summary>
        ''' A received pontuacao of 5 arrives as pontuacao = 5 with pontuacaoSpecified = True; when
        ''' the element is absent, pontuacao stays 0 and the flag stays False, so 0 alone does not
        ''' prove a score of zero was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property pontuacao() As SByte
            Get
                Return Me.pontuacaoField
            End Get
            Set
                Me.pontuacaoField = value
                Me.RaisePropertyChanged("pontuacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag while pontuacao keeps a non-zero value suppresses the element on the
        ''' next serialization without losing the stored number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pontuacaoSpecified() As Boolean
            Get
                Return Me.pontuacaoFieldSpecified
            End Get
            Set
                Me.pontuacaoFieldSpecified = value
                Me.RaisePropertyChanged("pontuacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 makes this the last element of the type, so an appended property should use
        ''' Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property samdInfrKsit521() As Integer
            Get
                Return Me.samdInfrKsit521Field
            End Get
            Set
                Me.samdInfrKsit521Field = value
                Me.RaisePropertyChanged("samdInfrKsit521")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfrKsit521Specified() As Boolean
            Get
                Return Me.samdInfrKsit521FieldSpecified
            End Get
            Set
                Me.samdInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("samdInfrKsit521Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all properties; handlers tell changes apart by
        ''' PropertyChangedEventArgs.PropertyName, which is always the literal string passed by the
        ''' setter.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications through the same event. It is
        ''' called synchronously inside each setter, so a handler that throws aborts the set after
        ''' the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters work
            ' without any subscriber. A new PropertyChangedEventArgs is created on every call.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups an array of processoPenalidadeInfracaoED with a processoPenalidadeED and four Short
    ''' point counters, using the same Specified flags and change notifications as the class above.
    ''' No member computes or checks the counters against the array; each is only stored and
    ''' serialized as given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class controleInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codSddKsit548Field As Long
        
        Private codSddKsit548FieldSpecified As Boolean
        
        Private dadosSessaoField As ZALVORO.GpnProcessoPenalidadeWS.sessionED
        
        Private indAtivoField As String
        
        Private nroIntContrInfrField As Long
        
        Private nroIntContrInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' An array, so its length is fixed once assigned. Adding an entry means building a new
        ''' array and assigning it through penalidadeInfracaoLista so that the change is announced.
        ''' </summary>
        Private penalidadeInfracaoListaField() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeInfracaoED
        
        ''' <summary>
        ''' Same processoPenalidadeED type as the field of the same name in
        ''' processoPenalidadeInfracaoReavaliacaoED. Each class keeps its own reference, and the
        ''' shown code never copies or shares between them.
        ''' </summary>
        Private processoPenalidadeEDField As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
        
        ''' <summary>
        ''' Short holds -32768 through 32767, so each point counter must stay within that range when
        ''' it is assigned and when it is read from XML.
        ''' </summary>
        Private qtdPontosBaixadosField As Short
        
        Private qtdPontosBaixadosFieldSpecified As Boolean
        
        Private qtdPontosSuspensosField As Short
        
        Private qtdPontosSuspensosFieldSpecified As Boolean
        
        Private qtdPontosTotalField As Short
        
        Private qtdPontosTotalFieldSpecified As Boolean
        
        Private qtdPontosValidosField As Short
        
        Private qtdPontosValidosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 here applies only within controleInfracaoED; each class numbers its own elements
        ''' from 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSddKsit548() As Long
            Get
                Return Me.codSddKsit548Field
            End Get
            Set
                Me.codSddKsit548Field = value
                Me.RaisePropertyChanged("codSddKsit548")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSddKsit548Specified() As Boolean
            Get
                Return Me.codSddKsit548FieldSpecified
            End Get
            Set
                Me.codSddKsit548FieldSpecified = value
                Me.RaisePropertyChanged("codSddKsit548Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate sessionED slot from the one each item of penalidadeInfracaoLista may carry;
        ''' both are serialized if set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As ZALVORO.GpnProcessoPenalidadeWS.sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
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
        ''' Long here, wider than the Integer property of the same name in
        ''' processoPenalidadeInfracaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntContrInfr() As Long
            Get
                Return Me.nroIntContrInfrField
            End Get
            Set
                Me.nroIntContrInfrField = value
                Me.RaisePropertyChanged("nroIntContrInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContrInfrSpecified() As Boolean
            Get
                Return Me.nroIntContrInfrFieldSpecified
            End Get
            Set
                Me.nroIntContrInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntContrInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array, rather than XmlArray, writes the items as repeated sibling
        ''' penalidadeInfracaoLista elements with no wrapper element. For example, a two-item array
        ''' yields two consecutive penalidadeInfracaoLista elements. IsNullable=true writes a
        ''' Nothing item as an element marked xsi:nil. A Nothing array writes no element at all, and
        ''' an array of length zero also writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("penalidadeInfracaoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property penalidadeInfracaoLista() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeInfracaoED()
            Get
                ' Returns the stored array reference itself, so changing an item or an item's
                ' property through it does not raise this class's PropertyChanged. Only replacing
                ' the whole array does.
                Return Me.penalidadeInfracaoListaField
            End Get
            Set
                ' Only the reference is stored; a caller that keeps the array and later edits it
                ' changes what this object will serialize.
                Me.penalidadeInfracaoListaField = value
                Me.RaisePropertyChanged("penalidadeInfracaoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' When Nothing, this element is omitted. When set, it is written after the list because of
        ''' Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property processoPenalidadeED() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' The four qtdPontos values are independent. For example, Baixados 2, Suspensos 1, Validos
        ''' 4 and Total 10 are accepted together, because nothing here sums or compares them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdPontosBaixados() As Short
            Get
                Return Me.qtdPontosBaixadosField
            End Get
            Set
                Me.qtdPontosBaixadosField = value
                Me.RaisePropertyChanged("qtdPontosBaixados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosBaixadosSpecified() As Boolean
            Get
                Return Me.qtdPontosBaixadosFieldSpecified
            End Get
            Set
                ' As with the other flags, leaving this False keeps qtdPontosBaixados out of the
                ' XML even if a count was assigned.
                Me.qtdPontosBaixadosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosBaixadosSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdPontosSuspensos() As Short
            Get
                Return Me.qtdPontosSuspensosField
            End Get
            Set
                Me.qtdPontosSuspensosField = value
                Me.RaisePropertyChanged("qtdPontosSuspensos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosSuspensosSpecified() As Boolean
            Get
                Return Me.qtdPontosSuspensosFieldSpecified
            End Get
            Set
                Me.qtdPontosSuspensosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosSuspensosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdPontosTotal is stored as given, not derived from the other counters or from the
        ''' length of penalidadeInfracaoLista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdPontosTotal() As Short
            Get
                Return Me.qtdPontosTotalField
            End Get
            Set
                Me.qtdPontosTotalField = value
                Me.RaisePropertyChanged("qtdPontosTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosTotalSpecified() As Boolean
            Get
                Return Me.qtdPontosTotalFieldSpecified
            End Get
            Set
                Me.qtdPontosTotalFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 is the last element of controleInfracaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdPontosValidos() As Short
            Get
                Return Me.qtdPontosValidosField
            End Get
            Set
                Me.qtdPontosValidosField = value
                Me.RaisePropertyChanged("qtdPontosValidos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosValidosSpecified() As Boolean
            Get
                Return Me.qtdPontosValidosFieldSpecified
            End Get
            Set
                Me.qtdPontosValidosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosValidosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event; subscribing to a controleInfracaoED
        ''' does not report changes made inside the processoPenalidadeInfracaoED items it holds.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same synchronous raise as in the class above; there is no shared base class, so the two
        ''' copies are separate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines cancellation and status codes, a score, a row number and references to a
    ''' controleInfracaoED, a processoPenalidadeED and a single processoPenalidadeInfracaoED,
    ''' serialized in Order 0 through 12. Several values, such as codGddMotCancInfr, indReutilizada
    ''' and nroIntProcPenlInfr, exist both here and inside the nested objects. Each copy is a
    ''' separate field that the code does not synchronize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Class processoPenalidadeInfracaoReavaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddMotCancInfrField As Short
        
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        Private codGddSituacPenlField As Short
        
        Private codGddSituacPenlFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codigoTpPenalidadeField As Integer
        
        Private codigoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Through this reference the object can carry a whole controleInfracaoED, including its
        ''' penalidadeInfracaoLista array, so one serialized reassessment can contain many nested
        ''' infraction elements.
        ''' </summary>
        Private controleInfracaoEDField As ZALVORO.GpnProcessoPenalidadeWS.controleInfracaoED
        
        Private dadosSessaoField As ZALVORO.GpnProcessoPenalidadeWS.sessionED
        
        Private indReutilizadaField As String
        
        ''' <summary>
        ''' SByte, the same -128 to 127 range as pontuacao in processoPenalidadeInfracaoED, and
        ''' likewise only sent when k521PontuacaoSpecified is True.
        ''' </summary>
        Private k521PontuacaoField As SByte
        
        Private k521PontuacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A second Short motive code beside codGddMotCancInfr. Both are stored and serialized
        ''' independently, each behind its own Specified flag, and setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Private newMotCancInfrField As Short
        
        Private newMotCancInfrFieldSpecified As Boolean
        
        Private nroIntProcPenlInfrField As Integer
        
        Private nroIntProcPenlInfrFieldSpecified As Boolean
        
        Private processoPenalidadeEDField As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
        
        ''' <summary>
        ''' A single processoPenalidadeInfracaoED, unlike the array in controleInfracaoED; it is
        ''' written as one nested element at Order 11.
        ''' </summary>
        Private processoPenalidadeInfracaoEDField As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeInfracaoED
        
        ''' <summary>
        ''' Plain Integer with a Specified flag. An unsent rowNum reads back as 0 with
        ''' rowNumSpecified False.
        ''' </summary>
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddSituacPenl() As Short
            Get
                Return Me.codGddSituacPenlField
            End Get
            Set
                Me.codGddSituacPenlField = value
                Me.RaisePropertyChanged("codGddSituacPenl")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoTpPenalidade() As Integer
            Get
                Return Me.codigoTpPenalidadeField
            End Get
            Set
                Me.codigoTpPenalidadeField = value
                Me.RaisePropertyChanged("codigoTpPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.codigoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.codigoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codigoTpPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new controleInfracaoED raises "controleInfracaoED" here, but later edits
        ''' inside that object raise only its own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property controleInfracaoED() As ZALVORO.GpnProcessoPenalidadeWS.controleInfracaoED
            Get
                Return Me.controleInfracaoEDField
            End Get
            Set
                Me.controleInfracaoEDField = value
                Me.RaisePropertyChanged("controleInfracaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As ZALVORO.GpnProcessoPenalidadeWS.sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other strings, written as an empty element for "" and omitted for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indReutilizada() As String
            Get
                Return Me.indReutilizadaField
            End Get
            Set
                Me.indReutilizadaField = value
                Me.RaisePropertyChanged("indReutilizada")
            End Set
        End Property
        
        ''' <summary>
        ''' A received value outside the SByte range makes deserialization of the whole object fail,
        ''' not just this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k521Pontuacao() As SByte
            Get
                Return Me.k521PontuacaoField
            End Get
            Set
                Me.k521PontuacaoField = value
                Me.RaisePropertyChanged("k521Pontuacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k521PontuacaoSpecified() As Boolean
            Get
                Return Me.k521PontuacaoFieldSpecified
            End Get
            Set
                Me.k521PontuacaoFieldSpecified = value
                Me.RaisePropertyChanged("k521PontuacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Placed at Order 8, after k521Pontuacao and before nroIntProcPenlInfr; the XML must
        ''' present it in that position to be read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property newMotCancInfr() As Short
            Get
                Return Me.newMotCancInfrField
            End Get
            Set
                Me.newMotCancInfrField = value
                Me.RaisePropertyChanged("newMotCancInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property newMotCancInfrSpecified() As Boolean
            Get
                Return Me.newMotCancInfrFieldSpecified
            End Get
            Set
                Me.newMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("newMotCancInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntProcPenlInfr() As Integer
            Get
                Return Me.nroIntProcPenlInfrField
            End Get
            Set
                Me.nroIntProcPenlInfrField = value
                Me.RaisePropertyChanged("nroIntProcPenlInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcPenlInfrSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlInfrFieldSpecified
            End Get
            Set
                Me.nroIntProcPenlInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcPenlInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property processoPenalidadeED() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 writes this nested element after processoPenalidadeED and before rowNum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processoPenalidadeInfracaoED() As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeInfracaoED
            Get
                Return Me.processoPenalidadeInfracaoEDField
            End Get
            Set
                Me.processoPenalidadeInfracaoEDField = value
                Me.RaisePropertyChanged("processoPenalidadeInfracaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 is the final element of this class; a new member needs Order 13 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True along with rowNum for the row number to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared per class, so handlers must be attached to each object whose changes they need
        ''' to observe.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field assignment in each setter, passing this object as sender so
            ' one handler can serve many instances.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
