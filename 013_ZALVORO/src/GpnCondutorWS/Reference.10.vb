' Holds the data records that XmlSerializer turns into and reads back from the service's XML
' elements, and that data-bound code can watch for changes. Each public property is backed by a
' private field. Its setter stores the new value and then calls RaisePropertyChanged, which fires
' the PropertyChanged event with the property's name. Most value-type elements have a paired
' Boolean XSpecified property that decides whether the serializer writes the element at all, so a
' caller must set both the value and its flag before serializing. impedimentosED reuses
' teltalixED's fields, event and raise helper. efeitoSuspensivoED shares none of that state and
' keeps its own copy of the notification plumbing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' Base record for the service: audit dates, IP strings, operator and user codes, plus
    ''' request-level values that every inheriting record carries. XmlInclude lets XmlSerializer
    ''' accept an impedimentosED wherever teltalixED or Object is declared, tagging it with xsi:type.
    ''' Without it, writing such an instance through the base type or inside lista throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(impedimentosED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue, and nothing in the XML tells a stored MinValue
        ''' apart from a value that was never set. Only ctrDthAltFieldSpecified decides whether the
        ''' element is emitted.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' Starts False, like every other Specified field here, so a fresh instance writes none of
        ''' the flagged value-type elements until a caller sets each flag to True.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner, because a reference type can be left as
        ''' Nothing. When it is Nothing, XmlSerializer leaves the element out entirely.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Integer defaults to 0, so 0 means "not sent" only while ctrOpeAltFieldSpecified is
        ''' False. Once the flag is True, an element holding 0 goes out.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Boolean has no Specified partner, so a new instance serializes it as false instead
        ''' of omitting it.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Backs the lista array. The setter stores the caller's array reference itself, so later
        ''' writes into that array's slots change this record without raising PropertyChanged.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' A Long covers request numbers up to 9223372036854775807. An XML value beyond that fails
        ''' to deserialize rather than being truncated.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort limits operacao to 0 through 65535. With no Specified partner, it is written as 0
        ''' when never assigned.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' A reference to the session record. It is written only when non-Nothing, and the instance
        ''' is shared with whoever assigned it.
        ''' </summary>
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Order 0 makes this the first child element of the record. Unqualified puts the child
        ''' element in no namespace, even though the type itself is namespaced. Assigning a date
        ''' here does not set ctrDthAltSpecified. For example, ctrDthAlt = #1/2/2020# with the flag
        ''' still False serializes with no ctrDthAlt element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
                ' The field is assigned before the event fires, so a handler that reads ctrDthAlt
                ' during the notification sees the new value.
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer still uses
        ''' it by naming convention: it reads the flag before writing ctrDthAlt, and on
        ''' deserialization it sets the flag to True when the element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                ' The flag raises its own notification under its own name, so a caller that sets
                ' both value and flag produces two separate PropertyChanged events.
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order numbers 0 to 14 fix the element sequence on output. Any property added to this
        ''' class needs its own Order, because XmlSerializer rejects a type where some serialized
        ''' members carry Order and others do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' No comparison is made with ctrDthInc or ctrDthAlt. A later-looking inclusion
                ' date and an earlier update date are stored side by side without complaint.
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
        ''' Follows the same value-plus-flag pattern as ctrDthAlt. The element reaches the XML only
        ''' when ctrDthIncSpecified is True.
        ''' </summary>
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
        ''' Stored as given, with no format check. A value that is not a valid address is sent
        ''' unchanged, and Nothing drops the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at position 4, between ctrNroIpAlt and ctrNroIpInc, whenever the string is not
        ''' Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same behaviour as the other IP strings: there is no flag, and Nothing means the element
        ''' is omitted.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer accepts any value from -2147483648 to 2147483647, including negatives.
        ''' Nothing here checks that the value is a real operator code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Paired with ctrOpeIncSpecified. A caller that fills this from a database row must also
        ''' set the flag, or the value stays local.
        ''' </summary>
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
        
        ''' <summary>
        ''' Emitted at Order 8 only when ctrUsuAtuSpecified is True. On deserialization, a missing
        ''' element leaves both the value and the flag at their defaults.
        ''' </summary>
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
        ''' Follows the same pattern as ctrUsuAtu, written at Order 9 just after it.
        ''' </summary>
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
        ''' Written as true or false on every serialization, since nothing can mark it absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement form flattens the array: each item becomes its own repeated lista element
        ''' with no wrapper. Because items are typed Object, each item carries an xsi:type naming
        ''' its runtime type, and only primitive types and types made known to the serializer, such
        ''' as impedimentosED through XmlInclude, can be written. IsNullable makes a Nothing slot
        ''' come out as an element marked xsi:nil. For example, {impedimentosED, Nothing} produces
        ''' two lista elements, the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                ' A notification fires when the array is replaced, not when its contents change,
                ' so a binding that watches lista misses in-place edits.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Together with nroRequisicaoSpecified this follows the optional-element pattern, so a
        ''' request number of 0 can still be sent deliberately by setting the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' With no Specified partner, this element is always present. An incoming value of 65536 or
        ''' a negative number cannot fit in a UShort, so deserialization fails with
        ''' InvalidOperationException.
        ''' </summary>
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
        
        ''' <summary>
        ''' The property and its type share the name sessionED, which also becomes the element name.
        ''' When the value is Nothing, the element is skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' This one event serves teltalixED and every derived record; impedimentosED raises through
        ''' the inherited method below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in teltalixED and impedimentosED funnels through here. Visual Basic allows
        ''' RaiseEvent only inside the class that declares the event, so this protected helper is
        ''' how the subclass reaches the base event. Nothing compares old and new values: assigning
        ''' the same value twice raises twice.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. Copying it into a local first means a handler removed on another thread
            ' between the test and the call cannot make the call hit Nothing.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method simply returns, so
            ' setting properties on an unbound instance costs only the assignment.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' The sender is Me, so when an impedimentosED setter calls this, handlers receive
                ' the impedimentosED instance, not a teltalixED view of it.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A restriction record that extends teltalixED. Its XML holds all base elements first, then
    ''' these. Order restarts at 0 because ordering is counted per class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class impedimentosED
        Inherits ZALVORO.GpnCondutorWS.teltalixED
        
        ''' <summary>
        ''' A Long key paired with chaveFieldSpecified, so a key of 0 is distinguishable from "no
        ''' key" only through the flag.
        ''' </summary>
        Private chaveField As Long
        
        Private chaveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Long with its own flag. Its default of 0 is never sent unless codIndivSpecified
        ''' is set.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short restricts this code to -32768 through 32767. An XML value of 40000 fails to
        ''' deserialize.
        ''' </summary>
        Private impCodOrgField As Short
        
        Private impCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string with no flag. Nothing omits the element, and no length or content rule is
        ''' applied.
        ''' </summary>
        Private impDocGerField As String
        
        ''' <summary>
        ''' This end value and impIniPenField below are independent Integers. No setter checks that
        ''' one is not smaller than the other.
        ''' </summary>
        Private impFimPenField As Integer
        
        Private impFimPenFieldSpecified As Boolean
        
        Private impIniPenField As Integer
        
        Private impIniPenFieldSpecified As Boolean
        
        Private impMotivoField As String
        
        Private impSamdField As Integer
        
        Private impSamdFieldSpecified As Boolean
        
        Private libMotivoField As Integer
        
        Private libMotivoFieldSpecified As Boolean
        
        Private libMotivoCompField As Short
        
        Private libMotivoCompFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        Private tipoImpedField As Short
        
        Private tipoImpedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 here comes after the base class's Order 14 element in the output, so chave is
        ''' written right after sessionED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chave() As Long
            Get
                Return Me.chaveField
            End Get
            Set
                Me.chaveField = value
                ' This call resolves to the inherited protected helper, so subscribers attached
                ' through teltalixED's PropertyChanged receive "chave".
                Me.RaisePropertyChanged("chave")
            End Set
        End Property
        
        ''' <summary>
        ''' Works like the base flags: it is set to True on reading when a chave element arrives,
        ''' and it must be set by hand before writing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property chaveSpecified() As Boolean
            Get
                Return Me.chaveFieldSpecified
            End Get
            Set
                Me.chaveFieldSpecified = value
                Me.RaisePropertyChanged("chaveSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted at Order 1, just after chave, only when codIndivSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Paired with impCodOrgSpecified. Assigning a value of 0 and leaving the flag False
        ''' produces no element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written at Order 3 when not Nothing. There is no Specified property, because strings use
        ''' Nothing for absence.
        ''' </summary>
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
        
        ''' <summary>
        ''' The value is stored raw. For example, impFimPen = 5 with impIniPen = 10 is accepted here
        ''' and sent only if impFimPenSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same optional pattern as impFimPen. Its flag is separate, so one of the pair can be sent
        ''' without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' A free-text string, sent only when non-Nothing. Its length is not checked.
        ''' </summary>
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
        
        ''' <summary>
        ''' Paired with impSamdSpecified. Like the other Integer elements, it accepts negatives as
        ''' stored.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored without a range check. Sending it requires libMotivoSpecified, independent of
        ''' whether impMotivo is set.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short again, so a value above 32767 in incoming XML cannot be deserialized.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written at Order 10 only when libSamdSpecified is True. Nothing ties it to impSamd.
        ''' </summary>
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
        
        ''' <summary>
        ''' An Integer sequence value whose flag is separate. A deserialized record without seqImped
        ''' leaves it at 0 and the flag False.
        ''' </summary>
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
        
        ''' <summary>
        ''' The last element this class adds, at Order 12. It is Short-ranged and needs
        ''' tipoImpedSpecified to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoImped() As Short
            Get
                Return Me.tipoImpedField
            End Get
            Set
                Me.tipoImpedField = value
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property
        
        ''' <summary>
        ''' Reset to False when a fresh instance is created, so reusing a record and clearing only
        ''' the value does not stop the element from being sent while this flag stays True.
        ''' </summary>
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
    
    ''' <summary>
    ''' A suspension record that stands alone rather than inheriting teltalixED, so it has no base
    ''' audit fields and declares its own event. No setter validates anything: dates, codes and
    ''' status are stored as given, and the relation between them is left to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short with a flag, like the code fields in the other classes. An XML value outside
        ''' -32768 to 32767 fails to deserialize.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to a controlePropriedadesOrg instance. It is written only when not Nothing
        ''' and shared with the caller.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' This is the same sessionED type that teltalixED exposes, but here it is written under the
        ''' element name dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The three documentoExternoED fields share a type but map to three element names.
        ''' Assigning one object to two of them writes it twice, and reading that XML back yields
        ''' two separate objects.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' Release and suspension dates each carry their own flag, so either can be sent without
        ''' the other.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sits beside documentoExternoEDIncField, but no setter keeps the two consistent. Each is
        ''' written on its own terms.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer identifier sent only when its flag is True. A value of 0 with the flag set
        ''' still goes out.
        ''' </summary>
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two observation strings have no flags. Each is omitted when Nothing.
        ''' </summary>
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte holds only -128 through 127, which is enough for small type codes. Incoming XML
        ''' with 200 cannot be deserialized into it.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 opens this record's element sequence directly, since no inherited elements come
        ''' before it.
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
        ''' Emitted at Order 3 when not Nothing. Replacing the reference raises a notification, but
        ''' changes made inside the referenced object do not.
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
        ''' Written as a dadosSessao element, Order 4, when not Nothing.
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
        
        ''' <summary>
        ''' The untagged document reference. It is written at Order 5 whenever it is not Nothing.
        ''' </summary>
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
        ''' Written at Order 6. It may hold the same instance as documentoExternoED, which then
        ''' appears twice in the XML.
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
        ''' The release-side document reference, at Order 7. It has no flag and is omitted when
        ''' Nothing.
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
        ''' For example, clearing a release by assigning DateTime.MinValue still sends that date
        ''' while dthLiberacaoSpecified is True. Only setting the flag to False removes the element.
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
        ''' Follows the same pattern as dthLiberacao, emitted at Order 9 when dthSuspensaoSpecified
        ''' is True.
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
        ''' Paired with nroIntDocExtIncSpecified. Setting documentoExternoEDInc does not fill this
        ''' number.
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
        ''' The release-side counterpart of nroIntDocExtInc, with an independent flag.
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
        ''' An Integer identifier with a flag, written at Order 12.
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
        ''' Written at Order 13 when non-Nothing. Its text is not checked against tpEfeitoSuspensivo
        ''' or any other field.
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
        ''' Written at Order 14, right after observacaoEfeito, when not Nothing.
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
        ''' Stored as SByte. The value 0 is sent only when tpEfeitoSuspensivoSpecified is True.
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
        ''' The final element, at Order 16. Like tpEfeitoSuspensivo, it accepts negative SByte
        ''' values as stored.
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
        
        ''' <summary>
        ''' Starts False. A record built in code must set it before tpSituacao appears in the XML.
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
        ''' This is a separate event from the one in teltalixED because this class inherits only
        ''' Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Has the same body as teltalixED's helper. It is declared again because this class
        ''' inherits only Object, and its setters can reach only this class's event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate first, for the same reason as in the base helper: a handler
            ' detached concurrently cannot leave the call facing Nothing.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Fires once per setter call, with the property's name as the argument, even if
                ' the new value equals the old one.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
