' Defines the XML records exchanged with a web service in the quantitativogpt namespace: a base
' control record, an impediment record that extends it, and a separate suspensive-effect record.
' Every public property wraps one private field. Its setter stores the value and then raises
' PropertyChanged with the property's own name, so listeners learn of every assignment.
' XmlSerializer reads and writes through these same properties, places elements by each Order
' value, and checks each companion Specified flag to decide whether a value-type element is
' written. A caller building a request must set both a value and its flag. After a response is
' read, the flag shows whether the element was present.
Option Strict On
Option Explicit On

Imports System

Namespace GpnQuantitativoGPTWS
    
    ''' <summary>
    ''' Base record for the shared control fields, the list and the session. XmlInclude lets the
    ''' serializer accept an impedimentosED wherever this type is declared, and it marks that
    ''' element with xsi:type. A further derived type must also be listed here, otherwise
    ''' serializing it through a teltalixED member throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(impedimentosED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds Date.MinValue until assigned. While ctrDthAltFieldSpecified stays False, the
        ''' serializer omits the element, so that default value is never sent.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' XmlSerializer finds this flag only through the public property named ctrDthAltSpecified.
        ''' If either name is changed, the pairing breaks silently and the date is written every
        ''' time.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three IP fields keep text exactly as assigned. Nothing here checks its format or
        ''' length.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' The Integer range also limits incoming XML. A ctrOpeAlt value of 3000000000 is above
        ''' 2147483647, so reading it makes XmlSerializer throw InvalidOperationException.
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
        ''' Has no Specified flag, so indMaxLinhas is written on every serialization, as false when
        ''' never set. A reader cannot tell an absent element from an explicit false.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Serialized without a wrapper: each array item becomes its own lista element directly
        ''' inside the record. Each item's runtime type must be one the serializer knows, otherwise
        ''' serialization throws.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' A Long, so request numbers up to 9223372036854775807 fit. When the element is absent the
        ''' value reads as 0, and only nroRequisicaoSpecified shows the difference.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UShort maps to xs:unsignedShort, range 0 to 65535. It has no flag, so 0 is sent when
        ''' nothing was set, and a negative number in incoming XML makes deserialization throw.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' A reference with no flag. The serializer omits the sessionED element while this is
        ''' Nothing.
        ''' </summary>
        Private sessionEDField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                ' Returns the stored value whatever ctrDthAltSpecified says. After deserializing a
                ' message without this element it yields Date.MinValue, so check the flag before
                ' trusting the date.
                Return Me.ctrDthAltField
            End Get
            Set
                ' Assigning the date does not touch ctrDthAltSpecified. Unless the caller also
                ' sets that flag to True, the new date is dropped on output.
                Me.ctrDthAltField = value
                ' The string must match the property name exactly. Bindings match by name, so a
                ' typo leaves them stale without any compile error.
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                ' After deserialization this is True only if a ctrDthAlt element appeared in the
                ' XML. On a freshly constructed record it is False.
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                ' Setting the flag without assigning a date sends Date.MinValue as the element
                ' content.
                Me.ctrDthAltFieldSpecified = value
                ' Raises its own notification, separate from ctrDthAlt's. A listener that tracks
                ' what will be sent must watch both names.
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Order 1 makes ctrDthAtu the second element. Once any member carries an Order,
                ' the serializer rejects the type unless every serialized member has one, so a new
                ' property needs an Order too.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Stores any Date without validation. The value and its Kind are passed straight
                ' to the serializer.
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
                ' Changing only the flag raises ctrDthAtuSpecified and not ctrDthAtu, even though
                ' it decides whether the date is written.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                ' Same contract as the other control dates: the value counts only when
                ' ctrDthIncSpecified is True.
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
                ' Nothing and an empty string differ in the XML. Nothing omits ctrNroIpAlt
                ' entirely, while an empty string writes an empty element.
                Return Me.ctrNroIpAltField
            End Get
            Set
                ' No flag is involved for strings. Assigning any non-Nothing text is enough for
                ' the element to be written.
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
                ' Example: ctrOpeAlt = 5 with ctrOpeAltSpecified False writes nothing. Once the
                ' flag is True, a ctrOpeAlt element containing 5 is written as the seventh
                ' element, after the three IP strings.
                Return Me.ctrOpeAltField
            End Get
            Set
                ' Unqualified form means the element is written without a namespace, even though
                ' the type itself belongs to the quantitativogpt namespace.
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
                ' Setting this to False on a record that was read from XML suppresses ctrOpeAlt
                ' when the record is sent again, while the Integer stays stored.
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
                ' Stores any Integer, including 0 and negative numbers. The pairing flag alone
                ' decides whether ctrOpeInc is sent.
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
                ' Returns 0 when ctrUsuAtu was absent from the XML, because the field keeps its
                ' default value.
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
                ' Like the other setters, this raises PropertyChanged even when the new value
                ' equals the old one, because no comparison comes first.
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
                ' Setting False still raises the event, and False is still written, because no
                ' flag can suppress this element.
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                ' Returns the array object itself. Changing one of its items changes this record
                ' without raising PropertyChanged; only replacing the whole array notifies.
                Return Me.listaField
            End Get
            Set
                ' A Nothing array produces no lista elements at all. IsNullable concerns Nothing
                ' items inside the array, which are written as lista elements marked xsi:nil.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                ' Returns 0 when nroRequisicao was not received. Check nroRequisicaoSpecified to
                ' tell that apart from a real 0.
                Return Me.nroRequisicaoField
            End Get
            Set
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
                ' Must be True for nroRequisicao to appear in output, even when the number is
                ' nonzero.
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                ' Returns 0 for a record that was never assigned an operation, and that 0 is still
                ' serialized.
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
                ' Returns the referenced sessionED. Changes made inside that object raise no
                ' notification on this record.
                Return Me.sessionEDField
            End Get
            Set
                ' Notifies only when the reference is replaced. The new object is stored as given,
                ' not copied.
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that impedimentosED setters can notify through this event, because a
        ''' derived class cannot raise an inherited event with RaiseEvent.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that a handler removed on another thread
            ' between the check and the call cannot cause a NullReferenceException.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing while no handler is subscribed. The call is then skipped, and a setter only
            ' stores its field.
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously. An exception from one propagates out of the setter
                ' after the field has already changed, so the new value stays stored.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class impedimentosED
        Inherits teltalixED
        
        ''' <summary>
        ''' Adds impediment fields to the shared control record. XmlSerializer writes all inherited
        ''' teltalixED elements first and these after them, and each class numbers its own Order
        ''' values from 0. This class declares no event of its own: its setters go through the base
        ''' RaisePropertyChanged, so handlers attached to the base event also see these changes.
        ''' </summary>
        Private chaveField As Long
        
        ''' <summary>
        ''' chave comes right after every inherited element, as the first element of the derived
        ''' part.
        ''' </summary>
        Private chaveFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long code with its own flag. It is sent only when codIndivSpecified is True.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short limits the value to -32768 through 32767. An incoming impCodOrg of 40000 makes
        ''' deserialization throw.
        ''' </summary>
        Private impCodOrgField As Short
        
        Private impCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string with no flag: omitted when Nothing, written as an empty element when it is an
        ''' empty string.
        ''' </summary>
        Private impDocGerField As String
        
        ''' <summary>
        ''' impFimPen and impIniPen each have their own flag, so either can be sent without the
        ''' other. Nothing here checks that one comes before the other.
        ''' </summary>
        Private impFimPenField As Integer
        
        Private impFimPenFieldSpecified As Boolean
        
        Private impIniPenField As Integer
        
        Private impIniPenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text kept as assigned, with no length check. It is omitted when Nothing.
        ''' </summary>
        Private impMotivoField As String
        
        ''' <summary>
        ''' Integer value paired with impSamdSpecified. It reads as 0 when absent.
        ''' </summary>
        Private impSamdField As Integer
        
        Private impSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' libMotivo is an Integer, but libMotivoComp next to it is a Short. The two range limits
        ''' differ, 2147483647 versus 32767.
        ''' </summary>
        Private libMotivoField As Integer
        
        Private libMotivoFieldSpecified As Boolean
        
        Private libMotivoCompField As Short
        
        Private libMotivoCompFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reads as 0 whenever seqImped was missing from the XML. seqImpedSpecified distinguishes
        ''' that case.
        ''' </summary>
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short with its own flag. Out-of-range text such as 70000 fails deserialization.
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
                ' Calls the inherited method, so handlers receive this impedimentosED instance as
                ' the sender and chave as the name.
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
                ' Flipping the flag alone changes whether chave is written, while chaveField keeps
                ' its value.
                Me.chaveFieldSpecified = value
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
                ' Must be set to True by a caller that builds a request and wants codIndiv sent.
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
                ' A Nothing assignment raises the event and removes the element from later output.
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
                ' Stores any Integer without a range check. Only the element's presence depends on
                ' impIniPenSpecified.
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
                ' Values outside the Short range cannot be assigned here, so overflow can only
                ' come from a caller's own conversion before the call.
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
                ' Raises seqImped even when the same number is assigned again.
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
                ' The last derived element. Together with the 15 inherited elements, an
                ' impedimentosED can write up to 28 child elements.
                Me.tipoImpedFieldSpecified = value
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A standalone record. It does not derive from teltalixED and is not in that class's
        ''' XmlInclude list, so it cannot be passed where a teltalixED is declared. It carries its
        ''' own copy of the notification plumbing.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        ''' <summary>
        ''' Order restarts at 0 in this class. Its elements are not preceded by the control fields
        ''' of teltalixED.
        ''' </summary>
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long, sent only when codProcessoPenalidadeSpecified is True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference with no flag. The controlePropriedades element is omitted while this is
        ''' Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Holds the same sessionED type as teltalixED.sessionED but serializes under the element
        ''' name dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Three fields share the documentoExternoED type, and the serializer tells them apart only
        ''' by element name. Swapping assignments between them changes the meaning without any type
        ''' error.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        ''' <summary>
        ''' A Date paired with dthLiberacaoFieldSpecified. It reads as Date.MinValue when absent.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing here requires dthLiberacao to come after dthSuspensao. Both dates are stored and
        ''' sent as given.
        ''' </summary>
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Inc and Lib numbers each have their own flag. Either can be present while the other
        ''' is omitted.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer key, sent only when nroIntEfeitoSuspensivoSpecified is True.
        ''' </summary>
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two observation strings have no flags: omitted when Nothing, written as empty
        ''' elements when empty.
        ''' </summary>
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127. An incoming tpEfeitoSuspensivo of 200 makes
        ''' deserialization throw.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SByte range as tpEfeitoSuspensivo, with its own flag.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property codGddMotEfeitoSusp() As Short
			Get
				' Returns 0 when the element was absent. Check codGddMotEfeitoSuspSpecified first.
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
				' Does not set codGddMotLiberSuspSpecified, so the code is not sent until that
				' flag is also True.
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
				' Returns the referenced object. Changes inside it raise nothing on this record.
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
				' Returns the assigned reference unchanged. One sessionED can therefore be shared
				' by several records, and edits to it notify none of them.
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
				' Replacing the reference notifies under documentoExternoED, separately from the
				' Inc and Lib variants.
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
				' Stores the date without touching dthLiberacaoSpecified. Set the flag to have it
				' serialized.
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
				' A Nothing assignment removes observacaoEfeito from later output and still raises
				' the event.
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
				' Values outside -128 to 127 cannot reach this setter as SByte. Any narrowing
				' happens in the caller's conversion.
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
        ''' Separate from the teltalixED event. Subscribing there never reports changes made on an
        ''' efeitoSuspensivoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works the same way as teltalixED.RaisePropertyChanged. The delegate is copied before the
        ''' null check, and handlers run synchronously inside the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field backing the event declared above.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the call while no handler is subscribed, so setters then only store their
            ' field.
            If (Not (handler) Is Nothing) Then
                ' Passes this record as the sender and the literal given by the setter as the
                ' property name.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
