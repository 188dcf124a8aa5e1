Option Strict On
Option Explicit On


Namespace GpnTipoDocumentoWS
    
    ''' <summary>
    ''' Document type record as carried in the service XML. Child elements are unqualified, while
    ''' the type itself sits in the namespace named here. The service matches element names and
    ''' Order values, so those must stay unchanged. Every setter raises PropertyChanged, even when
    ''' the new value equals the old one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A value-type field paired with a Specified flag is written to XML only when that flag is
        ''' True, so setting the value alone sends nothing. On reading, the flag is set when the
        ''' element was present, so False means absent rather than zero.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Starts False on every new instance, so a freshly built record sends no codEvento even
        ''' after codEvento is set. Setting this True with codEvento never assigned sends 0.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' When reading, element text outside the Short range, such as 40000, cannot be stored
        ''' here, and the read fails instead of wrapping to a negative number.
        ''' </summary>
        Private codGddTipoNotifField As Short
        
        ''' <summary>
        ''' Backs codGddTipoNotifSpecified. A read that finds no codGddTipoNotif element leaves this
        ''' False and the value at 0.
        ''' </summary>
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the reference passed to the setter, not a copy. Later edits to that
        ''' controlePropriedadesOrg instance change what this record sends, and those edits raise
        ''' the nested object's PropertyChanged, not this record's.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Also stored by reference. When it is Nothing the dadosSessao element is left out of the
        ''' request, and nothing in this class fills it in.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String and object members have no flag. Nothing omits the element, while an empty string
        ''' sends an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Its element carries no DataType, so the serializer writes a full date and time value
        ''' here, not a date alone.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        ''' <summary>
        ''' After a read that found no dtInicioGeracao element, this stays False and the date stays
        ''' at Date.MinValue.
        ''' </summary>
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain Integer with its own flag. Its Order of 6 places it between dtInicioGeracao and
        ''' indAr in the written sequence.
        ''' </summary>
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the six ind strings after it accept any text or Nothing. Nothing in this class
        ''' limits their length or content, so whatever is set goes out as the element text.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        ''' <summary>
        ''' The last of the ind strings. Order 13 puts it directly before nroIntDocArmazenado in the
        ''' element sequence.
        ''' </summary>
        Private indOficioField As String
        
        ''' <summary>
        ''' 0 is both the default and a value a read can produce, so only
        ''' nroIntDocArmazenadoFieldSpecified tells an absent element from a real zero.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same value-and-flag pairing as the other Integer members, with its own
        ''' independent flag.
        ''' </summary>
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The flags of ordemVisualizacao and folha are independent. Leaving either one False omits
        ''' only that one element.
        ''' </summary>
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' sigla has Order 17, the highest in the class, so it is written after every other element
        ''' of the record.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' Order fixes the element sequence. XmlSerializer throws when some serialized members
        ''' carry Order and others do not, so a new member needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Reading never raises PropertyChanged. Only the setters do, so a listener hears
                ' nothing while a serializer or caller merely reads.
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                ' The event is raised after the store, so a handler that reads codEvento inside
                ' the event sees the new value. Moving this above the assignment would show
                ' handlers the old one.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to codEvento
        ''' through the Specified suffix, so renaming either side breaks the link and codEvento is
        ''' then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                ' Raises its own name, separate from codEvento. Setting both the value and the
                ' flag therefore sends two notifications, one per setter call.
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds 16 bits, so only -32768 to 32767 fit. Larger numbers must not be narrowed
        ''' into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
                ' Under Option Strict On, an Integer must be converted explicitly before it is
                ' assigned here. With VB's default overflow checks, CShort(40000) throws an
                ' OverflowException rather than storing a wrapped value.
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named controlePropriedades after the property. The nested members are
        ''' written inside it as unqualified children, with their own Order numbers starting again
        ''' at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored reference itself, so a caller who edits the returned object
                ' changes this record directly, without this record raising an event.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places dadosSessao after controlePropriedades and before descricao. Only the
        ''' sessionED instance supplies what goes inside that element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' No trimming or checking happens here, so leading or trailing spaces in descricao are
        ''' sent exactly as set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Left unset this holds Date.MinValue. Keep dtInicioGeracaoSpecified False in that case so
        ''' the value is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                Me.dtInicioGeracaoField = value
                ' The Date is stored even while dtInicioGeracaoSpecified is False. It is simply
                ' not written until the flag is set.
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                Me.dtInicioGeracaoFieldSpecified = value
                ' Example: setting dtInicioGeracao to a date and then this to True sends the date.
                ' Setting this back to False drops the element again, while the stored date
                ' remains.
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        ''' <summary>
        ''' With folhaSpecified True a zero folha is sent as 0, which differs from leaving the
        ''' element out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 starts the run of seven ind strings, which fill Orders 7 through 13 in
        ''' declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indArmazenar() As String
            Get
                Return Me.indArmazenarField
            End Get
            Set
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indEbct() As String
            Get
                Return Me.indEbctField
            End Get
            Set
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEdital() As String
            Get
                Return Me.indEditalField
            End Get
            Set
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indOficio() As String
            Get
                Return Me.indOficioField
            End Get
            Set
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        ''' Sent only when nroIntTipoDocumentoSpecified is True. After a read, check the flag before
        ''' trusting a zero here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                Me.nroIntTipoDocumentoField = value
                ' Nothing links this setter to nroIntTipoDocumentoSpecified, so the two can
                ' disagree. A record holding 7 here with the flag False sends no
                ' nroIntTipoDocumento element at all.
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' When this is True and ordemVisualizacao was never assigned, the element goes out as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers RaiseEvent does nothing, so no null check is needed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name string must match the property name exactly, because bindings and listeners
        ''' compare by name. Renaming a property without changing its string leaves those listeners
        ''' stale.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread inside the setter. If one throws,
            ' the exception leaves the setter after the field has already changed, so the new
            ' value stays stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Type of tipoDocumentoED.controlePropriedades. Its Date and Long members follow the same
    ''' Specified rule, and its four strings are written whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' controlePropriedadesOrg declares no constructor, so VB supplies the public parameterless
        ''' one that XmlSerializer needs to create it on read. Adding only a constructor with
        ''' parameters would stop a read from building this type.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrDthAtu and ctrDthInc each have their own flag, so either date can be sent without the
        ''' other.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four strings from here on have no flags and take any text. None of them is checked
        ''' or parsed in this class.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long holds 64 bits, so values outside Integer range survive the round trip.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        ''' <summary>
        ''' Backs ctrUsuAtuSpecified. Left False, ctrUsuAtu is not written even when it holds a
        ''' nonzero value.
        ''' </summary>
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Long width as ctrUsuAtu. A read that omits the element leaves it at 0, with
        ''' ctrUsuIncSpecified False.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers count per type, so this class restarts at 0 and runs to 7, independently
        ''' of the Orders in tipoDocumentoED.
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
        ''' Left unset, ctrDthInc holds Date.MinValue, so keep ctrDthIncSpecified False unless a
        ''' real date has been assigned.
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
        ''' Written as plain element text. Nothing here checks its format.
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
        ''' A caller holding an Integer can assign it here without conversion, because widening to
        ''' Long cannot lose data even under Option Strict On.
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
        ''' This event belongs only to controlePropriedadesOrg. A listener on the owning
        ''' tipoDocumentoED is not told when these members change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as tipoDocumentoED: the event fires after the field is stored, and
            ' handler exceptions pass out through the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One sort key in a list request. crescente has no Specified flag, so it is always written,
    ''' and left unset it sends False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the lowercase XML text true or false. On reading, the serializer also accepts
        ''' 1 and 0.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Nothing leaves the propriedade element out, while an empty string sends it empty. This
        ''' class does not check which one it holds.
        ''' </summary>
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' Taken as plain text, and nothing here checks that it names a member of the listed
        ''' records.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own PropertyChanged, so subscribing to an ordem hears only
        ''' that ordem's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Sort and paging settings for a list call. primeiro and quantidade have no Specified flags,
    ''' so both are always written, including 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The setter stores the array reference. Replacing an entry inside the array, such as
        ''' arr(0) = other, changes what is sent but raises no PropertyChanged; only assigning a new
        ''' array does.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Written as its number even when never set. A new propriedadesLista therefore sends
        ''' primeiro 0 and quantidade 0 unless both are assigned.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Like primeiro, its range is not checked here, so a negative quantidade is sent as given.
        ''' </summary>
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' No wrapper element is used. Each entry becomes its own ordenacao element in array order,
        ''' so two entries give two sibling ordenacao elements. A Nothing array writes none, and a
        ''' Nothing entry writes an element marked xsi:nil because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' An empty array writes no ordenacao elements, which is the same XML that Nothing
                ' produces.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is sent as given, negative included, because nothing here checks the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the ordenacao, primeiro and quantidade setters. Changes made inside an
        ''' ordem entry fire on that ordem instead.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for the list operation. arg0 and arg1 are written in that order as unqualified
    ''' children, and Nothing for either omits that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodocumento.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The whole tipoDocumentoED goes out under arg0. Its own Specified flags and Nothing
        ''' members decide which of its children appear.
        ''' </summary>
        Private arg0Field As tipoDocumentoED
        
        ''' <summary>
        ''' Held by reference like arg0. The same propriedadesLista instance can sit in several
        ''' lista objects, and a change to it shows in each one.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As tipoDocumentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Replacing arg0 or arg1 raises an event here, but edits made inside those objects
            ' raise events only on the objects themselves.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
