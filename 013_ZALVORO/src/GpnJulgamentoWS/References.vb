' Three XML-serializable data classes that mirror elements of one web-service namespace, so a SOAP
' client can build and read request and response payloads. Each class stores its data in private
' fields behind public properties. The XmlElement Order values fix the element sequence on the
' wire, and the XmlIgnore'd "Specified" booleans decide whether each value-type element is written
' at all. Every setter stores its value and then raises PropertyChanged, so bound UI or other
' listeners see each assignment. alegacaoTipoPenalidadeED and tipoProcessoPenalidadeED refer to
' each other, so an object graph can link the two in both directions.
Imports System.ServiceModel

Namespace GpnJulgamentoWS
    ''' <summary>
    ''' Attributes let the type be copied by .NET serialization and map it to a schema type in the
    ''' given XML namespace; DebuggerStepThrough makes the debugger step over these accessors
    ''' instead of into them.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>
    Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

#Region "Properties"
        ''' <summary>
        ''' Reference-typed members have no Specified companion, because XmlSerializer simply omits
        ''' the element when the field is Nothing.
        ''' </summary>
        Private alegacaoEDField As alegacaoED

        ''' <summary>
        ''' Integer can't be Nothing, so whether this element is sent is decided by
        ''' codTpProcPenlFieldSpecified and not by the value; a 0 here is indistinguishable from
        ''' "not set" without that flag.
        ''' </summary>
        Private codTpProcPenlField As Integer

        ''' <summary>
        ''' Companion flag: XmlSerializer writes codTpProcPenl only while this is True, and sets it
        ''' to True itself when the element is present in incoming XML.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Indicator held as free text; no check limits which characters or lengths are stored, so
        ''' any value the caller sets is sent as is.
        ''' </summary>
        Private indJulgamentoReveliaField As String

        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        Private nroIntAlegacaoTpPenalidadeField As Integer

        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Points to the parent type, whose alegacaoTipoPenalidadeEDLista can point back here;
        ''' XmlSerializer rejects circular references with an InvalidOperationException, so before
        ''' serializing, fill only one direction of the link.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        ''' <summary>
        ''' Order values must be unique and ascending within the class; they make the serializer
        ''' emit and expect elements in exactly this sequence, 0 through 7 here, and reordering them
        ''' changes the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set(ByVal value As alegacaoED)
                Me.alegacaoEDField = value
                ' The event fires after the store and on every assignment, even when the new value
                ' equals the old one, so listeners may receive repeated notifications.
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                ' Setting the number does not turn on codTpProcPenlSpecified; a caller must also
                ' set that flag to True or the value is silently left out of the XML.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it acts only as the serializer's
        ''' "Specified" switch for the matching codTpProcPenl property.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested object serialized as a child element in place; Nothing means the element is
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Session data carried inside each payload; the same element appears in all three classes
        ''' and is serialized independently in each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set(ByVal value As String)
                ' Nothing and an empty string differ on the wire: Nothing omits the element, while
                ' an empty string writes an empty element.
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set(ByVal value As Integer)
                ' As with codTpProcPenl, nroIntAlegacaoSpecified must be set separately for this
                ' value to be sent.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        ''' <summary>
        ''' True when nroIntAlegacao is to be serialized; after deserialization, False means the
        ''' element was absent and nroIntAlegacao holds 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Seventh element in sequence; sent only together with
        ''' nroIntAlegacaoTpPenalidadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' Switch read by XmlSerializer for nroIntAlegacaoTpPenalidade; never sent itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence (Order 7); a child whose list refers back to this instance
        ''' forms a cycle that serialization cannot handle.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As tipoProcessoPenalidadeED)
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property


        ''' <summary>
        ''' Standard change-notification event; with no subscribers RaiseEvent does nothing, so
        ''' setters are usable without any listener.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise notifications for their own members; the name
        ''' passed must match the property name for data binding to pick it up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, so a slow or
            ' throwing handler delays or aborts the assignment's caller after the field has
            ' already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
#End Region

    End Class

    ''' <summary>
    ''' Same pattern with eighteen serialized elements; its list member holds
    ''' alegacaoTipoPenalidadeED items, which may point back to an instance of this class.
    ''' </summary>
    <System.Serializable(),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/"),
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
    System.Diagnostics.DebuggerStepThrough(),
    System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

#Region "Properties"
        Private abreviaturaField As String

        ''' <summary>
        ''' Array of child items; Nothing writes no elements, an empty array also writes none, so
        ''' the two are indistinguishable after a round trip.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField As alegacaoTipoPenalidadeED()

        Private clienteRespField As String

        ''' <summary>
        ''' Short limits the value to -32768..32767; sent only when codGddFatoFieldSpecified is
        ''' True.
        ''' </summary>
        Private codGddFatoField As Short

        Private codGddFatoFieldSpecified As Boolean

        Private codPrimeiroEventoField As Integer

        Private codPrimeiroEventoFieldSpecified As Boolean

        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' An enum field defaults to its zero-valued member, so without the Specified flag an unset
        ''' value would be sent as that member.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum

        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' Date defaults to DateTime.MinValue; the Specified flag keeps that default from being
        ''' written as a real date.
        ''' </summary>
        Private dthInicioInstauracaoField As Date

        Private dthInicioInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' Indicator strings below are plain text with no validation here; whatever is assigned is
        ''' serialized unchanged.
        ''' </summary>
        Private indAtivoField As String

        Private indCassacaoField As String

        Private indReterCnhField As String

        ''' <summary>
        ''' Integer sent only when nroIntPenaCnhDefaultFieldSpecified is True.
        ''' </summary>
        Private nroIntPenaCnhDefaultField As Integer

        Private nroIntPenaCnhDefaultFieldSpecified As Boolean

        Private setorRespField As String

        Private siglaField As String

        Private tpInstauracaoField As Short

        Private tpInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' First element (Order 0); strings are omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set(ByVal value As String)
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling element named
        ''' alegacaoTipoPenalidadeEDLista with no wrapper; IsNullable True writes a Nothing item as
        ''' an element marked xsi:nil instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set(ByVal value As alegacaoTipoPenalidadeED())
                ' The array reference is stored as given, so later changes to its items raise no
                ' PropertyChanged on this object.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set(ByVal value As String)
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property

        ''' <summary>
        ''' Order 3; paired with codGddFatoSpecified for output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set(ByVal value As Short)
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for codGddFato to appear in the XML; the serializer sets it on read when
        ''' the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when codPrimeiroEventoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property codPrimeiroEvento() As Integer
            Get
                Return Me.codPrimeiroEventoField
            End Get
            Set(ByVal value As Integer)
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for codPrimeiroEvento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same element name as in alegacaoTipoPenalidadeED, but the two objects keep separate
        ''' values; changing one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for codTpProcPenl in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Enum value written by the serializer as the member's name or its XmlEnum text; an
        ''' integer not defined in the enum fails to serialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set(ByVal value As codigoTipoProcessoPenalidadeEnum)
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for codigoTipoProcessoPenalidadeEnum to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7 here, unlike Order 2 in alegacaoTipoPenalidadeED; the position is per class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Session element, serialized in place when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Free-text description, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xsd:dateTime; the Date's Kind affects whether a time-zone offset is
        ''' included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property dthInicioInstauracao() As Date
            Get
                Return Me.dthInicioInstauracaoField
            End Get
            Set(ByVal value As Date)
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property

        ''' <summary>
        ''' False leaves the date element out entirely, which is how an absent date is expressed.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Indicator text; omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set(ByVal value As String)
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property indReterCnh() As String
            Get
                Return Me.indReterCnhField
            End Get
            Set(ByVal value As String)
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property

        ''' <summary>
        ''' Integer sent only with nroIntPenaCnhDefaultSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for nroIntPenaCnhDefault.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
        Public Property setorResp() As String
            Get
                Return Me.setorRespField
            End Get
            Set(ByVal value As String)
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property

        ''' <summary>
        ''' Order 16; omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set(ByVal value As String)
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property

        ''' <summary>
        ''' Short value, last element (Order 17); sent only with tpInstauracaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set(ByVal value As Short)
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for tpInstauracao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property


        ''' <summary>
        ''' Change-notification event for this class; each class has its own and does not forward a
        ''' child's events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Notifies after each setter's store with the literal property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
#End Region

    End Class

    ''' <summary>
    ''' Same pattern for a third payload type, written with explicit line continuations; its members
    ''' use only Integer, Short and a nested session object.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

#Region "Properties"

        ''' <summary>
        ''' Integer whose presence is governed by codEtapaKgid602FieldSpecified.
        ''' </summary>
        Private codEtapaKgid602Field As Integer

        Private codEtapaKgid602FieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private nroIntExameGpnPenaField As Integer

        Private nroIntExameGpnPenaFieldSpecified As Boolean

        Private nroIntPenaCnhField As Integer

        Private nroIntPenaCnhFieldSpecified As Boolean

        Private qtdAulaField As Short

        Private qtdAulaFieldSpecified As Boolean

        ''' <summary>
        ''' Held as an Integer with no conversion or range check here; sent only with its Specified
        ''' flag.
        ''' </summary>
        Private samdDataSistemaField As Integer

        Private samdDataSistemaFieldSpecified As Boolean

        Private tpExigePagtoField As Short

        Private tpExigePagtoFieldSpecified As Boolean

        ''' <summary>
        ''' First element (Order 0) of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                ' Set without a parameter list uses VB's implicit value parameter, typed as the
                ' property's type, so it behaves like the explicit ByVal value setters above.
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for codEtapaKgid602.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEtapaKgid602Specified() As Boolean
            Get
                Return Me.codEtapaKgid602FieldSpecified
            End Get
            Set
                Me.codEtapaKgid602FieldSpecified = value
                Me.RaisePropertyChanged("codEtapaKgid602Specified")
            End Set
        End Property

        ''' <summary>
        ''' Session element; Nothing means omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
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
        ''' Sent only with nroIntExameGpnPenaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for nroIntExameGpnPena.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntExameGpnPenaSpecified() As Boolean
            Get
                Return Me.nroIntExameGpnPenaFieldSpecified
            End Get
            Set
                Me.nroIntExameGpnPenaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only with nroIntPenaCnhSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for nroIntPenaCnh.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short, range -32768..32767; sent only with qtdAulaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for qtdAula.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdAulaSpecified() As Boolean
            Get
                Return Me.qtdAulaFieldSpecified
            End Get
            Set
                Me.qtdAulaFieldSpecified = value
                Me.RaisePropertyChanged("qtdAulaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5; sent only with samdDataSistemaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for samdDataSistema.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdDataSistemaSpecified() As Boolean
            Get
                Return Me.samdDataSistemaFieldSpecified
            End Get
            Set
                Me.samdDataSistemaFieldSpecified = value
                Me.RaisePropertyChanged("samdDataSistemaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short, last element (Order 6); sent only with tpExigePagtoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpExigePagto() As Short
            Get
                Return Me.tpExigePagtoField
            End Get
            Set
                Me.tpExigePagtoField = value
                Me.RaisePropertyChanged("tpExigePagto")
            End Set
        End Property

        ''' <summary>
        ''' Companion switch for tpExigePagto.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpExigePagtoSpecified() As Boolean
            Get
                Return Me.tpExigePagtoFieldSpecified
            End Get
            Set
                Me.tpExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("tpExigePagtoSpecified")
            End Set
        End Property


        ''' <summary>
        ''' Change-notification event for this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised synchronously after each property store, with no check for an unchanged value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class

End Namespace
