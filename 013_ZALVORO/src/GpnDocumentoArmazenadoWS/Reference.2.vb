' Two data classes carry records to and from an XML web service via XmlSerializer:
' notificacaoEntregaCnhED is the outer record, and its dadosSessao property nests one sessionED.
' Every property setter stores its value in a private backing field and then raises
' PropertyChanged with that property's name, so bound views or callers can watch each change.
' Value-typed members mostly have a companion Boolean named with a Specified suffix, which
' XmlSerializer reads to decide whether the element is written at all. Callers must set the value
' and its Specified flag separately, in either order. Only Order and the Specified flags shape the
' XML output.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' XmlTypeAttribute puts this type in the service's XML namespace, so the serializer matches it
    ''' only against elements of that namespace. SerializableAttribute also allows runtime binary
    ''' serialization of the private fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") makes Visual Studio open the file in the code editor
    ''' rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class notificacaoEntregaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for cnh. As a Long it holds zero until set, and zero cannot be told apart
        ''' from "not sent" without the Specified flag below.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True when a cnh element is read, and it writes cnh only while
        ''' this is True. A freshly built instance therefore omits cnh even after cnh is assigned,
        ''' until this flag is also set.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        Private condutorField As String
        
        ''' <summary>
        ''' Reference to the nested session record. If it is Nothing, XmlSerializer simply omits the
        ''' dadosSessao element, so it needs no Specified companion.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue (midnight, 1 January of year 1), which is why each
        ''' has a Specified flag. Without the flag that default would be written as a real date.
        ''' </summary>
        Private dataEntregaCnhField As Date
        
        Private dataEntregaCnhFieldSpecified As Boolean
        
        Private dataEntregaCnhFimField As Date
        
        Private dataEntregaCnhFimFieldSpecified As Boolean
        
        Private dataEntregaCnhIniField As Date
        
        Private dataEntregaCnhIniFieldSpecified As Boolean
        
        Private dataGeracaoNotificacaoField As Date
        
        Private dataGeracaoNotificacaoFieldSpecified As Boolean
        
        Private dataLancamentoNotificacaoField As Date
        
        Private dataLancamentoNotificacaoFieldSpecified As Boolean
        
        Private dataLancamentoNotificacaoFimField As Date
        
        Private dataLancamentoNotificacaoFimFieldSpecified As Boolean
        
        Private dataLancamentoNotificacaoIniField As Date
        
        Private dataLancamentoNotificacaoIniFieldSpecified As Boolean
        
        Private dataNotificacaoField As Date
        
        Private dataNotificacaoFieldSpecified As Boolean
        
        Private dataNotificacaoFimField As Date
        
        Private dataNotificacaoFimFieldSpecified As Boolean
        
        Private dataNotificacaoIniField As Date
        
        Private dataNotificacaoIniFieldSpecified As Boolean
        
        Private enderecoField As String
        
        Private municipioField As String
        
        ''' <summary>
        ''' Long-typed number with its own Specified flag. Values above Long.MaxValue in incoming
        ''' XML make deserialization throw rather than wrap.
        ''' </summary>
        Private nroNotificacaoField As Long
        
        Private nroNotificacaoFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Integer field, so an incoming value outside -2147483648..2147483647, for example
        ''' 3000000000, cannot be read and deserialization fails.
        ''' </summary>
        Private processoField As Integer
        
        Private processoFieldSpecified As Boolean
        
        Private sistemaField As String
        
        Private situacaoProcessoField As String
        
        ''' <summary>
        ''' Short field, so the accepted range is -32768..32767. A value of 40000 in incoming XML
        ''' makes deserialization throw.
        ''' </summary>
        Private tipoLancamentoField As Short
        
        Private tipoLancamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element sequence: cnh (0), then condutor (1), then dadosSessao (2), and
        ''' so on up to tipoLancamento (20). Once any element in a type uses Order, XmlSerializer
        ''' requires every serialized element of that type to use it, so a new property needs the
        ''' next free number. Unqualified means the child element is written without a namespace
        ''' prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads cnh
                ' inside PropertyChanged sees the new value. No equality check is made, so
                ' assigning the same value again still raises the event.
                Me.cnhField = value
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with cnh purely
        ''' by the name pattern "cnh" + "Specified", so renaming either property silently breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings need no Specified flag. Nothing omits the element, while an empty string is
        ''' written as an empty element, so Nothing and "" produce different XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property condutor() As String
            Get
                Return Me.condutorField
            End Get
            Set
                Me.condutorField = value
                Me.RaisePropertyChanged("condutor")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested sessionED is serialized inline as a child element, with its own members in
        ''' their own Order sequence. Replacing the object raises PropertyChanged here. Changes made
        ''' inside the nested object raise only that object's own event, not this class's event.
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
        ''' Date values are written in xs:dateTime form. The Kind of the Date decides the suffix:
        ''' Utc adds Z, Local adds the machine's offset, and Unspecified adds none. Callers should
        ''' keep Kind consistent across the date fields below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataEntregaCnh() As Date
            Get
                Return Me.dataEntregaCnhField
            End Get
            Set
                Me.dataEntregaCnhField = value
                Me.RaisePropertyChanged("dataEntregaCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every Specified flag, setting dataEntregaCnh alone is not enough for the date to
        ''' reach the service. This flag must also be True, or the element is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEntregaCnhSpecified() As Boolean
            Get
                Return Me.dataEntregaCnhFieldSpecified
            End Get
            Set
                Me.dataEntregaCnhFieldSpecified = value
                Me.RaisePropertyChanged("dataEntregaCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each date member, including the Ini and Fim suffixed variants, is independent. The class
        ''' never checks that one date precedes another or that a pair is set together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataEntregaCnhFim() As Date
            Get
                Return Me.dataEntregaCnhFimField
            End Get
            Set
                Me.dataEntregaCnhFimField = value
                Me.RaisePropertyChanged("dataEntregaCnhFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Each date member pairs with its own flag: marking dataEntregaCnhFim as present has no
        ''' effect on dataEntregaCnhIni, which keeps its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEntregaCnhFimSpecified() As Boolean
            Get
                Return Me.dataEntregaCnhFimFieldSpecified
            End Get
            Set
                Me.dataEntregaCnhFimFieldSpecified = value
                Me.RaisePropertyChanged("dataEntregaCnhFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataEntregaCnhIni() As Date
            Get
                Return Me.dataEntregaCnhIniField
            End Get
            Set
                Me.dataEntregaCnhIniField = value
                Me.RaisePropertyChanged("dataEntregaCnhIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEntregaCnhIniSpecified() As Boolean
            Get
                Return Me.dataEntregaCnhIniFieldSpecified
            End Get
            Set
                Me.dataEntregaCnhIniFieldSpecified = value
                Me.RaisePropertyChanged("dataEntregaCnhIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. The element is placed after the three dataEntregaCnh members and before the
        ''' dataLancamentoNotificacao group in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataGeracaoNotificacao() As Date
            Get
                Return Me.dataGeracaoNotificacaoField
            End Get
            Set
                Me.dataGeracaoNotificacaoField = value
                Me.RaisePropertyChanged("dataGeracaoNotificacao")
            End Set
        End Property
        
        ''' <summary>
        ''' When an incoming message lacks this element, the flag stays False and
        ''' dataGeracaoNotificacao keeps Date.MinValue. Readers should check the flag before
        ''' trusting the date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoNotificacaoSpecified() As Boolean
            Get
                Return Me.dataGeracaoNotificacaoFieldSpecified
            End Get
            Set
                Me.dataGeracaoNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoNotificacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 begins the dataLancamentoNotificacao group, which follows the same
        ''' value-plus-flag pattern as the other dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataLancamentoNotificacao() As Date
            Get
                Return Me.dataLancamentoNotificacaoField
            End Get
            Set
                Me.dataLancamentoNotificacaoField = value
                Me.RaisePropertyChanged("dataLancamentoNotificacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataLancamentoNotificacaoSpecified() As Boolean
            Get
                Return Me.dataLancamentoNotificacaoFieldSpecified
            End Get
            Set
                Me.dataLancamentoNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("dataLancamentoNotificacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Fim is placed before Ini in Order (8, then 9), matching the alphabetical layout of the
        ''' members, so the XML carries the Fim element first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dataLancamentoNotificacaoFim() As Date
            Get
                Return Me.dataLancamentoNotificacaoFimField
            End Get
            Set
                Me.dataLancamentoNotificacaoFimField = value
                Me.RaisePropertyChanged("dataLancamentoNotificacaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataLancamentoNotificacaoFimSpecified() As Boolean
            Get
                Return Me.dataLancamentoNotificacaoFimFieldSpecified
            End Get
            Set
                Me.dataLancamentoNotificacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dataLancamentoNotificacaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dataLancamentoNotificacaoIni() As Date
            Get
                Return Me.dataLancamentoNotificacaoIniField
            End Get
            Set
                Me.dataLancamentoNotificacaoIniField = value
                Me.RaisePropertyChanged("dataLancamentoNotificacaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataLancamentoNotificacaoIniSpecified() As Boolean
            Get
                Return Me.dataLancamentoNotificacaoIniFieldSpecified
            End Get
            Set
                Me.dataLancamentoNotificacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dataLancamentoNotificacaoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 starts the dataNotificacao group, again laid out as plain, Fim and Ini with a
        ''' Specified flag each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dataNotificacao() As Date
            Get
                Return Me.dataNotificacaoField
            End Get
            Set
                Me.dataNotificacaoField = value
                Me.RaisePropertyChanged("dataNotificacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataNotificacaoSpecified() As Boolean
            Get
                Return Me.dataNotificacaoFieldSpecified
            End Get
            Set
                Me.dataNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("dataNotificacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern: the value is sent only while dataNotificacaoFimSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dataNotificacaoFim() As Date
            Get
                Return Me.dataNotificacaoFimField
            End Get
            Set
                Me.dataNotificacaoFimField = value
                Me.RaisePropertyChanged("dataNotificacaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataNotificacaoFimSpecified() As Boolean
            Get
                Return Me.dataNotificacaoFimFieldSpecified
            End Get
            Set
                Me.dataNotificacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dataNotificacaoFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 is the last date member. Element 13 onward are plain strings and numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dataNotificacaoIni() As Date
            Get
                Return Me.dataNotificacaoIniField
            End Get
            Set
                Me.dataNotificacaoIniField = value
                Me.RaisePropertyChanged("dataNotificacaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataNotificacaoIniSpecified() As Boolean
            Get
                Return Me.dataNotificacaoIniFieldSpecified
            End Get
            Set
                Me.dataNotificacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dataNotificacaoIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members endereco (13) and municipio (14) are omitted when Nothing and written
        ''' as-is otherwise. No trimming or length check is done here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        ''' <summary>
        ''' Long number at Order 15. Its flag must be set for a non-default value to be sent, and
        ''' also for an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroNotificacao() As Long
            Get
                Return Me.nroNotificacaoField
            End Get
            Set
                Me.nroNotificacaoField = value
                Me.RaisePropertyChanged("nroNotificacao")
            End Set
        End Property
        
        ''' <summary>
        ''' If a caller wants to send zero explicitly, this flag must be True. Otherwise zero and
        ''' "absent" look the same to the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNotificacaoSpecified() As Boolean
            Get
                Return Me.nroNotificacaoFieldSpecified
            End Get
            Set
                Me.nroNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroNotificacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text string at Order 16. XmlSerializer escapes characters such as &lt; and &amp; on
        ''' output, so no manual escaping is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' Integer at Order 17, paired with processoSpecified in the same way as the other numeric
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property processo() As Integer
            Get
                Return Me.processoField
            End Get
            Set
                Me.processoField = value
                Me.RaisePropertyChanged("processo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property processoSpecified() As Boolean
            Get
                Return Me.processoFieldSpecified
            End Get
            Set
                Me.processoFieldSpecified = value
                Me.RaisePropertyChanged("processoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sistema and situacaoProcesso are plain strings at Orders 18 and 19, omitted when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property situacaoProcesso() As String
            Get
                Return Me.situacaoProcessoField
            End Get
            Set
                Me.situacaoProcessoField = value
                Me.RaisePropertyChanged("situacaoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element, Order 20. As a Short it takes only -32768..32767 and is sent only while
        ''' tipoLancamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tipoLancamento() As Short
            Get
                Return Me.tipoLancamentoField
            End Get
            Set
                Me.tipoLancamentoField = value
                Me.RaisePropertyChanged("tipoLancamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoLancamentoSpecified() As Boolean
            Get
                Return Me.tipoLancamentoFieldSpecified
            End Get
            Set
                Me.tipoLancamentoFieldSpecified = value
                Me.RaisePropertyChanged("tipoLancamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from every setter in this class, including the Specified flags. During
        ''' deserialization the serializer creates the instance itself and calls the setters before
        ''' any caller can attach a handler, so no handler runs while reading.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single point through which every setter reports a change. Being Protected, a derived
        ''' class can raise the event for its own properties with the same name-based convention.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on an
            ' unobserved object. The string passed must equal the property name exactly, or
            ' bindings keyed on that name will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Session data nested in the outer record through dadosSessao. It uses the same XML namespace,
    ''' Order sequence, Unqualified elements and PropertyChanged pattern as the outer class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields of this class need no Specified flag. They are omitted when Nothing.
        ''' </summary>
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' SES_Porta is an Integer with no Specified flag, so it is always written, as 0 if never
        ''' set.
        ''' </summary>
        Private sES_PortaField As Integer
        
        ''' <summary>
        ''' Backing array for SOE_Acoes. Its items are typed only as Object, so whatever the
        ''' serializer finds in the XML is stored here.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Like SES_Porta, this Integer has no Specified flag and is always emitted, even when
        ''' zero.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        ''' <summary>
        ''' This field has a Specified companion. Unlike SOE_CodOrganizacao, its zero default is
        ''' left out unless the flag is raised.
        ''' </summary>
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Object array. It follows the same serialization rules as SOE_Acoes, only at Order
        ''' 10.
        ''' </summary>
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' Long with no Specified flag, so SOE_Matricula is always written, as 0 when unset.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Date with a Specified flag. Without the flag, Date.MinValue is never sent.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with no Specified flag, so it is always written, as false when unset.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts SES_Mensagem first inside the nested session element. Numbering restarts
        ''' per type, so it does not clash with the outer class's Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified pairing: an unset port still appears in the XML as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property SES_Porta() As Integer
            Get
                Return Me.sES_PortaField
            End Get
            Set
                Me.sES_PortaField = value
                Me.RaisePropertyChanged("SES_Porta")
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlElement on an array there is no wrapper element. Each item becomes its own
        ''' repeated SOE_Acoes element, so an array of three items gives three sibling elements.
        ''' IsNullable makes a Nothing item appear as an element marked xsi:nil rather than vanish.
        ''' Because items are Object, each carries an xsi:type, and a runtime type the serializer
        ''' does not know makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer without a Specified flag. Receivers always get a value, and 0 stands for both
        ''' "unset" and a real zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with SOE_CodRetornoSpecified. When reading, the flag tells whether the service
        ''' actually returned this code or it is just the zero default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer only when an SOE_CodRetorno element is present in the
        ''' incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' SOE_FuncRHE, SOE_IndRHE, SOE_NrDiasPrazoOpe, SOE_Usuario and SOE_VincRHE each have their
        ''' own Specified flag. None of them is written unless that flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same layout as SOE_Acoes: no wrapper element, one repeated SOE_Lista element per item,
        ''' nil markers for Nothing entries. Assigning a new array raises PropertyChanged, but
        ''' changing an item inside the existing array does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Long with no Specified flag, always present in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' Date at Order 16. The same Kind rules apply as for the outer record's dates, and it is
        ''' sent only with SOE_PrazoSisSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, False here means no SOE_PrazoSis element arrived and the date still holds
        ''' Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written, as 0 when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean without a Specified flag. It is written as false by default, so the receiver
        ''' cannot tell "not set" from an explicit false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as the outer class. Handlers attached to the outer record do not
        ''' receive changes made inside this nested object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical helper to the outer class's. Each class keeps its own, so events stay scoped
        ''' to the instance that changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field is stored, with no check for an unchanged value. The event
            ' fires on every assignment, including re-assigning the same value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
