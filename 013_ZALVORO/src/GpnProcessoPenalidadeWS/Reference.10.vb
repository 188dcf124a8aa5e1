' Declares data classes that XmlSerializer maps to and from elements in a single XML namespace
' shared by all four types, so changing that namespace on one type stops it matching the others.
' pesquisaProcessoPenalidade wraps two argument objects, written in the order arg0 then arg1.
' pesquisaProcessoED is a flat record of scalars and strings plus one nested sessionED element.
' abstractStringBuilder and stringBuilder form a base and subtype pair linked through XmlInclude.
' Each property setter stores into a private backing field and then raises PropertyChanged. Each
' value-type property has a companion Specified flag that decides whether its element is written.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Adds no members to its base. Because abstractStringBuilder is MustInherit, the serializer
    ''' cannot create it, so XML data of the base type is read into this class, which the XmlInclude
    ''' on the base registers. VB names are case-insensitive, so code inside this namespace that
    ''' writes StringBuilder resolves to this class rather than System.Text.StringBuilder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class stringBuilder
        Inherits abstractStringBuilder
    End Class
    
    ''' <summary>
    ''' XmlInclude makes the serializer aware of stringBuilder. A stringBuilder stored in a member
    ''' typed as this base is written with an xsi:type attribute naming the subtype, and that
    ''' attribute is how the reader picks the concrete class. The class itself carries only the
    ''' change-notification plumbing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(stringBuilder))>  _
    Public MustInherit Class abstractStringBuilder
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Handlers receive the raising instance as sender and the property name in the event args.
        ''' In VB, RaiseEvent with no subscribed handlers does nothing, so raising before anyone
        ''' subscribes is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only derived classes can raise the event. Each call allocates a new
        ''' PropertyChangedEventArgs carrying the given name exactly as passed, with no check that
        ''' such a property exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A flat record whose elements are written in the fixed sequence given by the Order values 0
    ''' through 42. It inherits Object rather than abstractStringBuilder, so it declares its own
    ''' event and raiser. Numeric, Date and Boolean members can each be left out of the XML through
    ''' their Specified flags. String members and the nested dadosSessao are left out only when they
    ''' hold Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long defaults to 0, so without its flag a freshly created object could not tell 0 from
        ''' never set.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' XmlSerializer links this flag to cnh through the Specified property naming convention.
        ''' When writing, cnh is emitted only if the flag is True. When reading, the flag is set to
        ''' True if the element was present. Example: cnh = 0 with the flag False produces no cnh
        ''' element, while setting the flag to True produces an element containing 0.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no flag. Nothing omits the element, while an empty string is written as an
        ''' empty element, so those two cases differ on the wire.
        ''' </summary>
        Private cnhCategoriaAtualField As String
        
        Private codEtapaAtualField As Integer
        
        Private codEtapaAtualFieldSpecified As Boolean
        
        Private codEtapaProximoEventoField As Integer
        
        Private codEtapaProximoEventoFieldSpecified As Boolean
        
        Private codEventoAtualField As Integer
        
        Private codEventoAtualFieldSpecified As Boolean
        
        Private codEventoProximoField As Integer
        
        Private codEventoProximoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other Integer fields here, it holds any 32-bit value. XML text outside that
        ''' range makes deserialization of the whole object fail rather than clamp.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTipoProcessoPenalidadeField As Integer
        
        Private codTipoProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its type shares its name with the property that exposes it. The value is written as the
        ''' enum member's XML name, and its own flag still controls whether it appears at all.
        ''' </summary>
        Private codigoEventoEnumField As codigoEventoEnum
        
        Private codigoEventoEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field and the other *Formatado strings are plain text fields. Nothing in this class
        ''' derives them from the numeric codes they sit beside, so they can disagree if set
        ''' independently.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to a nested object serialized as a child element. It has no flag, and
        ''' Nothing leaves the element out entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoStatusProcessoField As String
        
        ''' <summary>
        ''' Date defaults to the minimum DateTime value. Unless its flag is True, that default stays
        ''' in memory and is never sent.
        ''' </summary>
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthMigracaoField As Date
        
        Private dthMigracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and the other two deadline dates below each have their own flag, so any subset of
        ''' the three can be sent.
        ''' </summary>
        Private dthPrazoCETRANField As Date
        
        Private dthPrazoCETRANFieldSpecified As Boolean
        
        Private dthPrazoDefesaField As Date
        
        Private dthPrazoDefesaFieldSpecified As Boolean
        
        Private dthPrazoJARIField As Date
        
        Private dthPrazoJARIFieldSpecified As Boolean
        
        Private etapaAtualFormatadoField As String
        
        Private eventoAtualFormatadoField As String
        
        Private eventoProximoFormatadoField As String
        
        Private formRenachField As String
        
        ''' <summary>
        ''' Boolean with a flag, so three states reach the wire: element true, element false, or
        ''' element absent when the flag is False.
        ''' </summary>
        Private habilitaBotaoJulgamentoField As Boolean
        
        Private habilitaBotaoJulgamentoFieldSpecified As Boolean
        
        Private identidadeField As String
        
        ''' <summary>
        ''' This and the other ind* members are strings rather than Boolean. Whatever text the peer
        ''' sends is kept verbatim, with no parsing or validation.
        ''' </summary>
        Private indArquivadoField As String
        
        Private indCetranVirtualField As String
        
        Private indDefesaVirtualField As String
        
        Private indJariVirtualField As String
        
        Private nomeIndividuoField As String
        
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is used here and for the other two 64-bit members, so values beyond the Integer
        ''' range still round-trip.
        ''' </summary>
        Private nroRequerimentoGpdField As Long
        
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        Private origemMedAdmField As String
        
        Private pguField As Integer
        
        Private pguFieldSpecified As Boolean
        
        Private sistemaField As String
        
        Private situacaoProcessoField As String
        
        ''' <summary>
        ''' Short holds -32768 through 32767. Incoming text outside that range fails
        ''' deserialization.
        ''' </summary>
        Private statusProcessoField As Short
        
        Private statusProcessoFieldSpecified As Boolean
        
        Private tipoImpedimentoField As String
        
        Private tipoInstauracaoField As Integer
        
        Private tipoInstauracaoFieldSpecified As Boolean
        
        Private tipoProcessoFormatadoField As String
        
        Private tipoServicoGpdField As String
        
        ''' <summary>
        ''' Backs the last element in the sequence, Order 42.
        ''' </summary>
        Private ufField As String
        
        ''' <summary>
        ''' Once Order is set on any member of a type, XmlSerializer requires it on every serialized
        ''' member of that type. Inserting a property therefore means giving it a number and
        ''' renumbering the ones after it. Unqualified form writes the child element without a
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                ' The field is assigned before the event fires, so handlers that read the property
                ' see the new value.
                Me.cnhField = value
                ' There is no equality check, so every assignment raises the event, including
                ' repeated identical values and the assignments the deserializer makes while
                ' reading. Example: setting cnh to 5 twice raises two events.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, but the serializer still uses it by
        ''' name. Setting cnh does not change this flag; callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                Me.cnhFieldSpecified = value
                ' The event name here is cnhSpecified, distinct from cnh. A listener filtering on
                ' data property names will not see the flag being toggled.
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCategoriaAtual() As String
            Get
                Return Me.cnhCategoriaAtualField
            End Get
            Set
                Me.cnhCategoriaAtualField = value
                Me.RaisePropertyChanged("cnhCategoriaAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' The Order values count only data properties. The Specified flags carry XmlIgnore and
        ''' take no number, which is why this property is 2 while the flag declared before it has
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapaAtual() As Integer
            Get
                Return Me.codEtapaAtualField
            End Get
            Set
                Me.codEtapaAtualField = value
                Me.RaisePropertyChanged("codEtapaAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaAtualSpecified() As Boolean
            Get
                Return Me.codEtapaAtualFieldSpecified
            End Get
            Set
                Me.codEtapaAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaAtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized immediately after codEtapaAtual because of its Order value. A reader
        ''' expecting this sequence depends on that position, not just on the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEtapaProximoEvento() As Integer
            Get
                Return Me.codEtapaProximoEventoField
            End Get
            Set
                Me.codEtapaProximoEventoField = value
                Me.RaisePropertyChanged("codEtapaProximoEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaProximoEventoSpecified() As Boolean
            Get
                Return Me.codEtapaProximoEventoFieldSpecified
            End Get
            Set
                Me.codEtapaProximoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaProximoEventoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codEventoAtual() As Integer
            Get
                Return Me.codEventoAtualField
            End Get
            Set
                Me.codEventoAtualField = value
                Me.RaisePropertyChanged("codEventoAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoAtualSpecified() As Boolean
            Get
                Return Me.codEventoAtualFieldSpecified
            End Get
            Set
                Me.codEventoAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEventoAtualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codEventoProximo() As Integer
            Get
                Return Me.codEventoProximoField
            End Get
            Set
                Me.codEventoProximoField = value
                Me.RaisePropertyChanged("codEventoProximo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoProximoSpecified() As Boolean
            Get
                Return Me.codEventoProximoFieldSpecified
            End Get
            Set
                Me.codEventoProximoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoProximoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codIndiv() As Integer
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
        ''' The 64-bit value is written as plain digits and only when its flag is True. A receiver
        ''' that needs this key gets nothing unless the caller sets the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codTipoProcessoPenalidade() As Integer
            Get
                Return Me.codTipoProcessoPenalidadeField
            End Get
            Set
                Me.codTipoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTipoProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codTipoProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The As clause here refers to the enum type of the same name. XmlSerializer writes the
        ''' member's name, and a value that matches no defined member makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codigoEventoEnum() As codigoEventoEnum
            Get
                Return Me.codigoEventoEnumField
            End Get
            Set
                Me.codigoEventoEnumField = value
                Me.RaisePropertyChanged("codigoEventoEnum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoEnumSpecified() As Boolean
            Get
                Return Me.codigoEventoEnumFieldSpecified
            End Get
            Set
                Me.codigoEventoEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoEnumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string with no Specified flag: Nothing omits the element, anything else is written as
        ''' is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codigoProcessoFormatado() As String
            Get
                Return Me.codigoProcessoFormatadoField
            End Get
            Set
                Me.codigoProcessoFormatadoField = value
                Me.RaisePropertyChanged("codigoProcessoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric, so element text with leading zeros reads back without them. For example, 0123
        ''' becomes 123 and is written out again as 123.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning replaces the whole reference and raises one event here. Later changes made
        ''' inside the nested object do not raise this class's event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property descricaoStatusProcesso() As String
            Get
                Return Me.descricaoStatusProcessoField
            End Get
            Set
                Me.descricaoStatusProcessoField = value
                Me.RaisePropertyChanged("descricaoStatusProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML dateTime when its flag is True. Time zone handling follows the Date
        ''' value's Kind, since no conversion happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthMigracao() As Date
            Get
                Return Me.dthMigracaoField
            End Get
            Set
                Me.dthMigracaoField = value
                Me.RaisePropertyChanged("dthMigracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthMigracaoSpecified() As Boolean
            Get
                Return Me.dthMigracaoFieldSpecified
            End Get
            Set
                Me.dthMigracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthMigracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of dthPrazoDefesa and dthPrazoJARI. Setting one deadline's flag leaves the
        ''' others unsent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthPrazoCETRAN() As Date
            Get
                Return Me.dthPrazoCETRANField
            End Get
            Set
                Me.dthPrazoCETRANField = value
                Me.RaisePropertyChanged("dthPrazoCETRAN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoCETRANSpecified() As Boolean
            Get
                Return Me.dthPrazoCETRANFieldSpecified
            End Get
            Set
                Me.dthPrazoCETRANFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoCETRANSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthPrazoDefesa() As Date
            Get
                Return Me.dthPrazoDefesaField
            End Get
            Set
                Me.dthPrazoDefesaField = value
                Me.RaisePropertyChanged("dthPrazoDefesa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoDefesaSpecified() As Boolean
            Get
                Return Me.dthPrazoDefesaFieldSpecified
            End Get
            Set
                Me.dthPrazoDefesaFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoDefesaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthPrazoJARI() As Date
            Get
                Return Me.dthPrazoJARIField
            End Get
            Set
                Me.dthPrazoJARIField = value
                Me.RaisePropertyChanged("dthPrazoJARI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoJARISpecified() As Boolean
            Get
                Return Me.dthPrazoJARIFieldSpecified
            End Get
            Set
                Me.dthPrazoJARIFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoJARISpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This and the next two Formatado strings occupy Orders 19 through 21, between the
        ''' deadline dates and formRenach.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property etapaAtualFormatado() As String
            Get
                Return Me.etapaAtualFormatadoField
            End Get
            Set
                Me.etapaAtualFormatadoField = value
                Me.RaisePropertyChanged("etapaAtualFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property eventoAtualFormatado() As String
            Get
                Return Me.eventoAtualFormatadoField
            End Get
            Set
                Me.eventoAtualFormatadoField = value
                Me.RaisePropertyChanged("eventoAtualFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property eventoProximoFormatado() As String
            Get
                Return Me.eventoProximoFormatadoField
            End Get
            Set
                Me.eventoProximoFormatadoField = value
                Me.RaisePropertyChanged("eventoProximoFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean value and its flag are set separately. Assigning True alone still sends
        ''' nothing until habilitaBotaoJulgamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property habilitaBotaoJulgamento() As Boolean
            Get
                Return Me.habilitaBotaoJulgamentoField
            End Get
            Set
                Me.habilitaBotaoJulgamentoField = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property habilitaBotaoJulgamentoSpecified() As Boolean
            Get
                Return Me.habilitaBotaoJulgamentoFieldSpecified
            End Get
            Set
                Me.habilitaBotaoJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Its text is neither trimmed nor checked, so case or spacing differences from the peer
        ''' are kept as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property indArquivado() As String
            Get
                Return Me.indArquivadoField
            End Get
            Set
                Me.indArquivadoField = value
                Me.RaisePropertyChanged("indArquivado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property indCetranVirtual() As String
            Get
                Return Me.indCetranVirtualField
            End Get
            Set
                Me.indCetranVirtualField = value
                Me.RaisePropertyChanged("indCetranVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property indDefesaVirtual() As String
            Get
                Return Me.indDefesaVirtualField
            End Get
            Set
                Me.indDefesaVirtualField = value
                Me.RaisePropertyChanged("indDefesaVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property indJariVirtual() As String
            Get
                Return Me.indJariVirtualField
            End Get
            Set
                Me.indJariVirtualField = value
                Me.RaisePropertyChanged("indJariVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nomeIndividuo() As String
            Get
                Return Me.nomeIndividuoField
            End Get
            Set
                Me.nomeIndividuoField = value
                Me.RaisePropertyChanged("nomeIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' With the flag False, the default 0 stays in memory and the element is omitted. This
        ''' matches the other Integer members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Its own flag governs it, so it can be sent independently of the other numeric
        ''' identifiers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroRequerimentoGpd() As Long
            Get
                Return Me.nroRequerimentoGpdField
            End Get
            Set
                Me.nroRequerimentoGpdField = value
                Me.RaisePropertyChanged("nroRequerimentoGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoGpdSpecified() As Boolean
            Get
                Return Me.nroRequerimentoGpdFieldSpecified
            End Get
            Set
                Me.nroRequerimentoGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoGpdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property origemMedAdm() As String
            Get
                Return Me.origemMedAdmField
            End Get
            Set
                Me.origemMedAdmField = value
                Me.RaisePropertyChanged("origemMedAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' A 32-bit value paired with pguSpecified. It is written only when that flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property pgu() As Integer
            Get
                Return Me.pguField
            End Get
            Set
                Me.pguField = value
                Me.RaisePropertyChanged("pgu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pguSpecified() As Boolean
            Get
                Return Me.pguFieldSpecified
            End Get
            Set
                Me.pguFieldSpecified = value
                Me.RaisePropertyChanged("pguSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property situacaoProcesso() As String
            Get
                Return Me.situacaoProcessoField
            End Get
            Set
                Me.situacaoProcessoField = value
                Me.RaisePropertyChanged("situacaoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Short without validation. A range check added here would also run
        ''' during deserialization, because the reader assigns through this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property statusProcesso() As Short
            Get
                Return Me.statusProcessoField
            End Get
            Set
                Me.statusProcessoField = value
                Me.RaisePropertyChanged("statusProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusProcessoSpecified() As Boolean
            Get
                Return Me.statusProcessoFieldSpecified
            End Get
            Set
                Me.statusProcessoFieldSpecified = value
                Me.RaisePropertyChanged("statusProcessoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property tipoImpedimento() As String
            Get
                Return Me.tipoImpedimentoField
            End Get
            Set
                Me.tipoImpedimentoField = value
                Me.RaisePropertyChanged("tipoImpedimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with a flag. Omitting the flag omits the element even when the value is
        ''' non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property tipoInstauracao() As Integer
            Get
                Return Me.tipoInstauracaoField
            End Get
            Set
                Me.tipoInstauracaoField = value
                Me.RaisePropertyChanged("tipoInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoInstauracaoSpecified() As Boolean
            Get
                Return Me.tipoInstauracaoFieldSpecified
            End Get
            Set
                Me.tipoInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoInstauracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tipoProcessoFormatado() As String
            Get
                Return Me.tipoProcessoFormatadoField
            End Get
            Set
                Me.tipoProcessoFormatadoField = value
                Me.RaisePropertyChanged("tipoProcessoFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tipoServicoGpd() As String
            Get
                Return Me.tipoServicoGpdField
            End Get
            Set
                Me.tipoServicoGpdField = value
                Me.RaisePropertyChanged("tipoServicoGpd")
            End Set
        End Property
        
        ''' <summary>
        ''' The final element in the sequence. A new property appended after it would take Order 43.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter in this class, for both data properties and their flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the base class raiser, but separate, because this class does not inherit
        ''' from abstractStringBuilder. Handlers receive the exact literal name passed by each
        ''' setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A two-member wrapper in which argument position is fixed by Order. arg0 is always written
    ''' before arg1, and swapping the Order values would change the element sequence the receiver
    ''' sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A reference type with no Specified flag. Nothing here means the arg0 element is omitted.
        ''' </summary>
        Private arg0Field As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' Like arg0, it is omitted when Nothing and written as a nested element otherwise.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        ''' <summary>
        ''' Order 0 puts this element first, and the property name is also the element name, since
        ''' no ElementName is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadePesquisaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, written second. Replacing the reference raises the event, but changes inside
        ''' the referenced object do not.
        ''' </summary>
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
        
        ''' <summary>
        ''' Subscribers are notified when either argument reference is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Like the other raisers, it allocates new event args on each call and forwards the name
        ''' unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
