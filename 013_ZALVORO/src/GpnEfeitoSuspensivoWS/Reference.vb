' Holds three data classes that XmlSerializer turns into XML elements of one namespace and reads
' back from them. Both cumprimentoProcessoED and efeitoSuspensivoED hold a
' controlePropriedadesOrg, so all three travel together as one nested element tree. Every setter
' stores its value and then raises PropertyChanged with the property's name, so listeners see each
' assignment in the order it happens. Each value-type member has an XmlIgnore'd ...Specified flag
' beside it, and that flag alone decides whether the element is written. Reference-type members
' have no flag and are left out when they are Nothing.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEfeitoSuspensivoWS
    
    ''' <summary>
    ''' Serializable, DebuggerStepThrough and DesignerCategory("code") affect only runtime
    ''' serialization, debugger stepping and the designer view. XmlType puts the type in the service
    ''' namespace, while the Unqualified form on each element writes child elements without a
    ''' namespace prefix. Members with Order attributes are written in that sequence, so for this
    ''' class codIndiv (Order 0) always comes before tpSituacao (Order 14) in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0 like any Integer field. Because codIndivFieldSpecified starts False, a fresh
        ''' object writes no codIndiv element at all, rather than writing 0.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' The flag is kept apart from the value, so the value can be changed without being sent.
        ''' Setting codIndiv to 5 without setting codIndivSpecified to True still leaves the element
        ''' out.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object-typed fields have no companion flag. XmlSerializer leaves the element out when
        ''' the field is Nothing and writes it whenever an instance is assigned.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Stores the reference handed to the setter. The same sessionED instance can therefore be
        ''' shared by several objects of this file.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date can't be Nothing, so the field holds the default Date value until it is set. Its
        ''' Specified flag is the only way to tell an unset date from a set one when the object is
        ''' serialized.
        ''' </summary>
        Private dthFinalSuspCnhField As Date
        
        Private dthFinalSuspCnhFieldSpecified As Boolean
        
        Private dthInicioSuspCnhField As Date
        
        Private dthInicioSuspCnhFieldSpecified As Boolean
        
        Private dthInterrompeField As Date
        
        Private dthInterrompeFieldSpecified As Boolean
        
        Private novaDthFimCumprimentoField As Date
        
        Private novaDthFimCumprimentoFieldSpecified As Boolean
        
        Private novaDthInicioCumprimentoField As Date
        
        Private novaDthInicioCumprimentoFieldSpecified As Boolean
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private nroIntCumprimentoProcField As Integer
        
        Private nroIntCumprimentoProcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other object-typed members, this is left out of the XML when it is Nothing, and
        ''' there is no Specified flag for it.
        ''' </summary>
        Private penaResultanteField As penaCnhED
        
        ''' <summary>
        ''' The member has the same name as its type, processoPenalidadeED. Renaming either one
        ''' needs care, so the declaration and the property keep resolving to the intended symbol.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' A String with no Specified flag. Nothing leaves the element out, while an empty string
        ''' writes an empty element, so the two are not the same on the wire.
        ''' </summary>
        Private statusAtualField As String
        
        ''' <summary>
        ''' Declared Short here, but efeitoSuspensivoED declares its own tpSituacao as SByte. Values
        ''' can't be moved between the two classes without a range check.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                ' Returns the stored Integer as is, even when codIndivSpecified is False. A read
                ' of 0 can therefore mean either that 0 was set or that nothing was set.
                Return Me.codIndivField
            End Get
            Set
                ' The setter does no range or sign check, so 0 and negative numbers are kept as
                ' given. It also leaves codIndivSpecified untouched, so callers must set that flag
                ' themselves.
                Me.codIndivField = value
                ' The event fires after the field is stored, so handlers read the new value. It
                ' fires on every assignment, even when the same value is assigned twice.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                ' When XmlSerializer reads a codIndiv element, it also sets this flag to True.
                ' After deserializing, callers check the flag to learn whether the element was
                ' present.
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Setting this flag to False drops the element from the next serialization, but
                ' codIndivField keeps its value. Turning the flag back on writes the old number
                ' again.
                Me.codIndivFieldSpecified = value
                ' The flag raises its own event. Setting the value and then the flag produces two
                ' PropertyChanged events: "codIndiv" first, then "codIndivSpecified".
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Long maps to xs:long, so this holds wider identifiers than the Integer members.
                ' The setter copies it in without checking it against anything.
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
                ' Without this flag set, the codProcessoPenalidade element (Order 1) is skipped.
                ' Order 2, controlePropriedades, then follows Order 0 directly.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Stores the reference, not a snapshot. Changes made later inside the
                ' controlePropriedadesOrg instance show up when this object is serialized, but
                ' they raise events on that instance, not on this one.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing removes the dadosSessao element from the output. It still
                ' raises PropertyChanged("dadosSessao").
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthFinalSuspCnh() As Date
            Get
                Return Me.dthFinalSuspCnhField
            End Get
            Set
                ' Written as an xs:dateTime. The Date's Kind decides whether a time-zone marker
                ' appears: Utc writes Z, Local writes an offset, Unspecified writes none.
                Me.dthFinalSuspCnhField = value
                Me.RaisePropertyChanged("dthFinalSuspCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalSuspCnhSpecified() As Boolean
            Get
                Return Me.dthFinalSuspCnhFieldSpecified
            End Get
            Set
                ' Both dates of the suspension pair have their own flags. A message can carry the
                ' end date without the start date, or the reverse.
                Me.dthFinalSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalSuspCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicioSuspCnh() As Date
            Get
                Return Me.dthInicioSuspCnhField
            End Get
            Set
                ' Nothing here compares this value with dthFinalSuspCnh. A start after the end is
                ' accepted and serialized as given.
                Me.dthInicioSuspCnhField = value
                Me.RaisePropertyChanged("dthInicioSuspCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSuspCnhSpecified() As Boolean
            Get
                Return Me.dthInicioSuspCnhFieldSpecified
            End Get
            Set
                ' Setting only the date and forgetting this flag is the usual reason a date
                ' silently goes missing from the request.
                Me.dthInicioSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSuspCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInterrompe() As Date
            Get
                Return Me.dthInterrompeField
            End Get
            Set
                ' Stored and announced like the other dates. It has no link to the suspension
                ' dates, so setting it changes none of them.
                Me.dthInterrompeField = value
                Me.RaisePropertyChanged("dthInterrompe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInterrompeSpecified() As Boolean
            Get
                Return Me.dthInterrompeFieldSpecified
            End Get
            Set
                ' When a response omits dthInterrompe, this stays False after deserialization, and
                ' dthInterrompe keeps the default Date value.
                Me.dthInterrompeFieldSpecified = value
                Me.RaisePropertyChanged("dthInterrompeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property novaDthFimCumprimento() As Date
            Get
                Return Me.novaDthFimCumprimentoField
            End Get
            Set
                ' The two nova... dates are written at Order 7 and Order 8, end before start,
                ' because the Order values set the sequence and declaration order does not.
                Me.novaDthFimCumprimentoField = value
                Me.RaisePropertyChanged("novaDthFimCumprimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthFimCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthFimCumprimentoFieldSpecified
            End Get
            Set
                ' Independent of novaDthInicioCumprimentoSpecified, so either new date can be sent
                ' alone.
                Me.novaDthFimCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthFimCumprimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property novaDthInicioCumprimento() As Date
            Get
                Return Me.novaDthInicioCumprimentoField
            End Get
            Set
                ' No check ties this start date to novaDthFimCumprimento. Each is stored exactly
                ' as assigned.
                Me.novaDthInicioCumprimentoField = value
                Me.RaisePropertyChanged("novaDthInicioCumprimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthInicioCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthInicioCumprimentoFieldSpecified
            End Get
            Set
                Me.novaDthInicioCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthInicioCumprimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                ' Integer maps to xs:int. A larger number in incoming XML makes XmlSerializer fail
                ' the whole read rather than truncate the value.
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set
                ' Same flag pattern as codIndivSpecified: it must be True for nroIntCumprCondutor
                ' to be written.
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntCumprimentoProc() As Integer
            Get
                Return Me.nroIntCumprimentoProcField
            End Get
            Set
                ' Stored without validation. Negative numbers pass through to the XML unchanged.
                Me.nroIntCumprimentoProcField = value
                Me.RaisePropertyChanged("nroIntCumprimentoProc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprimentoProcSpecified() As Boolean
            Get
                Return Me.nroIntCumprimentoProcFieldSpecified
            End Get
            Set
                Me.nroIntCumprimentoProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprimentoProcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaResultante() As penaCnhED
            Get
                Return Me.penaResultanteField
            End Get
            Set
                ' Assigning a penaCnhED replaces the reference. Any handler attached to the
                ' previous instance's events stays attached to that old instance.
                Me.penaResultanteField = value
                Me.RaisePropertyChanged("penaResultante")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                ' Stores the reference and raises PropertyChanged with the member's own name,
                ' which is also the type name.
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property statusAtual() As String
            Get
                Return Me.statusAtualField
            End Get
            Set
                ' No trimming or length check. Whatever string is assigned is what gets
                ' serialized.
                Me.statusAtualField = value
                Me.RaisePropertyChanged("statusAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Short limits this to -32768 through 32767. In the caller, VB's checked
                ' conversions throw OverflowException on a wider value before the setter runs.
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
                ' Must be True for tpSituacao, the last element at Order 14, to appear. A
                ' tpSituacao of 0 is otherwise indistinguishable from absent.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared by the INotifyPropertyChanged implementation, so binding frameworks can find it
        ''' through that interface.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise the event for members they add. Because the name is
        ''' passed as a string, a misspelled name goes unnoticed by the compiler and listeners
        ''' filtering by name miss it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as the sender with the given name. When no handler is attached, RaiseEvent
            ' does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts controlePropriedadesOrg, the control block that cumprimentoProcessoED and
        ''' efeitoSuspensivoED both carry. It has two sets of fields, ...Inc and ...Atu, each with a
        ''' date, an IP string, an Org string and a Long user number. Its two Date members and two
        ''' Long members each have a Specified flag, and its four String members have none.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Must be True for ctrDthAtu to be written. XmlSerializer sets it when it reads the
        ''' element.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' IP values are kept as plain strings with no format check, so any text assigned is
        ''' serialized.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Strings with no flag: Nothing leaves the element out, and an empty string writes an
        ''' empty element.
        ''' </summary>
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long user numbers, 0 by default. Like the dates, they are only written when their
        ''' Specified flag is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The setter stores the date and announces it. It does not set ctrDthAtuSpecified,
                ' so callers set that flag separately.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Nothing in this class keeps ctrDthInc earlier than ctrDthAtu. Both are stored as
                ' given.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Raises PropertyChanged on this controlePropriedadesOrg instance only. The object
                ' holding it through controlePropriedades raises nothing.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                ' Order 4 places this element after the two IP strings and before ctrOrgInc,
                ' whatever order the properties are set in.
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Accepts any Long, including 0 and negative numbers, with no validation.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Stored independently of ctrUsuAtu. Setting one never changes the other.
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
                ' The last member at Order 7. If this flag is False, the element ends with
                ' ctrOrgInc or ctrUsuAtu.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class in this file declares its own event and raiser, so handlers attach per
        ''' instance and per class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raiser as in the other two classes. The name string must match the property exactly
        ''' for listeners filtering by name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this control block. A listener on the outer object does not receive this
            ' event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts efeitoSuspensivoED, whose elements are serialized at Order 0 through 16. Its
        ''' Short, Long, Integer, Date and SByte members each have a Specified flag. Its three
        ''' documentoExternoED references and two String members are left out when Nothing.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short
        
        Private codGddMotEfeitoSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short with its own flag, so either code can be sent without the other.
        ''' </summary>
        Private codGddMotLiberSuspField As Short
        
        Private codGddMotLiberSuspFieldSpecified As Boolean
        
        ''' <summary>
        ''' Shares its name and Long type with the member in cumprimentoProcessoED, but the two
        ''' objects keep separate copies and nothing syncs them.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Three separate documentoExternoED references, and no code here keeps them consistent
        ''' with one another or with nroIntDocExtInc and nroIntDocExtLib.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private documentoExternoEDIncField As documentoExternoED
        
        Private documentoExternoEDLibField As documentoExternoED
        
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        Private dthSuspensaoField As Date
        
        Private dthSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer numbers with their own flags. Setting one has no effect on documentoExternoEDInc
        ''' or documentoExternoEDLib.
        ''' </summary>
        Private nroIntDocExtIncField As Integer
        
        Private nroIntDocExtIncFieldSpecified As Boolean
        
        Private nroIntDocExtLibField As Integer
        
        Private nroIntDocExtLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other Integer keys, 0 by default, and written only when
        ''' nroIntEfeitoSuspensivoSpecified is True.
        ''' </summary>
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-text strings with no flag and no length check. Nothing leaves the element out.
        ''' </summary>
        Private observacaoEfeitoField As String
        
        Private observacaoLiberacaoField As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, a range of -128 through 127. An incoming value of 200 makes
        ''' XmlSerializer fail the read.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte
        
        Private tpEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte here, while cumprimentoProcessoED's tpSituacao is a Short. A Short of 300 can't
        ''' be copied into this field without overflowing.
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
                ' Stores the code and raises "codGddMotEfeitoSusp", leaving
                ' codGddMotEfeitoSuspSpecified as it was.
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
                ' No rule ties this code to dthLiberacao or the other release members. Each member
                ' is set on its own.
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
                ' The setter does not touch codProcessoPenalidadeSpecified. A key set without that
                ' flag is not sent.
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
                ' Stores the shared control block by reference, so the same
                ' controlePropriedadesOrg assigned to two objects serializes identically in both.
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
                ' Assigning Nothing drops the element at Order 5. The Inc and Lib documents at
                ' Order 6 and 7 are unaffected.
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
                ' Any documentoExternoED can be assigned, including the same instance given to
                ' documentoExternoED or documentoExternoEDLib.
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
                ' Serialized at Order 7, after documentoExternoEDInc, and only when not Nothing.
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
                ' No check against dthSuspensao. A release date earlier than the suspension date
                ' is stored and sent as given.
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
                ' Written at Order 9, after dthLiberacao at Order 8, because the Order values fix
                ' the sequence.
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
                ' Stored without comparing it to documentoExternoEDInc. Keeping them consistent is
                ' up to the caller.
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
                ' Same pattern as nroIntDocExtInc. The value travels only if
                ' nroIntDocExtLibSpecified is True.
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
                ' Stored as given. A value of 0 is sent only if nroIntEfeitoSuspensivoSpecified is
                ' True.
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
                ' Raises "observacaoEfeito" even when an identical string is reassigned.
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
                ' Nothing omits the element at Order 14. An empty string still writes it.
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
                ' In the caller, VB checks the conversion to SByte. CSByte(128) throws
                ' OverflowException before this setter is reached.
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
                ' Accepts any SByte from -128 to 127 and announces "tpSituacao".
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
                ' The last flagged member at Order 16. While it is False, tpSituacao is never
                ' written, whatever its value.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Belongs to this class only. Handlers on controlePropriedades or documentoExternoED
        ''' members never see these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shares the same contract as the other raisers: the string must match the property name
        ''' exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field is stored. When no handler is attached, RaiseEvent skips the
            ' call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
