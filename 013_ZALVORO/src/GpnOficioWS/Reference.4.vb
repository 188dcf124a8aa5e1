' Defines two XML-serializable data classes, documentoArmazenadoED and controlePropriedadesOrg,
' used as message types in the GpnOficioWS namespace. Each property setter first stores the value
' in its private backing field and then calls RaisePropertyChanged, which fires
' INotifyPropertyChanged.PropertyChanged with that property's name. Members of type Short, Long,
' Integer and Date are paired with an XmlIgnore Boolean ...Specified flag. XmlSerializer checks
' that flag to decide whether to write the element, and sets it when it reads one. String and
' object-typed members have no flag and are left out when they are Nothing. The Order values fix
' the sequence of child elements, and the two classes share no state and do not reference each
' other.
Option Strict On
Option Explicit On


Namespace GpnOficioWS
    
    ''' <summary>
    ''' XmlType puts this type in the service's XML namespace, so the serializer matches it by that
    ''' namespace and the class name. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class documentoArmazenadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-typed field below has a matching ...FieldSpecified Boolean. Both start False,
        ''' so a new instance serializes none of these elements until a caller sets the flags to
        ''' True.
        ''' </summary>
        Private codGddSitDocArmazenadoField As Short
        
        Private codGddSitDocArmazenadoFieldSpecified As Boolean
        
        Private codUsuImpField As Long
        
        Private codUsuImpFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified flag. XmlSerializer omits an
        ''' element whose value is Nothing, so leaving dadosSessao unset simply drops it from the
        ''' message.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date left unset holds the language default, midnight of 1 January of year 1. Because
        ''' dthExclusaoFieldSpecified starts False, that default is not written unless the flag is
        ''' turned on.
        ''' </summary>
        Private dthExclusaoField As Date
        
        Private dthExclusaoFieldSpecified As Boolean
        
        Private dthImpField As Date
        
        Private dthImpFieldSpecified As Boolean
        
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        Private dthSubstituicaoField As Date
        
        Private dthSubstituicaoFieldSpecified As Boolean
        
        Private editalEDField As editalED
        
        Private idRepositorioField As Long
        
        Private idRepositorioFieldSpecified As Boolean
        
        ''' <summary>
        ''' indImpresso is a String and has no Specified companion, so its presence in the XML
        ''' depends only on whether it is Nothing.
        ''' </summary>
        Private indImpressoField As String
        
        Private informacaoPostalEDField As informacaoPostalED
        
        ''' <summary>
        ''' marcarSegundaVia is a Boolean with no Specified flag. XmlSerializer therefore writes it
        ''' on every serialization, as false when never set, and a reader cannot tell whether it was
        ''' set.
        ''' </summary>
        Private marcarSegundaViaField As Boolean
        
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        Private nroIntInfPostalField As Integer
        
        Private nroIntInfPostalFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaOrgImpField As String
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Order numbers run from 0 to 17 across this class's serialized properties and set the
        ''' element sequence. XmlSerializer rejects a class where only some element members carry
        ''' Order, so a new property needs an unused Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddSitDocArmazenado() As Short
            Get
                Return Me.codGddSitDocArmazenadoField
            End Get
            Set
                ' The field is assigned before the notification, so a PropertyChanged handler that
                ' reads codGddSitDocArmazenado sees the new value.
                Me.codGddSitDocArmazenadoField = value
                Me.RaisePropertyChanged("codGddSitDocArmazenado")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; the serializer uses it only to decide
        ''' whether codGddSitDocArmazenado is emitted. On deserialization it is set True when the
        ''' element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSitDocArmazenadoSpecified() As Boolean
            Get
                Return Me.codGddSitDocArmazenadoFieldSpecified
            End Get
            Set
                ' Setting the value property does not touch this flag, so callers must set both.
                ' The flag change raises its own notification, separate from the value's.
                Me.codGddSitDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codUsuImp() As Long
            Get
                Return Me.codUsuImpField
            End Get
            Set
                ' For example, assigning codUsuImp = 42 but leaving codUsuImpSpecified False
                ' produces XML with no codUsuImp element, and the receiver sees it as absent, not
                ' as 42.
                Me.codUsuImpField = value
                Me.RaisePropertyChanged("codUsuImp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuImpSpecified() As Boolean
            Get
                Return Me.codUsuImpFieldSpecified
            End Get
            Set
                Me.codUsuImpFieldSpecified = value
                Me.RaisePropertyChanged("codUsuImpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao holds a nested sessionED object serialized as a child element at position 2.
        ''' Replacing the reference raises a notification, but changes made inside the nested object
        ''' do not raise one here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' dthExclusao is emitted only when dthExclusaoSpecified is True. The notification names
        ''' the property, not the field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthExclusao() As Date
            Get
                Return Me.dthExclusaoField
            End Get
            Set
                Me.dthExclusaoField = value
                Me.RaisePropertyChanged("dthExclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExclusaoSpecified() As Boolean
            Get
                Return Me.dthExclusaoFieldSpecified
            End Get
            Set
                Me.dthExclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthImp follows the same value-plus-flag rule as the other Date members at Order 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthImp() As Date
            Get
                Return Me.dthImpField
            End Get
            Set
                Me.dthImpField = value
                Me.RaisePropertyChanged("dthImp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpSpecified() As Boolean
            Get
                Return Me.dthImpFieldSpecified
            End Get
            Set
                Me.dthImpFieldSpecified = value
                Me.RaisePropertyChanged("dthImpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthInclusao at Order 5 needs dthInclusaoSpecified set to True to appear in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthSubstituicao at Order 6 is written only when dthSubstituicaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthSubstituicao() As Date
            Get
                Return Me.dthSubstituicaoField
            End Get
            Set
                Me.dthSubstituicaoField = value
                Me.RaisePropertyChanged("dthSubstituicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSubstituicaoSpecified() As Boolean
            Get
                Return Me.dthSubstituicaoFieldSpecified
            End Get
            Set
                Me.dthSubstituicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSubstituicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, editalED. Inside this class an unqualified
        ''' editalED in an expression refers to the property, so code here that needs the type may
        ''' have to qualify it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property editalED() As editalED
            Get
                Return Me.editalEDField
            End Get
            Set
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property
        
        ''' <summary>
        ''' idRepositorio is a Long with a Specified companion. A repository id of 0 and a missing
        ''' one can only be told apart through idRepositorioSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idRepositorio() As Long
            Get
                Return Me.idRepositorioField
            End Get
            Set
                Me.idRepositorioField = value
                Me.RaisePropertyChanged("idRepositorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idRepositorioSpecified() As Boolean
            Get
                Return Me.idRepositorioFieldSpecified
            End Get
            Set
                Me.idRepositorioFieldSpecified = value
                Me.RaisePropertyChanged("idRepositorioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        ''' <summary>
        ''' informacaoPostalED, like editalED, is an object reference at Order 10 with no flag, so
        ''' Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marcarSegundaVia() As Boolean
            Get
                Return Me.marcarSegundaViaField
            End Get
            Set
                Me.marcarSegundaViaField = value
                Me.RaisePropertyChanged("marcarSegundaVia")
            End Set
        End Property
        
        ''' <summary>
        ''' The four nroInt... Integer members at Orders 12 to 15 each depend on their own Specified
        ''' flag. Setting, say, nroIntEdital does not make any of the others appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEdital is a separate number from the editalED object at Order 7, and nothing here
        ''' keeps the two consistent with each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' siglaOrgImp is a String written whenever it is not Nothing; an empty string still
        ''' produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property siglaOrgImp() As String
            Get
                Return Me.siglaOrgImpField
            End Get
            Set
                Me.siglaOrgImpField = value
                Me.RaisePropertyChanged("siglaOrgImp")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoDocumentoED is the last element at Order 17, so a property added after it would take
        ''' Order 18.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent delegate field behind this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own properties under this
        ''' class's event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler that unsubscribes on another
            ' thread between the Nothing check and the call cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' This reads as Not (propertyChanged Is Nothing), so the event is raised only when at
            ' least one handler is attached. Handlers run synchronously inside the setter that
            ' triggered them.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' controlePropriedadesOrg uses the same serialization and notification pattern as
    ''' documentoArmazenadoED, with its own event and its own copy of RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Date and Long members of this class (ctrDthAtu, ctrDthInc, ctrUsuAtu, ctrUsuInc)
        ''' each carry a Specified flag. The four String members, ctrNroIpAtu through ctrOrgInc,
        ''' carry none.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' These String fields start as Nothing, so a freshly created instance serializes none of
        ''' them until they are assigned.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders 0 to 7 give this class's element sequence. ctrDthAtu is first and must keep Order
        ''' 0, because the other side expects elements in this order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Specified flag here, ctrDthAtuSpecified must be set to True by the caller for
        ''' ctrDthAtu to be written.
        ''' </summary>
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
        ''' ctrDthInc at Order 1 follows the same rule with ctrDthIncSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' ctrNroIpAtu and the three String properties after it are emitted whenever non-Nothing,
        ''' with no flag involved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' ctrUsuAtu is a Long whose zero default is not written while ctrUsuAtuSpecified is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' ctrUsuInc at Order 7 is the final element of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' This event is independent of documentoArmazenadoED's event, so subscribers must attach
        ''' to each instance separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical to documentoArmazenadoED.RaisePropertyChanged: it snapshots the delegate,
        ''' checks it for Nothing, then invokes it with the given property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
