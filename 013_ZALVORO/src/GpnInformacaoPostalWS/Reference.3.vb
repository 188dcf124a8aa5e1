' Declares three XML-serializable data classes, tipoDocumentoED, motivoCancelamentoPenalidadeED
' and penaCnhED, whose instances XmlSerializer turns into and reads back from XML elements in the
' namespace given on each class. Each public property is backed by a private field, and each
' setter stores the new value and then calls that class's own RaisePropertyChanged, so listeners
' attached to PropertyChanged learn of every assignment. The Order values fix the sequence in
' which child elements are written and expected. The Boolean properties ending in Specified are
' never written themselves; they decide whether the matching value-type element is written, and
' XmlSerializer sets them when it reads that element. Code that fills an object must set both the
' value and its flag, and code that reads one must check the flag before relying on a number or
' date.
Option Strict On
Option Explicit On


Namespace GpnInformacaoPostalWS

    ''' <summary>
    ''' Serializable also permits non-XML serializers to copy the instance. DebuggerStepThrough
    ''' makes the debugger step over these accessors instead of entering them. The XmlType namespace
    ''' applies to the type, while every property is marked Unqualified, so child elements carry no
    ''' namespace prefix; a schema expecting qualified children would not match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0, the Integer default. It is written only when codEventoFieldSpecified is
        ''' True, so an unset 0 and an explicit 0 differ only by that flag.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Starts False, so a newly created object sends no codEvento element until a caller sets
        ''' codEventoSpecified to True. After deserialization it is True only if the element was
        ''' present in the XML.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields like this one have no Specified flag: when the field is Nothing,
        ''' XmlSerializer leaves the element out, and when the element is absent on input the field
        ''' stays Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Also has no flag; Nothing here means no dadosSessao element is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing string is omitted from the output, while an empty string is written as an
        ''' empty element, so the two are not interchangeable for the receiver.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. Only when dtInicioGeracaoFieldSpecified is True is the value
        ''' written as an XML dateTime, which keeps that default from being sent by accident.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an int element only together with folhaFieldSpecified; both default to 0 and
        ''' False.
        ''' </summary>
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* fields here and below are plain strings; the class accepts any text, including
        ''' Nothing, and enforces no set of allowed values.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        ''' <summary>
        ''' Paired with the flag below; setting this number alone leaves the element out of the XML.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Position 16 in the element order; like the other numeric fields it needs its flag to be
        ''' sent.
        ''' </summary>
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element in the sequence (Order 17); omitted when Nothing.
        ''' </summary>
        Private siglaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Returns the stored field directly, with no default substitution; an element
                ' absent from the XML gives 0 here and False in codEventoSpecified.
                Return Me.codEventoField
            End Get
            Set
                ' No comparison with the old value is made, so assigning the same number twice
                ' raises PropertyChanged twice; listeners must tolerate repeat notifications.
                Me.codEventoField = value
                ' The text passed must match the property name exactly, because listeners that
                ' filter on PropertyName compare this string; renaming the property without
                ' changing the string would make them miss the change.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the flag's name; it does not
                ' also raise one for codEvento.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
                ' Short limits the value to -32768 through 32767; a larger number in incoming XML
                ' makes deserialization fail instead of wrapping.
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                ' For example, codGddTipoNotif = 3 with this left False sends nothing; setting it
                ' True makes the element carry 3.
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored reference, so changes made through it to the nested object
                ' are not reported by this class's PropertyChanged.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the whole object raises the event; editing fields inside the current
                ' one does not.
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
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                ' Returns Nothing when the element was absent from the XML.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                ' Setting, say, a date and time without setting dtInicioGeracaoSpecified leaves
                ' the element out of the XML even though the value is stored and the event still
                ' fires.
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                ' Deserialization sets this flag to True when the dtInicioGeracao element is read,
                ' so a reader can tell a real date from the Date.MinValue default.
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set
                ' Stores any Integer, negative values included; the class checks no range.
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set
                ' Stored as given, without trimming or case changes.
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                ' Meaningful only when nroIntDocArmazenadoSpecified is True; otherwise the 0
                ' returned may just be the default.
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                ' Setting the number and its flag are two separate assignments and raise two
                ' separate notifications.
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set
                ' Any Integer is accepted; nothing here checks for duplicate values across
                ' instances.
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                ' Last setter in the class; follows the same store-then-notify order as the
                ' others.
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly; it holds Nothing while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. Protected, so derived classes can raise
        ''' notifications under their own names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no listeners attached the call is skipped, so setters run without allocating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender; a handler that throws propagates out of the property setter
                ' that triggered it, after the new value is already stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Second class: same pattern of backing fields, store-then-notify setters and Specified
        ''' flags, with child elements ordered 0 through 5.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Reference-typed, so omitted from the XML when Nothing and left Nothing when the element
        ''' is absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Plain string; no allowed values are enforced here.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' The only value-type field in this class, and so the only one needing a Specified flag.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        ''' <summary>
        ''' Starts False; without it set to True a request carries no nroIntMotCancelPenl element
        ''' even when the number is non-zero.
        ''' </summary>
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element (Order 5); omitted when Nothing.
        ''' </summary>
        Private obsField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                ' As in the other classes, the event fires on every assignment, including an
                ' unchanged value.
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set
                ' Set automatically to True by deserialization when nroIntMotCancelPenl is present
                ' in the input.
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
                Me.RaisePropertyChanged("obs")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the identical event on the other classes; each instance notifies only its
        ''' own listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy guards against the handler list becoming Nothing between the test and the
            ' call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Each notification creates a new PropertyChangedEventArgs carrying only the name,
                ' not the old or new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long with no Specified companion, so this element is always written, as 0 when never
        ''' set, and it must be present in input for a non-zero value to be read.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Has its flag below, unlike codProcessoPenalidade above.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoTempoDePenaField As String
        
        ''' <summary>
        ''' Array of nested records; Nothing and an empty array both produce no examePenaCnhLista
        ''' elements.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED
        
        ''' <summary>
        ''' Plain string; whether it agrees with the contents of examePenaCnhLista is not checked
        ''' here.
        ''' </summary>
        Private indExamesField As String
        
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        ''' <summary>
        ''' Written only together with nroIntPenaCnhFieldSpecified.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' The three suspension quantities each carry their own flag, so any subset can be sent.
        ''' For example, qtdAnoSuspensao = 2 with its flag True and qtdMesSuspensao = 6 with its
        ''' flag True, leaving the day flag False, writes two elements and no qtdDiaSuspensao
        ''' element.
        ''' </summary>
        Private qtdAnoSuspensaoField As Short
        
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short range, so at most 32767; larger values in incoming XML make deserialization fail.
        ''' </summary>
        Private qtdDiaSuspensaoField As Short
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Short
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Returns 0 when the element was absent, with no flag to tell that apart from an
                ' explicit 0.
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoTempoDePena() As String
            Get
                Return Me.descricaoTempoDePenaField
            End Get
            Set
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                ' Returns the stored array itself, so a caller can change items in place without
                ' any notification being raised.
                Return Me.examePenaCnhListaField
            End Get
            Set
                ' Stores the reference it receives; replacing the array raises the event, while
                ' later edits to its items or its contents do not.
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indExames() As String
            Get
                Return Me.indExamesField
            End Get
            Set
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set
                ' Stored as given; no check against the suspension quantities.
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdAnoSuspensao() As Short
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set
                ' Assigning a value here does not set qtdAnoSuspensaoSpecified; both must be set
                ' for the element to appear.
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdDiaSuspensao() As Short
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set
                ' Any Short, including negative numbers, is accepted without checking.
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdMesSuspensao() As Short
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set
                ' Order 13, the last element in this class's sequence.
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set
                ' Last flag in the class; like the others it is never itself written to the XML.
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field used in RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in penaCnhED after the field is updated, so handlers always read
        ''' the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the event into a local avoids a race with handlers being removed between the
            ' check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Runs handlers synchronously on the thread that performed the assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
