' Defines data classes that XmlSerializer maps to and from XML elements in the namespace set on
' each type: a penalty-process-type record, its allegation links, the allegations themselves,
' shared audit stamps, and an empty response. A tipoProcessoPenalidadeED holds an array of
' alegacaoTipoPenalidadeED links, and each link points to one alegacaoED and back to a
' tipoProcessoPenalidadeED. All three record classes also carry a controlePropriedadesOrg and a
' sessionED. Every setter stores its value and then raises PropertyChanged with its own property
' name. Value-type members pair with an XmlIgnore'd Specified flag, which decides whether the
' element is written and reports whether it was read.
Namespace GpnTipoProcessoPenalidadeWS

    ''' <summary>
    ''' Serializable lets runtime serializers copy the object. XmlType places the schema type in the
    ''' service namespace, while each member's Unqualified Form writes its child elements with no
    ''' namespace prefix. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the class in the code view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String and object members have no Specified partner: under XmlSerializer, a Nothing
        ''' value is simply left out of the XML, and a missing element leaves the field Nothing on
        ''' read.
        ''' </summary>
        Private abreviaturaField As String

        ''' <summary>
        ''' Each array entry is written as its own repeated alegacaoTipoPenalidadeEDLista element,
        ''' with no wrapper element around the set. A Nothing or empty array writes no element at
        ''' all.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED

        Private clienteRespField As String

        ''' <summary>
        ''' A Short member cannot hold Nothing, so whether it is present travels in
        ''' codGddFatoFieldSpecified below instead. A value of 0 with the flag False is not sent; 0
        ''' with the flag True is sent as 0.
        ''' </summary>
        Private codGddFatoField As Short

        Private codGddFatoFieldSpecified As Boolean

        Private codPrimeiroEventoField As Integer

        Private codPrimeiroEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the key value that alegacaoTipoPenalidadeED also carries in its own codTpProcPenl.
        ''' Nothing in these classes keeps the two numbers in step.
        ''' </summary>
        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Like the numeric members, this is paired with a Specified flag, so the value is written
        ''' only when that flag is True.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum

        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean

        ''' <summary>
        ''' The same controlePropriedadesOrg instance may be assigned to this object and to its
        ''' child links. XmlSerializer keeps no shared references, though: it writes a full copy in
        ''' each place, and on read each copy becomes a separate object.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' Date defaults to midnight, 1 January of year 1. The paired Specified flag, not the
        ''' value, tells whether a date was actually sent or received.
        ''' </summary>
        Private dthInicioInstauracaoField As Date

        Private dthInicioInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' The ind* members are plain strings. The setters accept any text, with no check on length
        ''' or allowed values, so any validation happens elsewhere.
        ''' </summary>
        Private indAtivoField As String

        Private indCassacaoField As String

        Private indReterCnhField As String

        Private nroIntPenaCnhDefaultField As Integer

        Private nroIntPenaCnhDefaultFieldSpecified As Boolean

        Private setorRespField As String

        Private siglaField As String

        Private tpInstauracaoField As Short

        Private tpInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 17 fix the sequence of child elements; XmlSerializer requires Order on
        ''' every element member of a class or on none. To add a member, give it a number and
        ''' renumber the rest so the output matches the schema's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' abreviatura inside PropertyChanged already sees the new text.
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=true applies to each array item: a Nothing entry is written as an empty
        ''' element marked xsi:nil, and such an element becomes a Nothing entry on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' Only the array reference is stored. Replacing or editing items inside the same
                ' array later raises no PropertyChanged, because this setter is not called again.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set
                ' Assigning the number does not touch codGddFatoSpecified. For example, setting
                ' codGddFato = 7 but leaving the flag False sends nothing, so callers must set
                ' both.
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer recognises it by the member name
        ''' plus "Specified": it reads the flag to decide whether to write codGddFato, and sets it
        ''' to True when that element is found on read.
        ''' </summary>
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

        ''' <summary>
        ''' Follows the same pattern for codPrimeiroEvento. When this is False, the element is left
        ''' out even if codPrimeiroEvento holds a non-zero number.
        ''' </summary>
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

        ''' <summary>
        ''' Without this flag set to True, codTpProcPenl is not sent, and the receiver sees no key
        ''' even when the number is filled in.
        ''' </summary>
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
        ''' Governs whether codigoTipoProcessoPenalidadeEnum is written at all. After reading, a
        ''' False value means the element was absent and the property holds its type's default.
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

        ''' <summary>
        ''' dadosSessao is an object member, so leaving it Nothing omits the element entirely rather
        ''' than sending an empty one.
        ''' </summary>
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
        ''' XmlSerializer writes a Date as xs:dateTime, and the value's Kind shapes the text: Utc
        ''' adds "Z", Local adds the machine's offset, and Unspecified adds no offset.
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

        ''' <summary>
        ''' When this is False, the date element is dropped. After reading, a False value means
        ''' dthInicioInstauracao still holds the year-1 default, not a real date.
        ''' </summary>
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
        ''' Carries its own Specified flag just below. A receiver should treat the number as absent
        ''' unless nroIntPenaCnhDefaultSpecified is True.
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
        ''' Order 17 makes this the last element in the sequence; a new member placed after it would
        ''' take 18.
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
        ''' The last Specified flag of the class. Like the others, it raises PropertyChanged under
        ''' its own name, separately from the value it guards.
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
        ''' Implements INotifyPropertyChanged, so UI binding or other listeners can subscribe to
        ''' field changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so subclasses can raise notifications too. There is no equality check:
        ''' assigning the same value again still fires the event. RaiseEvent with no subscribers
        ''' does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Links one allegation to one penalty-process type. It holds both the alegacaoED and a
    ''' reference back to a tipoProcessoPenalidadeED, alongside the plain keys of each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private alegacaoEDField As alegacaoED

        ''' <summary>
        ''' Repeats the parent's codTpProcPenl key. The setter does not compare it with
        ''' tipoProcessoPenalidadeED.codTpProcPenl, so the two can disagree.
        ''' </summary>
        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A string that also exists on alegacaoED. The two copies are stored independently, and
        ''' setting one does not change the other.
        ''' </summary>
        Private indJulgamentoReveliaField As String

        ''' <summary>
        ''' Mirrors alegacaoED.nroIntAlegacao as a bare key and has its own Specified flag, so
        ''' either the key or the full alegacaoED can be sent without the other.
        ''' </summary>
        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        ''' <summary>
        ''' A separate Integer from nroIntAlegacao, with its own Specified flag. Neither value is
        ''' derived from the other here.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeField As Integer

        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Back-reference to a tipoProcessoPenalidadeED. If it points to the same object whose
        ''' alegacaoTipoPenalidadeEDLista contains this link, the object graph is a cycle, and
        ''' XmlSerializer throws on a circular reference. Leave it Nothing, or use a separate
        ''' instance, before serializing.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        ''' <summary>
        ''' Order restarts at 0 in each class, because the sequence is defined per XML type, not
        ''' across the whole file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                Me.alegacaoEDField = value
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Being the last element in the sequence, this nested record is written after every scalar
        ''' key of the link.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and raiser; none of them share a base class for
        ''' notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter of this class with a literal property name. If a property is
        ''' renamed, that string must be changed to match, or listeners will get the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one allegation's texts and flags. It is reached from
    ''' alegacaoTipoPenalidadeED.alegacaoED and has no link back to a penalty-process type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' alegacao, parecer and resumo are free text. The setters place no limit on length, and
        ''' Nothing omits the element.
        ''' </summary>
        Private alegacaoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private indAtivoField As String

        Private indJulgamentoReveliaField As String

        ''' <summary>
        ''' The only value-type member of this class, so it is the only one with a Specified
        ''' partner.
        ''' </summary>
        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        Private parecerField As String

        Private resumoField As String

        ''' <summary>
        ''' Order here follows alphabetical member names from 0 to 7. Changing that order changes
        ''' the element sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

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
        ''' Shares its name with alegacaoTipoPenalidadeED.indJulgamentoRevelia, but the two are
        ''' separate fields with nothing copying between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for nroIntAlegacao to appear in the XML. After reading, False means no
        ''' number was received, even if the field is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Groups two parallel sets of control stamps, one with the Inc suffix and one with Atu. Each
    ''' set has a Date, an address string, an org string and a Long user number. Nothing in these
    ''' classes fills them in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The two Date members use Specified flags, so an unset stamp is omitted rather than sent
        ''' as the year-1 default.
        ''' </summary>
        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' The address and org stamps are plain strings: any text is accepted, and Nothing omits
        ''' the element.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' Long holds 64-bit user numbers. Like the dates, each one is sent only when its matching
        ''' Specified flag is True.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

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

        ''' <summary>
        ''' Paired with ctrDthAtu. Setting the date alone leaves this False, so the stamp is not
        ''' written.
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

        ''' <summary>
        ''' XmlIgnore'd flag for ctrUsuAtu. XmlSerializer sets it to True on read when the element
        ''' is present.
        ''' </summary>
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
        ''' Raised by all twelve setters of this class, including the Specified flags, each under
        ''' its own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, so it maps to an element with no children. After deserializing, an
    ''' instance carries no values; only whether the reply was received can be checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Class associaInfracaoTipoPenalidadeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared for the interface even though no property exists to raise it. A subscriber is
        ''' never notified by this class's own code.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Not called by any member here. It remains available to subclasses through Protected
        ''' access.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
