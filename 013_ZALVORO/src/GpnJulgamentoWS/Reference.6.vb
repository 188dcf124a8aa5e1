' Defines the XML data types and SOAP message shapes a client uses to call a remote service.
' defesaRecursoED and consultaJulgamentoRecurso1InstanciaAtivo are XmlSerializer types whose
' setters store the value and then raise PropertyChanged. The classes ending in 1, plus
' listaResponse, are WCF message contracts that form one request and one response per operation. A
' caller fills a julgamentoED and passes it to a request contract, which is sent as children of a
' wrapper element named after the operation; the reply is read into the matching response
' contract's [return] field. Value-typed members of defesaRecursoED are sent only when their
' Specified flag is True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnJulgamentoWS
    
    ''' <summary>
    ''' XmlType places this type's elements in the service namespace, so the name and namespace must
    ''' match the service schema or the deserialized fields stay at their defaults. Each property
    ''' setter raises PropertyChanged, so a bound UI or other listener sees every assignment. That
    ''' includes assignments made by XmlSerializer while it reads a reply. A value-typed property
    ''' such as codProcessoPenalidade is written only when its Specified partner is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class defesaRecursoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short cannot be Nothing, so codGddTpDefesaRecursoFieldSpecified records whether the
        ''' element is present. XmlSerializer matches the pair by the Specified naming convention.
        ''' For example, assigning codGddTpDefesaRecurso = 3 while the flag stays False sends no
        ''' element at all. On reading, the flag becomes True only if the element appeared in the
        ''' reply.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long field paired with codProcessoPenalidadeFieldSpecified. A zero here is ambiguous: it
        ''' is either a real zero or a missing element, and only the flag tells the two apart.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member with no Specified partner. When it is Nothing, XmlSerializer
        ''' leaves the element out of the message instead of writing an empty one.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date defaults to Date.MinValue when unset. The companion flag
        ''' dthDefesaRecursoFieldSpecified keeps that default from being sent as a real date.
        ''' </summary>
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Date-plus-flag pairing as dthDefesaRecursoField. The two dates are serialized
        ''' independently of each other.
        ''' </summary>
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' With a Boolean, False is both the default and a meaningful value. The Specified flag is
        ''' therefore the only way to send an explicit False rather than omit the element.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer-typed indicator, unlike the String-typed indicators that follow. It needs its
        ''' own Specified flag to be sent.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String indicators indCancelamento, indRecurso2 and indVirtual carry no Specified
        ''' flag. Nothing omits the element, while an empty string is still written as an empty
        ''' element.
        ''' </summary>
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        ''' <summary>
        ''' Integer paired with nroIntDefesaRecursoFieldSpecified. It follows the same
        ''' omit-unless-flagged rule as the other value types.
        ''' </summary>
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long paired with nroProtocoloGpdFieldSpecified. It is sent only when that flag is True.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested complex member. When it is Nothing, the whole subtree is omitted; otherwise it is
        ''' serialized recursively with its own type's rules.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' The three valorLimite Integer fields each have an independent Specified flag. Setting
        ''' one limit does not cause the others to be sent.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values fix the element sequence in the XML: 0 here up to 16 on valorLimiteParecer.
        ''' When Order is used on any serialized member, XmlSerializer requires it on all of them,
        ''' so a new property needs an Order as well. Unqualified form writes the element name
        ''' without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler reading the
                ' property sees the new value. There is no equality check, so assigning the same
                ' value raises the event again.
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still consults it by name
        ''' to decide whether codGddTpDefesaRecurso is written, and sets it when that element is
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' Changing a Specified flag raises its own change notification, separate from the
                ' value property's notification.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element directly after codGddTpDefesaRecurso, when both are sent.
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
        
        ''' <summary>
        ''' If this stays False, codProcessoPenalidade is never transmitted, whatever value was
        ''' assigned to it.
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
        
        ''' <summary>
        ''' No Specified partner exists here; presence is decided only by whether dadosSessao is
        ''' Nothing.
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
        ''' A Date is written as an xs:dateTime value. If the service sends a value that does not
        ''' parse as that type, deserialization of the reply fails.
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
        ''' Must be set True alongside dthDefesaRecurso for the date to reach the service.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 4 keeps dthLimite after dthDefesaRecurso in the element sequence.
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
        
        ''' <summary>
        ''' Controls whether dthLimite is serialized. When a reply is read without that element, the
        ''' flag stays False and dthLimite keeps Date.MinValue.
        ''' </summary>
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
        ''' Order 5. The value is sent as xs:boolean text when indCancelaPorAntecipacaoSpecified is
        ''' True.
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
        ''' The flag is the only way to send False explicitly, because False is also the unset
        ''' default.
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
        ''' Integer indicator at Order 6. It is sent only with indCancelaVirtualSpecified set.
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
        
        ''' <summary>
        ''' Paired flag for indCancelaVirtual; it follows the same rule as the other Specified
        ''' properties.
        ''' </summary>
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
        ''' String members rely on Nothing versus non-Nothing for presence. Reading a reply without
        ''' this element leaves the property Nothing.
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
        
        ''' <summary>
        ''' Order 8. As a String it needs no Specified flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 9. As a String it needs no Specified flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 10. When it is Nothing, no element is produced.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 11 Integer. Its value is sent only together with nroIntDefesaRecursoSpecified =
        ''' True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Presence flag for nroIntDefesaRecurso. The element is sent only while this is True.
        ''' </summary>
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
        ''' Order 12 Long. It is sent only together with nroProtocoloGpdSpecified = True.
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
        
        ''' <summary>
        ''' Presence flag for nroProtocoloGpd. The element is sent only while this is True.
        ''' </summary>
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
        ''' Order 13. The property and its type share the name processoPenalidadeED, which VB
        ''' resolves by context. When it is Nothing, the element is omitted.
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
        ''' Order 14, the first of three limit values. Each limit has its own presence flag.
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
        
        ''' <summary>
        ''' Presence flag for valorLimiteAlegacao. It is independent of the other two limit flags.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 15. Its presence depends on valorLimiteObservacaoSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' Presence flag for valorLimiteObservacao. The element is sent only while this is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 16, the last element in the sequence. A property added after it would need Order
        ''' 17.
        ''' </summary>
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
        ''' Presence flag for valorLimiteParecer. The element is sent only while this is True.
        ''' </summary>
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
        ''' The event implements INotifyPropertyChanged. Listeners receive the property name passed
        ''' to RaisePropertyChanged, which must stay equal to the property's own name to be useful
        ''' for binding.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without any
        ''' subscriber. Protected access lets derived types raise the event for their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlSerializer type carrying one julgamentoED as element arg0. It shares a name with the
    ''' message contract consultaJulgamentoRecurso1InstanciaAtivo1 below, which is why that contract
    ''' adds the suffix 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaJulgamentoRecurso1InstanciaAtivo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for arg0. When it is Nothing, the arg0 element is omitted on
        ''' serialization.
        ''' </summary>
        Private arg0Field As julgamentoED
        
        ''' <summary>
        ''' Order 0 on the only member. The setter raises PropertyChanged the same way the
        ''' properties of defesaRecursoED do.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As julgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as defesaRecursoED.RaisePropertyChanged: it does nothing without
        ''' subscribers and passes the property name unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped True makes WCF place the body members inside a wrapper element. The wrapper is
    ''' named consultaJulgamentoRecurso1InstanciaAtivo in the service namespace, and that name must
    ''' match what the service expects for the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoRecurso1InstanciaAtivo", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoRecurso1InstanciaAtivo1
        
        ''' <summary>
        ''' Order 0 puts arg0 first inside the wrapper. The XmlElement Form makes the element name
        ''' unqualified. A public field is used instead of a property, so no change notification is
        ''' raised.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        ''' <summary>
        ''' WCF needs a parameterless constructor to create this contract when deserializing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that only copies the argument into arg0. It performs no
        ''' validation, so Nothing is accepted and sent as an absent element.
        ''' </summary>
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper named consultaJulgamentoRecurso1InstanciaAtivoResponse. Its single body member
    ''' is read into [return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoRecurso1InstanciaAtivoResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoRecurso1InstanciaAtivoResponse1
        
        ''' <summary>
        ''' [return] is bracketed because Return is a VB keyword. The element name on the wire is
        ''' still return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given julgamentoED unchanged. When the service returns no element, [return]
        ''' stays Nothing and callers must check for that.
        ''' </summary>
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper consultaSimples. It has the same one-argument shape as the other consulta
    ''' requests, so only the wrapper name routes it to a different operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimples, carrying one julgamentoED in [return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for cancelaJulgamentoReveliaManual, with the julgamentoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaJulgamentoReveliaManual", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaJulgamentoReveliaManual1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply contract has no body members, so the response wrapper is empty. A completed call
    ''' only signals that the service returned without a fault; no data comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaJulgamentoReveliaManualResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaJulgamentoReveliaManualResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for executaJulgamentoReveliaManual. It sends a julgamentoED and, unlike the
    ''' cancel operation, receives one back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaJulgamentoReveliaManual", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaJulgamentoReveliaManual1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the julgamentoED returned by executaJulgamentoReveliaManual.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaJulgamentoReveliaManualResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaJulgamentoReveliaManualResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for executaTermoDesisenciaDefesa. The WrapperName must keep that exact
    ''' spelling to match the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaTermoDesisenciaDefesa", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaTermoDesisenciaDefesa1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying one julgamentoED for executaTermoDesisenciaDefesa.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaTermoDesisenciaDefesaResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaTermoDesisenciaDefesaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the consulta operation. The suffix 1 separates the class name from the
    ''' operation name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta, holding a single julgamentoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consultaJulgamentoDefesaAtivo, with one julgamentoED argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoDefesaAtivo", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoDefesaAtivo1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaJulgamentoDefesaAtivo, holding a single julgamentoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoDefesaAtivoResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoDefesaAtivoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consultaJulgamentoRecurso2InstanciaAtivo. It has the same shape as the
    ''' first-instance variant but a different wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoRecurso2InstanciaAtivo", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoRecurso2InstanciaAtivo1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaJulgamentoRecurso2InstanciaAtivo, holding a single julgamentoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaJulgamentoRecurso2InstanciaAtivoResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaJulgamentoRecurso2InstanciaAtivoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request here with two body members. arg0 is the julgamentoED and arg1 is a
    ''' propriedadesLista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        ''' <summary>
        ''' Order 1 places arg1 after arg0 inside the lista wrapper. Swapping the Order values would
        ''' reorder the elements the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both arguments in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal arg0 As julgamentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' listaResponse has no suffix 1, unlike the other reply classes. Its WrapperName listaResponse
    ''' still ties it to the lista operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling return element with no enclosing
        ''' container. For example, three results arrive as three return elements. When the reply
        ''' has no such elements, the array is empty or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given; the items are not copied here.
        ''' </summary>
        Public Sub New(ByVal [return]() As julgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for geraDocJulgamento, with the julgamentoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraDocJulgamento", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraDocJulgamento1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As julgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As julgamentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply contract has no body members, so geraDocJulgamento returns no data through this
    ''' contract, only completion or a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraDocJulgamentoResponse", WrapperNamespace:="http://julgamento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraDocJulgamentoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
