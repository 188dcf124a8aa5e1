' Holds the XML data classes, request and reply wrappers, and client proxy used to call the
' GpnRotaRNImpl service. The data classes, eventoED, tipoProcessoPenalidadeEDo and
' consultaSimples, keep each value in a private field behind a property whose setter stores the
' value and then raises PropertyChanged. Value-typed members are paired with a Specified flag that
' decides whether XmlSerializer writes them. Each operation has a wrapper class for the request
' and one for the reply. Every public method of GpnRotaRNImplClient builds a new request wrapper,
' sends it through the interface member to the ClientBase channel, and returns the reply's
' [return] member. The only state kept across calls is the channel that ClientBase owns.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRotaWS

    ''' <summary>
    ''' XmlInclude lets the serializer accept an eventoFluxoPenalidadeED wherever an eventoED is
    ''' declared, and it marks that value with xsi:type so the reader can rebuild the right class.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so set a breakpoint inside
    ''' a setter to stop in one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://rota.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED))>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0. XmlSerializer writes it only while codEtapaFieldSpecified is True, so a 0
        ''' left with the flag False never goes on the wire.
        ''' </summary>
        Private codEtapaField As Integer

        ''' <summary>
        ''' XmlSerializer reads this through the public codEtapaSpecified property, following its
        ''' XSpecified naming convention. When it reads XML it sets the flag True if the codEtapa
        ''' element was present, which tells an absent value apart from a real 0.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed members have no Specified flag: Nothing means the element is left out,
        ''' and any object means it is written with all of its own members.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date field starts at DateTime.MinValue, so without its flag a fresh object cannot tell
        ''' "not set" apart from that minimum date.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date

        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean

        ''' <summary>
        ''' A Nothing string leaves the element out, while an empty string writes an empty element,
        ''' so the two reach the service differently.
        ''' </summary>
        Private descricaoField As String

        Private dthEventoField As Date

        Private dthEventoFieldSpecified As Boolean

        Private etapaEDField As etapaED

        ''' <summary>
        ''' No format or length is enforced on this or the other ind... strings, so any text
        ''' assigned is sent as is.
        ''' </summary>
        Private indAtivoField As String

        Private indExecAutomaticaField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' codEtapa sees the new value. The event fires on every assignment, even when the
                ' value has not changed.
                Me.codEtapaField = value
                ' The name passed must match the property name exactly, because binding code
                ' matches on it. If the property is renamed and this string is not, listeners stop
                ' seeing updates.
                RaisePropertyChanged("codEtapa")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                ' This and the other ...Specified properties carry XmlIgnore, so they are never
                ' written as elements themselves; they only steer whether their partner is
                ' written.
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                ' Setting the flag does not touch codEtapa, and setting codEtapa does not set the
                ' flag. A caller who wants the value sent must set both, in either order.
                Me.codEtapaFieldSpecified = value
                RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                ' Order values 0 to 9 fix the element sequence. XmlSerializer requires Order on
                ' every serialized member once any member has one, so a new member needs an Order
                ' too, and renumbering changes the XML layout.
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                RaisePropertyChanged("codEvento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' controlePropriedadesOrg is serialized in full as a child element, and its own
                ' members follow that type's rules.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' A sessionED travels inside each eventoED that has one. Sharing one session
                ' object between several events serializes a separate copy under each of them.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                ' Assigning a date here without setting dataGeracaoRelatorioTransientSpecified to
                ' True leaves the element out of the request, and the service never sees the date.
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                ' The setter stores the value only. It does not set the Specified flag, so a value
                ' set here alone is still not sent.
                Me.dataGeracaoRelatorioTransientField = value
                RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                ' dthEvento follows the same rule. An event date is written only while
                ' dthEventoSpecified is True.
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                RaisePropertyChanged("dthEvento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                ' The property has the same name as its type. VB resolves the As clause to the
                ' type, so both can coexist.
                Return Me.etapaEDField
            End Get
            Set
                Me.etapaEDField = value
                RaisePropertyChanged("etapaED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                ' Unlike the Boolean members in tipoProcessoPenalidadeED, this indicator is a
                ' string with no Specified flag, so Nothing is the only way to leave it out.
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property

        ''' <summary>
        ''' VB adds a hidden delegate field named PropertyChangedEvent for this event.
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that subclasses can raise notifications for properties they add, using the
        ''' same delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed on another thread
            ' between the test and the call cannot leave a Nothing to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the notification is skipped without
            ' error.
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously on the thread that ran the setter, before the setter
                ' returns.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class tipoProcessoPenalidadeEventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same backing pattern as eventoED: each value-typed field is paired with a Specified flag
        ''' that controls serialization.
        ''' </summary>
        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' A nested eventoED is serialized in full inside this object, including its own Specified
        ''' checks, so each Specified flag in it must be set for its value to be sent.
        ''' </summary>
        Private eventoEDField As eventoED

        ''' <summary>
        ''' Short holds -32768 to 32767. The folha element is typed to match.
        ''' </summary>
        Private folhaField As Short

        Private folhaFieldSpecified As Boolean

        Private indAtivoField As String

        Private indHistoricoField As String

        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private nroIntTpProcEveField As Integer

        Private nroIntTpProcEveFieldSpecified As Boolean

        ''' <summary>
        ''' With its flag, this Boolean has three wire states: absent (flag False), true, or false.
        ''' Reading it alone cannot tell false from absent.
        ''' </summary>
        Private temDocumentoArmazenadoField As Boolean

        Private temDocumentoArmazenadoFieldSpecified As Boolean

        ''' <summary>
        ''' temRota works the same way. Only temRotaSpecified tells whether the false value came
        ''' from the service.
        ''' </summary>
        Private temRotaField As Boolean

        Private temRotaFieldSpecified As Boolean

        Private tipoDocumentoEDField As tipoDocumentoED

        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Order 0 to 14 fix this class's element sequence. The sequence here differs from
                ' eventoED's, even for members with the same name.
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                RaisePropertyChanged("codEvento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                RaisePropertyChanged("codEventoSpecified")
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
                RaisePropertyChanged("codTpProcPenl")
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
                RaisePropertyChanged("codTpProcPenlSpecified")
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
                RaisePropertyChanged("controlePropriedades")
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
                RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property eventoED() As eventoED
            Get
                Return Me.eventoEDField
            End Get
            Set
                Me.eventoEDField = value
                RaisePropertyChanged("eventoED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Short
            Get
                ' With Option Strict Off, an Integer can be assigned here without a cast. A value
                ' such as 40000 then throws OverflowException at the assignment, unless integer
                ' overflow checks are turned off for the project.
                Return Me.folhaField
            End Get
            Set
                ' The narrowing, if any, has already happened by the time value arrives here. Only
                ' in-range Short values reach the field.
                Me.folhaField = value
                RaisePropertyChanged("folha")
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
                RaisePropertyChanged("folhaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indHistorico() As String
            Get
                Return Me.indHistoricoField
            End Get
            Set
                Me.indHistoricoField = value
                RaisePropertyChanged("indHistorico")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                ' Together with nroIntTipoDocSpecified, this decides whether the nroIntTipoDoc
                ' element is written. Setting tipoDocumentoED does not fill this number.
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpProcEve() As Integer
            Get
                Return Me.nroIntTpProcEveField
            End Get
            Set
                Me.nroIntTpProcEveField = value
                RaisePropertyChanged("nroIntTpProcEve")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcEveSpecified() As Boolean
            Get
                Return Me.nroIntTpProcEveFieldSpecified
            End Get
            Set
                Me.nroIntTpProcEveFieldSpecified = value
                RaisePropertyChanged("nroIntTpProcEveSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property temDocumentoArmazenado() As Boolean
            Get
                ' As with temRota, a False value set here is sent only if
                ' temDocumentoArmazenadoSpecified is True.
                Return Me.temDocumentoArmazenadoField
            End Get
            Set
                Me.temDocumentoArmazenadoField = value
                RaisePropertyChanged("temDocumentoArmazenado")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temDocumentoArmazenadoSpecified() As Boolean
            Get
                Return Me.temDocumentoArmazenadoFieldSpecified
            End Get
            Set
                Me.temDocumentoArmazenadoFieldSpecified = value
                RaisePropertyChanged("temDocumentoArmazenadoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property temRota() As Boolean
            Get
                Return Me.temRotaField
            End Get
            Set
                Me.temRotaField = value
                RaisePropertyChanged("temRota")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temRotaSpecified() As Boolean
            Get
                Return Me.temRotaFieldSpecified
            End Get
            Set
                Me.temRotaFieldSpecified = value
                RaisePropertyChanged("temRotaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                ' The member shares its type's name, like etapaED in eventoED. The nested object
                ' is serialized under this element name.
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                Me.tipoProcessoPenalidadeEDField = value
                RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same safe-copy pattern as in eventoED. Each class keeps its own event and raiser,
        ''' because they share no base class other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds one rotaED under the element name arg0. The consultaSimples operation in the
        ''' client below uses consultaSimples1, not this class.
        ''' </summary>
        Private arg0Field As rotaED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As rotaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises a notification for arg0 only. Changes inside the rotaED it
                ' holds do not raise one here.
                Me.arg0Field = value
                RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped True makes the message body a single consultaSimples element in the given
    ''' namespace, with arg0 as its child. Members are public fields, so nothing here raises change
    ''' notifications.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As rotaED

        '''<remarks/>
        Public Sub New()
            ' The empty constructor lets the client create the wrapper first and fill arg0
            ' afterwards, which is what consultaSimples below does.
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As rotaED)
            MyBase.New()
            ' Me is required because the parameter has the same name as the field and would
            ' otherwise hide it.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply body is a consultaSimplesResponse element. Its single child is read into [return],
    ''' and the brackets are needed because Return is a VB keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As rotaED

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As rotaED)
            MyBase.New()
            ' The reply's value is set here when it is built in code. The client reads it back
            ' through retVal.[return].
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same one-argument shape as consultaSimples1. Only the wrapper element name differs, and that
    ''' name selects the operation on the service side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeResultadoParaEvento", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class existeResultadoParaEvento1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As rotaED

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As rotaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The reply carries a single Boolean. The client returns it directly as the result of
    ''' existeResultadoParaEvento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="existeResultadoParaEventoResponse", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class existeResultadoParaEventoResponse1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' The request wrapper for exclui carries the rotaED to act on as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As rotaED

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As rotaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Has no body members, so the excluiResponse reply is only an empty wrapper element and there
    ''' is nothing to unwrap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' The request for inclui carries one rotaED. The reply type, incluiResponse1, is referenced by
    ''' the client and gives back a rotaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As rotaED

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As rotaED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Order 0 and 1 place arg0 before arg1 inside the lista element. The service reads them in
    ''' that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As rotaED

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal arg0 As rotaED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other reply wrappers, this one has no numeric suffix, and its [return] is an
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As rotaED

        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub

        '''<remarks/>
        Public Sub New(ByVal [return]() As rotaED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase creates and owns the channel to the service. This class adds one interface member
    ''' and one convenience method per operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnRotaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnRotaWS.GpnRotaRNImpl)
        Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl

        '''<remarks/>
        Public Sub New()
            ' Uses the single endpoint in configuration for the GpnRotaRNImpl contract. ClientBase
            ' throws if it finds none or more than one.
            MyBase.New
        End Sub

        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the named endpoint element from configuration when several are defined for the
            ' contract.
            MyBase.New(endpointConfigurationName)
        End Sub

        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address string replaces the one in the named configuration, while binding
            ' settings still come from configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding and address are given entirely in code, so no configuration entry is
            ' needed.
            MyBase.New(binding, remoteAddress)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRotaWS_GpnRotaRNImpl_consultaSimples(ByVal request As ZALVORO.GpnRotaWS.consultaSimples1) As ZALVORO.GpnRotaWS.consultaSimplesResponse1 Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl.consultaSimples
            ' Passes the wrapper unchanged to the channel proxy. Communication errors and service
            ' faults surface here as exceptions, because nothing in this class catches them.
            Return MyBase.Channel.consultaSimples(request)
        End Function

        '''<remarks/>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnRotaWS.rotaED) As ZALVORO.GpnRotaWS.rotaED
            ' A fresh wrapper is built for every call, so concurrent calls do not share request
            ' objects.
            Dim inValue As ZALVORO.GpnRotaWS.consultaSimples1 = New ZALVORO.GpnRotaWS.consultaSimples1()
            inValue.arg0 = arg0
            ' The cast to GpnRotaRNImpl routes the call to the interface member above, which is
            ' named differently from the contract method, and that member then sends it through
            ' Channel.
            Dim retVal As ZALVORO.GpnRotaWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnRotaWS.GpnRotaRNImpl).consultaSimples(inValue)
            ' Hands back only the rotaED inside the reply, so callers never see the wrapper type.
            Return retVal.[return]
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRotaWS_GpnRotaRNImpl_existeResultadoParaEvento(ByVal request As ZALVORO.GpnRotaWS.existeResultadoParaEvento1) As ZALVORO.GpnRotaWS.existeResultadoParaEventoResponse1 Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl.existeResultadoParaEvento
            Return MyBase.Channel.existeResultadoParaEvento(request)
        End Function

        '''<remarks/>
        Public Function existeResultadoParaEvento(ByVal arg0 As ZALVORO.GpnRotaWS.rotaED) As Boolean
            Dim inValue As ZALVORO.GpnRotaWS.existeResultadoParaEvento1 = New ZALVORO.GpnRotaWS.existeResultadoParaEvento1()
            inValue.arg0 = arg0
            ' Goes through the same interface route as consultaSimples, reaching
            ' GpnRotaWS_GpnRotaRNImpl_existeResultadoParaEvento.
            Dim retVal As ZALVORO.GpnRotaWS.existeResultadoParaEventoResponse1 = CType(Me,ZALVORO.GpnRotaWS.GpnRotaRNImpl).existeResultadoParaEvento(inValue)
            ' The Boolean from the reply becomes the function's result.
            Return retVal.[return]
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRotaWS_GpnRotaRNImpl_exclui(ByVal request As ZALVORO.GpnRotaWS.exclui1) As ZALVORO.GpnRotaWS.excluiResponse1 Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl.exclui
            ' Returns the empty reply wrapper. The public exclui below has nothing to take from
            ' it.
            Return MyBase.Channel.exclui(request)
        End Function

        '''<remarks/>
        Public Sub exclui(ByVal arg0 As ZALVORO.GpnRotaWS.rotaED)
            Dim inValue As ZALVORO.GpnRotaWS.exclui1 = New ZALVORO.GpnRotaWS.exclui1()
            inValue.arg0 = arg0
            ' retVal is not used. Reaching the next line only means the reply arrived without an
            ' exception being raised.
            Dim retVal As ZALVORO.GpnRotaWS.excluiResponse1 = CType(Me,ZALVORO.GpnRotaWS.GpnRotaRNImpl).exclui(inValue)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GpnRotaWS_GpnRotaRNImpl_inclui(ByVal request As ZALVORO.GpnRotaWS.inclui1) As ZALVORO.GpnRotaWS.incluiResponse1 Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl.inclui
            ' The reply type's [return] is a rotaED, and the public inclui returns it.
            Return MyBase.Channel.inclui(request)
        End Function

        '''<remarks/>
        Public Function inclui(ByVal arg0 As ZALVORO.GpnRotaWS.rotaED) As ZALVORO.GpnRotaWS.rotaED
            Dim inValue As ZALVORO.GpnRotaWS.inclui1 = New ZALVORO.GpnRotaWS.inclui1()
            inValue.arg0 = arg0
            ' Same interface route as the other operations. Here it reaches
            ' GpnRotaWS_GpnRotaRNImpl_inclui.
            Dim retVal As ZALVORO.GpnRotaWS.incluiResponse1 = CType(Me,ZALVORO.GpnRotaWS.GpnRotaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function lista(ByVal request As ZALVORO.GpnRotaWS.lista1) As ZALVORO.GpnRotaWS.listaResponse Implements ZALVORO.GpnRotaWS.GpnRotaRNImpl.lista
            ' Keeps the name lista, so it overloads with the two-argument lista below. The
            ' compiler picks one by the parameter list: a lista1 alone selects this one.
            Return MyBase.Channel.lista(request)
        End Function

        '''<remarks/>
        Public Function lista(ByVal arg0 As ZALVORO.GpnRotaWS.rotaED, ByVal arg1 As ZALVORO.GpnRotaWS.propriedadesLista) As ZALVORO.GpnRotaWS.rotaED()
            ' Both arguments go into one wrapper, in the order fixed by lista1's Order values.
            Dim inValue As ZALVORO.GpnRotaWS.lista1 = New ZALVORO.GpnRotaWS.lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast keeps this call going through the interface like the other operations,
            ' reaching the lista1 overload that calls Channel.
            Dim retVal As ZALVORO.GpnRotaWS.listaResponse = CType(Me,ZALVORO.GpnRotaWS.GpnRotaRNImpl).lista(inValue)
            ' Returns the array from listaResponse as is, with its length equal to the number of
            ' return elements in the reply.
            Return retVal.[return]
        End Function

    End Class

End Namespace
