' Declares four data classes that XmlSerializer reads and writes as elements of one XML namespace:
' a penalty-process type that carries a list of allegation entries, an exam record, a CNH penalty
' that carries a list of those exam records, and a cancellation reason. Every property wraps a
' private backing field, and each setter stores the value and then calls the class's own
' RaisePropertyChanged, so listeners see each assignment, including those the serializer makes
' while filling an instance. Most numeric and date values are paired with an XmlIgnore'd
' ...Specified flag, which the serializer checks when writing and sets when reading, so callers
' must set both members for the element to be sent. Order values fix the element sequence in the
' XML, and Option Strict Off allows implicit narrowing conversions throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnImpedimentoGidHabWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for abreviatura. As a String it has no Specified partner, so XmlSerializer
        ''' omits the element when this is Nothing and writes an element, possibly an empty one,
        ''' otherwise.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Because the property uses XmlElement rather than XmlArray, each entry is written as its
        ''' own repeated alegacaoTipoPenalidadeEDLista element with no wrapper element around them,
        ''' and a Nothing array produces no elements at all.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        Private clienteRespField As String
        
        ''' <summary>
        ''' Short limits the value to -32768..32767; incoming text outside that range makes
        ''' deserialization throw instead of wrapping.
        ''' </summary>
        Private codGddFatoField As Short
        
        ''' <summary>
        ''' Pairs with codGddFatoField: while this is False, the codGddFato element is left out even
        ''' if the value is nonzero. For example, codGddFato = 7 with this flag False writes nothing
        ''' for it.
        ''' </summary>
        Private codGddFatoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer value whose default of 0 cannot be told apart from a real 0 except through the
        ''' flag below.
        ''' </summary>
        Private codPrimeiroEventoField As Integer
        
        ''' <summary>
        ''' Set to True by the serializer only when a codPrimeiroEvento element is actually present
        ''' in the XML being read.
        ''' </summary>
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of the codTpProcPenl field in penaCnhED; nothing here keeps the two in step.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' The serializer writes an enum by its member's XML name, so a name in incoming XML that
        ''' matches no member makes deserialization fail.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Without this flag the enum's default member would be indistinguishable from "not sent";
        ''' False keeps the element out.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as a child element. The attribute does not set IsNullable, so
        ''' Nothing simply omits the element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Per-instance session payload; each of the four classes holds its own reference, so
        ''' assigning one sessionED to several objects shares that single instance.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset instance holds Date.MinValue. The paired flag below is
        ''' what keeps that default out of the XML.
        ''' </summary>
        Private dthInicioInstauracaoField As Date
        
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Indicator held as free text; no value check is applied here, so whatever string is
        ''' assigned is serialized unchanged.
        ''' </summary>
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        ''' <summary>
        ''' Integer with its own Specified flag. A read that lacks the element leaves this at 0 and
        ''' the flag False.
        ''' </summary>
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no Specified partner: Nothing omits the element and an empty string writes
        ''' an empty one.
        ''' </summary>
        Private setorRespField As String
        
        Private siglaField As String
        
        ''' <summary>
        ''' Short, like codGddFatoField, so values above 32767 cannot be represented or read.
        ''' </summary>
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 puts this element first. XmlSerializer requires every serialized member of a
        ''' class to carry an Order once any member does, so a new property added here needs one
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                ' Returns the field directly; reading never raises an event.
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                ' Fires even when the new value equals the old one, because the setter makes no
                ' comparison first.
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable applies to each item: a Nothing entry inside the array is written as an empty
        ''' element marked xsi:nil rather than being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Returns the stored array reference itself, so a caller that replaces an element
                ' in it changes this instance without any PropertyChanged being raised.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' Keeps the caller's array reference as is; later edits to that array by the
                ' caller show through this property.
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
        ''' Setting this does not touch codGddFatoSpecified. Callers must also set that flag to
        ''' True, or the new value is not sent.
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer finds it by the name pattern
        ''' &lt;member&gt;Specified and sets it to True when it reads a codGddFato element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                Me.codGddFatoFieldSpecified = value
                ' This raises a notification separate from codGddFato's, so assigning the value
                ' and the flag fires two events, in whichever order the caller assigns them.
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=4 follows codGddFato even when codGddFato is omitted; an absent element leaves no
        ''' gap in the XML.
        ''' </summary>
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
        ''' Either assignment order works: the flag is only read when the object is serialized, not
        ''' when it is set.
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
        
        ''' <summary>
        ''' Order:=5 places this after codPrimeiroEvento. Changing Order values changes the element
        ''' order that peers see.
        ''' </summary>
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
        ''' Leaving this False sends no codTpProcPenl, even though the property holds a value such
        ''' as 0.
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
        
        ''' <summary>
        ''' The property and its type share a name. The element name written is the property name,
        ''' and the value is the enum member's name.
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
        ''' When this is False on read, the enum property keeps its default member, which only this
        ''' flag shows as absent.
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
        
        ''' <summary>
        ''' The same controlePropriedadesOrg type appears in penaCnhED and
        ''' motivoCancelamentoPenalidadeED, so the nested element has one shape across those
        ''' classes.
        ''' </summary>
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
        ''' Every class in this file carries dadosSessao, but at different positions: Order 8 here,
        ''' 1 in examePenaCnhED, 3 in penaCnhED and 1 in motivoCancelamentoPenalidadeED.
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
        
        ''' <summary>
        ''' Same element name as motivoCancelamentoPenalidadeED.descricao, but it belongs to a
        ''' different type, so the two never collide.
        ''' </summary>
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
        ''' A deserialized instance that lacks this element keeps Date.MinValue with
        ''' dthInicioInstauracaoSpecified False. Code reading it should check the flag before
        ''' trusting the date.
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
        ''' Must be set to True after assigning a date, or the serializer drops the element.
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
        
        ''' <summary>
        ''' Indicator strings such as this one are not validated; any text, including Nothing,
        ''' passes through.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written at Order 12, between indAtivo and indReterCnh.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 13. Like the other indicators, it has no Specified flag because String can already
        ''' be Nothing.
        ''' </summary>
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
        ''' Paired with nroIntPenaCnhDefaultSpecified below; both must be set for the value to reach
        ''' the XML.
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
        
        ''' <summary>
        ''' Order 15; Nothing omits the element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 16; Nothing omits the element.
        ''' </summary>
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
        ''' Last serialized member of the class, at Order 17.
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
        ''' False by default, so a new instance sends no tpInstauracao until this is set.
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
        ''' Implemented through the interface so that binding code holding the object as
        ''' INotifyPropertyChanged can subscribe. While subscribed, each handler's target stays
        ''' reachable for as long as this instance lives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses and other Partial declarations of this class can raise
        ''' notifications. The name passed is a literal that must match the property name, since
        ''' listeners match on it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no handlers. Handlers run synchronously on
            ' the setter's thread, so an exception thrown in one propagates out of the property
            ' assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class examePenaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Name kept as is; Integer with its own Specified flag, serialized first at Order 0.
        ''' </summary>
        Private codEtapaKgid602Field As Integer
        
        Private codEtapaKgid602FieldSpecified As Boolean
        
        ''' <summary>
        ''' Session object placed at Order 1, right after codEtapaKgid602.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Zero and "not sent" are told apart only by the paired flag below.
        ''' </summary>
        Private nroIntExameGpnPenaField As Integer
        
        Private nroIntExameGpnPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Carries the same name as penaCnhED.nroIntPenaCnh, but nothing here links an exam to its
        ''' parent penalty apart from that value.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, so a count above 32767 cannot be held.
        ''' </summary>
        Private qtdAulaField As Short
        
        Private qtdAulaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a plain Integer rather than a Date; no conversion or range check happens here.
        ''' </summary>
        Private samdDataSistemaField As Integer
        
        Private samdDataSistemaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short code; its meaning is not interpreted anywhere in this class.
        ''' </summary>
        Private tpExigePagtoField As Short
        
        Private tpExigePagtoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this element first inside each examePenaCnhLista entry of penaCnhED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaKgid602() As Integer
            Get
                Return Me.codEtapaKgid602Field
            End Get
            Set
                Me.codEtapaKgid602Field = value
                Me.RaisePropertyChanged("codEtapaKgid602")
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer on read when the element is present; callers building a request
        ''' set it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Nothing omits the element, because IsNullable is not set on this attribute.
        ''' </summary>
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
        
        ''' <summary>
        ''' Assigning this without nroIntExameGpnPenaSpecified = True leaves it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntExameGpnPena() As Integer
            Get
                Return Me.nroIntExameGpnPenaField
            End Get
            Set
                Me.nroIntExameGpnPenaField = value
                Me.RaisePropertyChanged("nroIntExameGpnPena")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Order 3, after nroIntExameGpnPena.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' For example, qtdAula = 10 with qtdAulaSpecified False writes no qtdAula element, so the
        ''' receiver sees no count at all rather than 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdAula() As Short
            Get
                Return Me.qtdAulaField
            End Get
            Set
                Me.qtdAulaField = value
                Me.RaisePropertyChanged("qtdAula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Order 5; the Integer is written as plain decimal text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdDataSistema() As Integer
            Get
                Return Me.samdDataSistemaField
            End Get
            Set
                Me.samdDataSistemaField = value
                Me.RaisePropertyChanged("samdDataSistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Last serialized member of the class, at Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' The flag for the final element; False leaves the exam entry ending at samdDataSistema or
        ''' earlier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Same notification pattern as the other classes: one event for every property assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class penaCnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the other numeric fields, this Long has no Specified partner, so its element is
        ''' always written, as 0 when it was never assigned.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Integer with a flag; independent of tipoProcessoPenalidadeED.codTpProcPenl.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Free-text description. No link to the qtd...Suspensao values is computed here; each is
        ''' stored and sent separately.
        ''' </summary>
        Private descricaoTempoDePenaField As String
        
        ''' <summary>
        ''' Nested exam records, each serialized with examePenaCnhED's own element order.
        ''' </summary>
        Private examePenaCnhListaField() As examePenaCnhED
        
        ''' <summary>
        ''' Indicator string. Nothing checks it against the contents of examePenaCnhLista.
        ''' </summary>
        Private indExamesField As String
        
        ''' <summary>
        ''' Indicator string. Nothing here clears or checks the suspension quantities based on its
        ''' value.
        ''' </summary>
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        ''' <summary>
        ''' Paired with nroIntPenaCnhSpecified; a read without the element leaves 0 and False.
        ''' </summary>
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' The year, day and month parts are held separately as Shorts and are never combined into
        ''' a single span here.
        ''' </summary>
        Private qtdAnoSuspensaoField As Short
        
        ''' <summary>
        ''' Each suspension part has its own flag, so any subset of the three can be sent.
        ''' </summary>
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        Private qtdDiaSuspensaoField As Short
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Short
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 with no Specified flag makes this the one element every serialized penaCnhED
        ''' always begins with.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. It is written only when codTpProcPenlSpecified is True.
        ''' </summary>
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
        Public Property descricaoTempoDePena() As String
            Get
                Return Me.descricaoTempoDePenaField
            End Get
            Set
                Me.descricaoTempoDePenaField = value
                Me.RaisePropertyChanged("descricaoTempoDePena")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the allegation list, entries are repeated examePenaCnhLista elements with no
        ''' wrapper, and a Nothing item inside the array becomes an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("examePenaCnhLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=5)>  _
        Public Property examePenaCnhLista() As examePenaCnhED()
            Get
                ' Returns the live array, so changes to individual entries raise no event on this
                ' object.
                Return Me.examePenaCnhListaField
            End Get
            Set
                Me.examePenaCnhListaField = value
                Me.RaisePropertyChanged("examePenaCnhLista")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The XML order is year, then day, then month (Order 11, 12, 13). For example,
        ''' qtdAnoSuspensao = 1 and qtdMesSuspensao = 6 with only those two flags True writes
        ''' qtdAnoSuspensao and then qtdMesSuspensao, with no qtdDiaSuspensao between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdAnoSuspensao() As Short
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Written between year and month despite its name, because Order 12 sits between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdDiaSuspensao() As Short
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Last serialized member of penaCnhED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdMesSuspensao() As Short
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same literal-name convention: renaming a property without updating its string breaks
        ''' listeners that match on the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class starts with controlePropriedades at Order 0, unlike the others.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' The only numeric field in the class and the only one with a Specified partner.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-text note. Nothing omits the element and an empty string writes an empty one.
        ''' </summary>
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
        ''' Assigning an identifier here does nothing for the XML until nroIntMotCancelPenlSpecified
        ''' is also True.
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
        ''' True after reading XML only if the nroIntMotCancelPenl element was present.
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
        ''' Final element at Order 5.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously here, as in the other three classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
