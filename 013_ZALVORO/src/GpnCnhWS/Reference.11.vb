' Declares three record classes that XmlSerializer converts to and from the service's XML.
' teltalixED carries audit, paging and request members. impedimentosED adds its own members after
' the inherited ones, and efeitoSuspensivoED stands alone and holds a sessionED as an ordinary
' member. Every property reads and writes one private field, and every setter then raises
' PropertyChanged with that property's name. Numeric and date members come with an XmlIgnore'd
' ...Specified flag that XmlSerializer checks before writing and sets after reading; the setters
' never touch that flag, so callers set the value and the flag separately. Option Strict Off lets
' narrowing assignments, such as an Integer into the UShort, Short or SByte members, compile and
' be checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    ''' <summary>
    ''' This is the shared base for records of this service. Besides the ctr members it holds
    ''' indMaxLinhas, lista, nroRequisicao, operacao and sessionED. XmlInclude makes impedimentosED
    ''' resolvable wherever teltalixED or Object is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(impedimentosED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the value behind ctrDthAlt. When the incoming XML has no ctrDthAlt element, the
        ''' field keeps the Date default, DateTime.MinValue, so only the flag below tells a missing
        ''' date from a real one.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' Read and written through ctrDthAltSpecified. XmlSerializer writes ctrDthAlt only while
        ''' this is True, and sets it to True when it reads the element. Assigning ctrDthAlt leaves
        ''' the flag untouched, so setting a date while the flag is still False sends no date at
        ''' all.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same value-plus-flag pairing as ctrDthAlt. The dates and their flags are
        ''' independent, so either date may be sent without the other.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Flag for ctrDthAtu, handled exactly like ctrDthAltSpecified.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Third audit date, again with its own flag. Order 2 places it after ctrDthAtu on the
        ''' wire, whatever order the properties were assigned in.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing value makes XmlSerializer skip the
        ''' element, since IsNullable is not set here. An empty string is written as an empty
        ''' element and reads back as an empty string, so Nothing and empty stay distinct.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        ''' <summary>
        ''' ctrNroIpInc follows the same Nothing-versus-empty rule as the other string members.
        ''' </summary>
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' An Integer with a flag: the default 0 can't be told from a sent 0 without checking
        ''' ctrOpeAltSpecified. For example, a message lacking ctrOpeAlt leaves this at 0 with the
        ''' flag False, while &lt;ctrOpeAlt&gt;0&lt;/ctrOpeAlt&gt; leaves it at 0 with the flag
        ''' True.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrOpeInc has a flag of its own, so it can be sent without ctrOpeAlt and the reverse.
        ''' </summary>
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc follow the same rule, each with a separate flag.
        ''' </summary>
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified companion, so XmlSerializer writes it on every serialization, with
        ''' False written as "false". On reading, a missing element and an explicit false both end
        ''' as False.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Holds the items of lista. The element type is Object, so XmlSerializer must know each
        ''' item's runtime type to write it. A type it cannot resolve makes serialization fail with
        ''' InvalidOperationException rather than skip the item.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' A Long, so request numbers up to Long.MaxValue fit. Its flag decides whether the number
        ''' is sent at all.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        ''' <summary>
        ''' Flag for nroRequisicao. It is False on a new object, so no request number is sent until
        ''' both the number and this flag are set.
        ''' </summary>
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort ranges from 0 to 65535 and has no flag, so it is always written, 0 included.
        ''' Because Option Strict is off, assigning an Integer of 70000 compiles and then throws an
        ''' OverflowException at run time under VB's default overflow checking.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' A reference member with no flag. It is left out of the XML when Nothing, and it stays
        ''' Nothing after reading a message that lacks it.
        ''' </summary>
        Private sessionEDField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                ' Date is a value type, so callers get a copy. Changing the stored date requires
                ' the setter, which is what raises the change event.
                Return Me.ctrDthAltField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' ctrDthAlt back sees the new value. There is no equality test, so assigning the
                ' same date again still raises the event.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name
                ' "ctrDthAltSpecified". A listener filtering on "ctrDthAlt" hears nothing when
                ' only the flag changes.
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Like every setter here, it stores first and notifies second. The name passed is
                ' a literal string, so renaming the property without editing this string would
                ' notify under the old name.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                ' Accepts Nothing, which drops the element from the next serialization. An empty
                ' string is still written.
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                ' Worked case: after ctrOpeAlt = 5, serialization writes nothing for it until
                ' ctrOpeAltSpecified is also set to True. From then on <ctrOpeAlt>5</ctrOpeAlt>
                ' appears in the Order 6 slot, after ctrNroIpInc.
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                ' Always serialized regardless of its value, since no flag gates it.
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                ' Returns the stored array itself. Replacing an item through the returned array
                ' changes this object's data without going through the setter, so no
                ' PropertyChanged is raised for that change.
                Return Me.listaField
            End Get
            Set
                ' Keeps the caller's array reference, so later edits the caller makes to that
                ' array show up here. Each item is written as its own lista element, with no
                ' wrapping element. IsNullable makes a Nothing item appear as an element marked
                ' xsi:nil instead of being dropped.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                ' As with the other flagged members, nroRequisicao = 42 alone sends nothing. The
                ' element appears only once nroRequisicaoSpecified is also True.
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                ' Stores the reference it is given, so the sessionED object is shared with the
                ' caller. Changes made inside that object do not raise this object's
                ' PropertyChanged.
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing field, PropertyChangedEvent, for this event. Only the
        ''' declaring class can raise it, which is why impedimentosED, which declares no event of
        ''' its own, notifies through the protected RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses share one event. The name is passed through as given and is not
        ''' checked against the real properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the current delegate into a local first. A handler removed between the test
            ' and the call then cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the backing field is Nothing and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender and a new args object on each call. Handlers run
                ' synchronously on the setter's thread, in the order they were added.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class impedimentosED
        Inherits teltalixED
        
        ''' <summary>
        ''' The audit members, lista, sessionED and the change event all come from teltalixED. Order
        ''' restarts at 0 here because XmlSerializer writes every base-class element before the
        ''' derived ones. On the wire, chave therefore follows sessionED. When an instance travels
        ''' inside lista, the XmlInclude on the base type lets xsi:type name this class.
        ''' </summary>
        Private chaveField As Long
        
        ''' <summary>
        ''' Flag for chave, with the same rule as the base flags: the chave setter leaves it alone,
        ''' and XmlSerializer writes chave only while this is True.
        ''' </summary>
        Private chaveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long code for codIndiv. A 0 after reading means the element was either absent or sent as
        ''' 0, and codIndivSpecified tells which.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short, so only -32768 to 32767 fit. With Option Strict off, an out-of-range Integer
        ''' assigned here fails at run time rather than at compile time.
        ''' </summary>
        Private impCodOrgField As Short
        
        Private impCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string without a flag, omitted from the XML when Nothing.
        ''' </summary>
        Private impDocGerField As String
        
        ''' <summary>
        ''' impFimPen and impIniPen each carry their own flag, so a message may hold one, both or
        ''' neither. Each is stored as given, and the class makes no comparison between them.
        ''' </summary>
        Private impFimPenField As Integer
        
        Private impFimPenFieldSpecified As Boolean
        
        Private impIniPenField As Integer
        
        Private impIniPenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text, omitted when Nothing like the other strings.
        ''' </summary>
        Private impMotivoField As String
        
        ''' <summary>
        ''' impSamd and libSamd are plain Integers with flags. No formatting or range rule is
        ''' applied to them here.
        ''' </summary>
        Private impSamdField As Integer
        
        Private impSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' libMotivo is an Integer while libMotivoComp below is a Short, so the two accept
        ''' different ranges despite the shared prefix.
        ''' </summary>
        Private libMotivoField As Integer
        
        Private libMotivoFieldSpecified As Boolean
        
        Private libMotivoCompField As Short
        
        Private libMotivoCompFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer with a flag. When several impedimentosED arrive in lista, nothing in this
        ''' class compares their seqImped values or rejects duplicates.
        ''' </summary>
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short with a flag, with the same range limits as impCodOrg.
        ''' </summary>
        Private tipoImpedField As Short
        
        Private tipoImpedFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chave() As Long
            Get
                Return Me.chaveField
            End Get
            Set
                Me.chaveField = value
                ' Goes through the base class's protected RaisePropertyChanged. Subscribers to the
                ' inherited PropertyChanged therefore receive derived and inherited property names
                ' on one event.
                Me.RaisePropertyChanged("chave")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property chaveSpecified() As Boolean
            Get
                Return Me.chaveFieldSpecified
            End Get
            Set
                Me.chaveFieldSpecified = value
                ' Flag notifications use the member name with Specified appended, as in the base
                ' class.
                Me.RaisePropertyChanged("chaveSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property impCodOrg() As Short
            Get
                Return Me.impCodOrgField
            End Get
            Set
                Me.impCodOrgField = value
                Me.RaisePropertyChanged("impCodOrg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impCodOrgSpecified() As Boolean
            Get
                Return Me.impCodOrgFieldSpecified
            End Get
            Set
                Me.impCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("impCodOrgSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property impDocGer() As String
            Get
                Return Me.impDocGerField
            End Get
            Set
                Me.impDocGerField = value
                Me.RaisePropertyChanged("impDocGer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property impFimPen() As Integer
            Get
                Return Me.impFimPenField
            End Get
            Set
                Me.impFimPenField = value
                Me.RaisePropertyChanged("impFimPen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impFimPenSpecified() As Boolean
            Get
                Return Me.impFimPenFieldSpecified
            End Get
            Set
                Me.impFimPenFieldSpecified = value
                Me.RaisePropertyChanged("impFimPenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property impIniPen() As Integer
            Get
                Return Me.impIniPenField
            End Get
            Set
                Me.impIniPenField = value
                Me.RaisePropertyChanged("impIniPen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impIniPenSpecified() As Boolean
            Get
                Return Me.impIniPenFieldSpecified
            End Get
            Set
                Me.impIniPenFieldSpecified = value
                Me.RaisePropertyChanged("impIniPenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impMotivo() As String
            Get
                Return Me.impMotivoField
            End Get
            Set
                Me.impMotivoField = value
                Me.RaisePropertyChanged("impMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property impSamd() As Integer
            Get
                Return Me.impSamdField
            End Get
            Set
                Me.impSamdField = value
                Me.RaisePropertyChanged("impSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impSamdSpecified() As Boolean
            Get
                Return Me.impSamdFieldSpecified
            End Get
            Set
                Me.impSamdFieldSpecified = value
                Me.RaisePropertyChanged("impSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property libMotivo() As Integer
            Get
                Return Me.libMotivoField
            End Get
            Set
                Me.libMotivoField = value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoSpecified() As Boolean
            Get
                Return Me.libMotivoFieldSpecified
            End Get
            Set
                Me.libMotivoFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property libMotivoComp() As Short
            Get
                Return Me.libMotivoCompField
            End Get
            Set
                Me.libMotivoCompField = value
                Me.RaisePropertyChanged("libMotivoComp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoCompSpecified() As Boolean
            Get
                Return Me.libMotivoCompFieldSpecified
            End Get
            Set
                Me.libMotivoCompFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoCompSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set
                Me.libSamdField = value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdSpecified() As Boolean
            Get
                Return Me.libSamdFieldSpecified
            End Get
            Set
                Me.libSamdFieldSpecified = value
                Me.RaisePropertyChanged("libSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoImped() As Short
            Get
                Return Me.tipoImpedField
            End Get
            Set
                Me.tipoImpedField = value
                ' tipoImped has Order 12, so it is the last element of an impedimentosED, written
                ' after seqImped and after all inherited elements.
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoImpedSpecified() As Boolean
            Get
                Return Me.tipoImpedFieldSpecified
            End Get
            Set
                Me.tipoImpedFieldSpecified = value
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class does not derive from teltalixED, so it declares its own PropertyChanged event
        ''' and raise method. It carries sessionED through dadosSessao instead of an inherited
        ''' member. It also has no lista or nroRequisicao.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        ''' <summary>
        ''' Order counts from 0 in this class with nothing before it, so codGddMotEfeitoSusp is the
        ''' first child element written. As in the other classes, the value setter does not change
        ''' this flag.
        ''' </summary>
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long with a flag. The value is sent only while codProcessoPenalidadeSpecified is True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference member without a flag. XmlSerializer leaves it out when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' The element is named dadosSessao, after the property, although its type is sessionED. An
        ''' element named sessionED in a message would not fill this member.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Three separate documentoExternoED references, written as the elements
        ''' documentoExternoED, documentoExternoEDInc and documentoExternoEDLib. XmlSerializer keeps
        ''' no object identity, so one instance assigned to two of them is written twice and reads
        ''' back as two distinct objects.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' dthLiberacao and dthSuspensao are flagged dates. When absent from a message, each keeps
        ''' DateTime.MinValue with its flag False.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntDocExtInc and nroIntDocExtLib are Integers paired with flags. They are stored
        ''' apart from the documentoExternoED references above, and this class does not keep the two
        ''' in step.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' observacaoEfeito and observacaoLiberacao are strings without flags, omitted when
        ''' Nothing.
        ''' </summary>
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte holds -128 to 127. With Option Strict off, assigning an Integer of 200 compiles
        ''' and then throws an OverflowException at run time.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpSituacao uses the same SByte range as tpEfeitoSuspensivo, with a separate flag.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' Handlers attached here see only this class's property names. A subscription on a
        ''' teltalixED does not cover efeitoSuspensivoED instances.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same body as the teltalixED helper. A change to notification behaviour made in one class
        ''' does not reach the other.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy of the delegate for the same reason as in teltalixED.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this efeitoSuspensivoED. When there are no subscribers the test
                ' above skips the call.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
