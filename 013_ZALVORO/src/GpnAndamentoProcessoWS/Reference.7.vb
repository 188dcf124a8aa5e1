' Defines three record types that are exchanged as XML with a web service. Each is a flat set of
' properties whose setters store the value and then raise PropertyChanged with the property's
' name. XmlSerializer reads and writes the XmlElement-marked properties in the sequence fixed by
' their Order values. Each value-type member has a companion Specified flag, kept out of the XML,
' that decides whether its element is written and records whether it was read; reference-typed
' members need no flag because Nothing leaves the element out. Code that fills an object for
' sending must set each flag to True along with its value, or the service never receives it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.Xml

Namespace GpnAndamentoProcessoWS
    
    ''' <summary>
    ''' Record with eighteen serialized elements, Order 0 to 17, placed in the service's XML
    ''' namespace by XmlType. Seven of them are value types paired with Specified flags.
    ''' Serializable lets runtime serialization copy the private fields directly, and
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0, so without codEventoFieldSpecified a real zero cannot be told apart from a
        ''' value that was never set or never received.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' False on a new instance, so codEvento is left out of the XML until a caller sets the
        ''' flag. For example, setting codEvento = 5 alone still sends no codEvento element.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference field that stays Nothing until assigned; while it is Nothing the serializer
        ''' writes no controlePropriedades element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' controlePropriedades and dadosSessao appear with the same types in all three classes, so
        ''' code that fills them can treat the three records alike.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue, which is what the property returns when the incoming XML had
        ''' no dtInicioGeracao element.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        Private siglaField As String
        
        ''' <summary>
        ''' Order 0 makes this the first child element. Unqualified writes the child without a
        ''' namespace prefix. Once any member uses Order, XmlSerializer requires it on every
        ''' serialized member, so a new property needs its own Order value or building the
        ''' serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' codEvento sees the new value.
                Me.codEventoField = value
                ' Raised on every assignment, even when the same value is assigned again, so
                ' listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer finds it only through the name
        ''' codEvento plus Specified, so renaming either property breaks the pairing. When reading,
        ''' it sets the flag to True whenever a codEvento element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one for codEvento, so setting the
                ' value and then the flag produces two events.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds only -32768 to 32767. An incoming codGddTipoNotif outside that range makes
        ''' deserialization fail, and assigning a wider Integer here narrows implicitly because
        ''' Option Strict is off.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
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
        ''' No Specified flag: being a reference, Nothing already means the element is absent. A
        ''' received object is a new instance built by the serializer.
        ''' </summary>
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
        ''' Nothing omits the descricao element, while an empty string is written as an empty
        ''' element, so the two reach the service differently.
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
        ''' Written as an xs:dateTime. The Kind of the assigned Date decides whether a UTC marker, a
        ''' local offset or no offset appears in the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Has to be True for dtInicioGeracao to be sent. When it is False the element is omitted
        ''' whatever date the field holds, including a real one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                Me.dtInicioGeracaoFieldSpecified = value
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
        ''' indAr through indOficio are seven consecutive String elements, Order 7 to 13. None has a
        ''' flag, so each is sent whenever it is not Nothing.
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
        
        ''' <summary>
        ''' Example: nroIntDocArmazenado = 42 with nroIntDocArmazenadoSpecified = True sends the
        ''' element with the text 42 at position 14. With the flag False, nothing is sent for this
        ''' member.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                Me.nroIntTipoDocumentoField = value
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
        
        ''' <summary>
        ''' The number is only carried between caller and service; nothing in this class sorts or
        ''' checks it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element, at Order 17. A member added after it needs Order 18 to keep the sequence
        ''' the service expects.
        ''' </summary>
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
        ''' Exposes the INotifyPropertyChanged event that every setter in this class raises through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name is passed through unchecked, so a literal that no longer matches its property
        ''' after a rename will mislead any listener that looks properties up by name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as the sender and builds new event arguments for each call. RaiseEvent does
            ' nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record with six serialized elements, Order 0 to 5. Only nroIntMotCancelPenl has a Specified
    ''' flag, because every other member is a reference type. The attribute list is in a different
    ''' sequence from the other classes, which has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer that defaults to 0; whether it is sent depends only on
        ''' nroIntMotCancelPenlFieldSpecified.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        ''' <summary>
        ''' False until set, so a freshly built record sends no nroIntMotCancelPenl element.
        ''' </summary>
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        Private obsField As String
        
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
        
        ''' <summary>
        ''' Sits at Order 4, between indAtivo and obs, so it is written and expected in that
        ''' position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer when the element arrives. Checking it tells a received 0
        ''' apart from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element, Order 5; Nothing omits it and an empty string sends an empty element.
        ''' </summary>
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
        ''' This event and its raiser are repeated in each class with no shared base, so a change to
        ''' how notifications work has to be made three times.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in tipoDocumentoED: the string is forwarded unchecked as the property
        ''' name in the event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record with eighteen serialized elements, Order 0 to 17, including an array and an enum.
    ''' Seven value-type members carry Specified flags: codGddFato, codPrimeiroEvento,
    ''' codTpProcPenl, the enum, dthInicioInstauracao, nroIntPenaCnhDefault and tpInstauracao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/")>  _
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Holds whatever array reference is assigned; it is Nothing until set, and the serializer
        ''' assigns a new array when reading.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        Private clienteRespField As String
        
        Private codGddFatoField As Short
        
        Private codGddFatoFieldSpecified As Boolean
        
        Private codPrimeiroEventoField As Integer
        
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private dthInicioInstauracaoField As Date
        
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        Private setorRespField As String
        
        Private siglaField As String
        
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes one alegacaoTipoPenalidadeEDLista element per item,
        ''' directly in this record, with no wrapper element. For example, two items produce two
        ''' sibling elements at position 1. IsNullable writes a Nothing item as an element marked
        ''' xsi:nil instead of skipping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; changing an element
                ' inside the existing array raises nothing.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element, limited to -32768 to 32767, sent only when codGddFatoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codPrimeiroEvento() As Integer
            Get
                Return Me.codPrimeiroEventoField
            End Get
            Set
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Written as text according to the enum's own XML mapping. Incoming text that maps to no
        ''' member of the enum makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property
        
        ''' <summary>
        ''' An enum is a value type, so without this flag its default, the value 0, would always be
        ''' written. The flag lets the element be left out instead.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Same date rules as dtInicioGeracao: Date.MinValue when absent, and sent only while
        ''' dthInicioInstauracaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthInicioInstauracao() As Date
            Get
                Return Me.dthInicioInstauracaoField
            End Get
            Set
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indReterCnh() As String
            Get
                Return Me.indReterCnhField
            End Get
            Set
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 14; its default of 0 is sent only if nroIntPenaCnhDefaultSpecified is
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property setorResp() As String
            Get
                Return Me.setorRespField
            End Get
            Set
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' Last serialized element, Order 17, a Short with the same range limit as codGddFato.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Completes the seventh flag of this class. Any flag left False keeps its element out of
        ''' the request, whatever value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter in this class raises this event once for its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters here; handlers run synchronously on the thread that assigns the
        ''' property, before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
