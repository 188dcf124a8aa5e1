' Defines three XML-serializable data classes: tipoDocumentoED, motivoCancelamentoPenalidadeED and
' tipoProcessoPenalidadeED. XmlSerializer converts them to and from elements in a fixed Order
' sequence under the namespace given in each XmlTypeAttribute. Value-type members cannot be
' Nothing, so each Integer, Short, Date or enum member that has a companion Boolean "Specified"
' property is written only while that flag is True. Every setter stores its value and then calls
' the class's own RaisePropertyChanged, which notifies bound listeners through
' INotifyPropertyChanged. The classes share no state; instances can nest one another only through
' properties typed by other classes.
Option Strict On
Option Explicit On

Imports System

Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' Each public property here except the Specified flags is serialized as an unqualified child
    ''' element in Order 0 to 17. XmlSerializer requires Order on every serialized member once any
    ''' member uses it, so a new property must take the next free number. DebuggerStepThrough makes
    ''' the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.example/")>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs codEvento. An Integer defaults to 0, so 0 alone cannot mean "absent";
        ''' codEventoFieldSpecified carries that distinction.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' False until set by caller code or by the serializer, so a fresh instance writes no
        ''' codEvento element.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short holds -32768 to 32767, so incoming XML with a larger codGddTipoNotif makes
        ''' deserialization fail rather than truncate.
        ''' </summary>
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members have no Specified flag. When the value is Nothing the serializer
        ''' omits the element, and when the element is absent the property stays Nothing after
        ''' reading.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing descricao is omitted from the XML, while an empty string is written as an
        ''' empty element. The two therefore reach the service differently.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Stays at the Date default until assigned, and is written only while
        ''' dtInicioGeracaoFieldSpecified is True.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' folha is sent only when folhaFieldSpecified is True, even if it holds a non-zero number.
        ''' </summary>
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* members are plain strings with no length or value check in their setters, so
        ''' whatever text is assigned is serialized as it stands.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        ''' <summary>
        ''' nroIntDocArmazenadoField, nroIntTipoDocumentoField and ordemVisualizacaoField each have
        ''' their own Specified field, and each pair must be set together for the number to be sent.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' sigla is the last element (Order 17) in the tipoDocumentoED sequence.
        ''' </summary>
        Private siglaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Getters only read the backing field; no default or conversion is applied.
                Return Me.codEventoField
            End Get
            Set
                ' The value is assigned before the event is raised, so any handler that reads
                ' codEvento inside PropertyChanged already sees the new value.
                Me.codEventoField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value, because no equality check precedes it.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                ' XmlSerializer reads this flag to decide whether to write codEvento. For example,
                ' codEvento = 5 with codEventoSpecified False produces no codEvento element at
                ' all.
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' During deserialization the serializer sets this to True when a codEvento element
                ' is present. Callers building a request must set it themselves, because the
                ' codEvento setter leaves it untouched.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                ' Returns the stored Short; 0 may mean either a real 0 or no element, and only
                ' codGddTipoNotifSpecified tells which.
                Return Me.codGddTipoNotifField
            End Get
            Set
                ' Assigning codGddTipoNotif does not mark it specified; codGddTipoNotifSpecified
                ' must also be set to True for the element to be written.
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; it only gates codGddTipoNotif.
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                ' Raises its own change notification under the name "codGddTipoNotifSpecified",
                ' separate from the one for the value.
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns whatever was last assigned or deserialized, or Nothing when no such
                ' element was read.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Notification covers replacing controlePropriedades only; changes made inside the
                ' held object raise nothing on this instance.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nothing when the incoming XML has no dadosSessao element.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing removes dadosSessao from the next serialized output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                ' descricao is returned unmodified; no trimming or default text is supplied.
                Return Me.descricaoField
            End Get
            Set
                ' Any string, including Nothing, is accepted and announced.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                ' Without dtInicioGeracaoSpecified, the value read here may simply be the type
                ' default, not a date that came from the XML.
                Return Me.dtInicioGeracaoField
            End Get
            Set
                ' Setting the date leaves dtInicioGeracaoSpecified unchanged, so a new date is not
                ' sent until that flag is True.
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                ' Read by the serializer before writing dtInicioGeracao at position 5.
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                ' Setting False suppresses dtInicioGeracao on output even when a date is stored.
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                ' folha is an Integer with the usual 0 default.
                Return Me.folhaField
            End Get
            Set
                ' Stored as given; the setter applies no range check to folha.
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folhaSpecified() As Boolean
            Get
                ' Gates folha at Order 6.
                Return Me.folhaFieldSpecified
            End Get
            Set
                ' Set True by the serializer when folha was present in the incoming XML.
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                ' indAr through indOficio (Order 7 to 13) are all strings and need no Specified
                ' flag.
                Return Me.indArField
            End Get
            Set
                ' The notification name passed here matches the property name, which bound
                ' listeners use to tell which member changed.
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indArmazenar() As String
            Get
                ' Returned without interpretation; the string is not converted to a Boolean or
                ' otherwise parsed.
                Return Me.indArmazenarField
            End Get
            Set
                ' A Nothing value omits indArmazenar at Order 8.
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtivo() As String
            Get
                ' indAtivo occurs with the same name in all three classes, but each class keeps
                ' its own field.
                Return Me.indAtivoField
            End Get
            Set
                ' Stored and announced with no validation.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indEbct() As String
            Get
                ' The string at Order 10.
                Return Me.indEbctField
            End Get
            Set
                ' Each ind* setter follows the same store-then-notify order.
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEdital() As String
            Get
                ' Returned as last set.
                Return Me.indEditalField
            End Get
            Set
                ' Omitted on output when Nothing.
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indImpresso() As String
            Get
                ' The string at Order 12.
                Return Me.indImpressoField
            End Get
            Set
                ' Stored and announced.
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indOficio() As String
            Get
                ' The last ind* element, at Order 13.
                Return Me.indOficioField
            End Get
            Set
                ' Stored and announced.
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                ' Meaningful only when nroIntDocArmazenadoSpecified is True.
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                ' Does not touch nroIntDocArmazenadoSpecified.
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                ' Gates nroIntDocArmazenado at Order 14.
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                ' Raises a separate notification for the flag.
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                ' Meaningful only when nroIntTipoDocumentoSpecified is True.
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                ' The caller must also set nroIntTipoDocumentoSpecified for the value to be sent.
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                ' Gates nroIntTipoDocumento at Order 15.
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set
                ' Set by the serializer on read when the element exists.
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                ' The Order 16 in the attribute is this element's position in the XML sequence and
                ' is unrelated to the integer it holds.
                Return Me.ordemVisualizacaoField
            End Get
            Set
                ' Stored without checking against other instances, so duplicate values are
                ' accepted.
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                ' Gates ordemVisualizacao.
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set
                ' Raises the flag's own notification.
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sigla() As String
            Get
                ' Returns the stored sigla.
                Return Me.siglaField
            End Get
            Set
                ' Omitted from output when Nothing.
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class funnels through here, so each assignment yields exactly one
        ''' PropertyChanged call carrying that property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event. Copying
            ' it to a local means a handler removed on another thread between the test and the
            ' call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setters work
            ' without any listener attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler in turn with this instance as sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.example/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' motivoCancelamentoPenalidadeED serializes six elements, Order 0 to 5. Only
        ''' nroIntMotCancelPenl is a value type, so it is the only member with a Specified flag.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' dadosSessao uses the same sessionED type as in the other classes, here at Order 1.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' descricao is omitted when Nothing and written as an empty element when empty.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' The indAtivo string at Order 3.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Sent only while nroIntMotCancelPenlFieldSpecified is True; 0 is otherwise
        ''' indistinguishable from absent.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        ''' <summary>
        ''' False by default, so a new instance omits nroIntMotCancelPenl.
        ''' </summary>
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' obs is the last element, at Order 5.
        ''' </summary>
        Private obsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Nothing when the element was not in the XML.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the object raises the event; changes inside it do not.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored sessionED reference.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing drops the element from the output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                ' Returned unmodified.
                Return Me.descricaoField
            End Get
            Set
                ' Stored and announced.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                ' Returned as stored.
                Return Me.indAtivoField
            End Get
            Set
                ' Stored and announced without validation.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                ' Read it only together with nroIntMotCancelPenlSpecified.
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                ' Leaves nroIntMotCancelPenlSpecified unchanged.
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                ' The serializer checks this before writing nroIntMotCancelPenl at Order 4.
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set
                ' Set True by the serializer when the element is read.
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obs() As String
            Get
                ' Returns obs as stored.
                Return Me.obsField
            End Get
            Set
                ' Stored and announced.
                Me.obsField = value
                Me.RaisePropertyChanged("obs")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works the same way as the helper in tipoDocumentoED, but only for this class's own
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy avoids a race with a handler being removed on another thread.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skipped when nothing is subscribed.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance; the argument carries the changed property's name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.example/"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' tipoProcessoPenalidadeED has eighteen serialized elements, Order 0 to 17. These include
        ''' a repeated element list and an enum value, and seven value-typed members each have a
        ''' Specified flag.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' An array rather than a list, so adding an item means assigning a new array through the
        ''' property.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        Private clienteRespField As String
        
        ''' <summary>
        ''' A Short, so out-of-range incoming values fail deserialization.
        ''' </summary>
        Private codGddFatoField As Short
        
        Private codGddFatoFieldSpecified As Boolean
        
        Private codPrimeiroEventoField As Integer
        
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' An enum field. XmlSerializer writes the enum's member name, and an unrecognized name in
        ''' incoming XML makes deserialization throw.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Sent only while dthInicioInstauracaoFieldSpecified is True.
        ''' </summary>
        Private dthInicioInstauracaoField As Date
        
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        ''' <summary>
        ''' Paired with nroIntPenaCnhDefaultFieldSpecified like the other integer members.
        ''' </summary>
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        Private setorRespField As String
        
        Private siglaField As String
        
        ''' <summary>
        ''' A second Short member, with its own Specified flag.
        ''' </summary>
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                ' abreviatura is the first element, at Order 0.
                Return Me.abreviaturaField
            End Get
            Set
                ' Stored and announced.
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Returns Nothing when no alegacaoTipoPenalidadeEDLista element was read.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' XmlElementAttribute on an array writes each item as its own
                ' alegacaoTipoPenalidadeEDLista element with no wrapper. For example, three items
                ' give three sibling elements at position 1, IsNullable writes a Nothing item as a
                ' nil element, and a Nothing array writes none. Replacing the array raises the
                ' event, but changing an item inside it does not.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clienteResp() As String
            Get
                ' Returned as stored.
                Return Me.clienteRespField
            End Get
            Set
                ' Omitted from output when Nothing.
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                ' Valid only with codGddFatoSpecified.
                Return Me.codGddFatoField
            End Get
            Set
                ' Does not set codGddFatoSpecified.
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                ' Gates codGddFato at Order 3.
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                ' Set by the serializer on read.
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codPrimeiroEvento() As Integer
            Get
                ' Valid only with codPrimeiroEventoSpecified.
                Return Me.codPrimeiroEventoField
            End Get
            Set
                ' The caller must also set the Specified flag for the value to be sent.
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                ' Gates codPrimeiroEvento at Order 4.
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set
                ' Raises the flag's own notification.
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTpProcPenl() As Integer
            Get
                ' Valid only with codTpProcPenlSpecified.
                Return Me.codTpProcPenlField
            End Get
            Set
                ' Stored without any check against codigoTipoProcessoPenalidadeEnum; the two
                ' members are independent.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                ' Gates codTpProcPenl at Order 5.
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                ' Set True by the serializer when the element exists.
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                ' Returns the stored enum value, which is the enum's default until assigned or
                ' read.
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set
                ' Any value of the enum type can be stored, but only values with a defined name
                ' serialize correctly.
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                ' Gates the enum element at Order 6.
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set
                ' Must be set to True by the caller for the enum element to be sent.
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored reference.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing it raises the event.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nothing when the element is absent.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing omits dadosSessao.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descricao() As String
            Get
                ' Returned unmodified.
                Return Me.descricaoField
            End Get
            Set
                ' Stored and announced.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthInicioInstauracao() As Date
            Get
                ' Valid only with dthInicioInstauracaoSpecified.
                Return Me.dthInicioInstauracaoField
            End Get
            Set
                ' Does not change dthInicioInstauracaoSpecified.
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                ' Gates the date at Order 10.
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set
                ' Set by the serializer on read.
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indAtivo() As String
            Get
                ' Returned as stored.
                Return Me.indAtivoField
            End Get
            Set
                ' Stored and announced.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indCassacao() As String
            Get
                ' indCassacao is a string, like the other ind* members, with no check in the
                ' setter.
                Return Me.indCassacaoField
            End Get
            Set
                ' Stored and announced.
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indReterCnh() As String
            Get
                ' Returned as stored.
                Return Me.indReterCnhField
            End Get
            Set
                ' Omitted on output when Nothing.
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                ' Valid only with nroIntPenaCnhDefaultSpecified.
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set
                ' Leaves the flag untouched.
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                ' Gates nroIntPenaCnhDefault at Order 14.
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set
                ' Raises the flag's own notification.
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property setorResp() As String
            Get
                ' Returned as stored.
                Return Me.setorRespField
            End Get
            Set
                ' Omitted when Nothing.
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property sigla() As String
            Get
                ' Returned as stored.
                Return Me.siglaField
            End Get
            Set
                ' Stored and announced.
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpInstauracao() As Short
            Get
                ' Valid only with tpInstauracaoSpecified.
                Return Me.tpInstauracaoField
            End Get
            Set
                ' Stored without a range check beyond what Short itself allows.
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                ' Gates tpInstauracao, the last element at Order 17.
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                ' Set True by the serializer on read; otherwise the caller must set it.
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same notify helper as in the other two classes, bound to this class's own event
        ''' field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first prevents a Nothing invocation if the last
            ' handler unsubscribes concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skipped when there are no subscribers.
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls each handler with this instance and the property name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
