' Defines a data class that XmlSerializer maps to and from one XML element. Each public property
' becomes one child element, in a fixed order. Every property keeps its value in a private backing
' field, and every setter raises PropertyChanged with that property's own name, so listeners see
' each assignment. Value-type members come with a paired Boolean XxxSpecified flag. The serializer
' reads this flag to decide whether to write the element, and sets it when the element is read.
' String, object and array members have no flag and are simply left out when they hold Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnControleInfracaoWS
    ''' <summary>
    ''' XmlType places the serialized type in the namespace given here. The Unqualified form on
    ''' every property below means the child elements themselves carry no namespace, so a reader of
    ''' the XML must expect unqualified local names under a namespaced parent. DebuggerStepThrough
    ''' makes the debugger step over these accessors instead of into them. DesignerCategory("code")
    ''' keeps the IDE from trying to open the class in a visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields match the public properties one to one. XmlSerializer only reads and
        ''' writes public members, so these private fields travel in XML only through their
        ''' properties. Renaming a field changes nothing on the wire, but renaming a property
        ''' changes the element name.
        ''' </summary>
        Private clienteResponsavelField As String
        
        ''' <summary>
        ''' A Long starts at 0. Without its Specified partner, the serializer could not tell an
        ''' intended 0 from a value that was never set. The same holds for every numeric, Boolean
        ''' and Date field that has a FieldSpecified companion.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long
        
        ''' <summary>
        ''' FieldSpecified flags start at False. A freshly constructed object therefore writes none
        ''' of its optional value-type elements until each flag is switched on.
        ''' </summary>
        Private cnhRegistroKgid251FieldSpecified As Boolean
        
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short fields hold only -32768 through 32767. An incoming element with a number outside
        ''' that range cannot be parsed into the field, and deserialization of the whole object
        ''' fails.
        ''' </summary>
        Private codGddFatoField As Short
        
        Private codGddFatoFieldSpecified As Boolean
        
        Private codGddSituacPenlField As Short
        
        Private codGddSituacPenlFieldSpecified As Boolean
        
        Private codIndivKgid251Field As Integer
        
        Private codIndivKgid251FieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings and object references start as Nothing. Nothing is exactly what makes the
        ''' serializer skip their elements, which is why these members need no Specified companion.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean
        
        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date field starts at the type's minimum value, midnight of year 1. If only its
        ''' Specified flag is set to True, that minimum is what gets written.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private dthImposicaoField As Date
        
        Private dthImposicaoFieldSpecified As Boolean
        
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthMigracaoField As Date
        
        Private dthMigracaoFieldSpecified As Boolean
        
        Private dthNotifImposicaoField As Date
        
        Private dthNotifImposicaoFieldSpecified As Boolean
        
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        Private fluxoAlternativoField As Integer
        
        Private fluxoAlternativoFieldSpecified As Boolean
        
        Private folhaField As Short
        
        Private folhaFieldSpecified As Boolean
        
        Private formaField As Integer
        
        Private formaFieldSpecified As Boolean
        
        Private indDelitoField As String
        
        Private indReterCnhEfetivoField As String
        
        Private indTermoCienciaField As String
        
        Private individuoKgid251EDField As individuoKgid251ED
        
        ''' <summary>
        ''' The array starts as Nothing rather than as an empty array. Code that loops over
        ''' listaTipoDocumentoED must check for Nothing first, both on a new object and after
        ''' reading XML that had no such elements.
        ''' </summary>
        Private listaTipoDocumentoEDField() As tipoDocumentoED
        
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        Private nomeCondutorField As String
        
        Private nroIntAndamentoReinicioField As Integer
        
        Private nroIntAndamentoReinicioFieldSpecified As Boolean
        
        Private nroIntInfProcAntField As Integer
        
        Private nroIntInfProcAntFieldSpecified As Boolean
        
        Private nroIntMotCancelPenlField As Integer
        
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        Private nroIntPenaCnhField As Long
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private nroIntProcessoEditalField As Integer
        
        Private nroIntProcessoEditalFieldSpecified As Boolean
        
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private nroProtocoloGpdFormatadoField As String
        
        Private nroRequerimentoGpdField As Long
        
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        Private ocultaAndamentoHistoricoField As Boolean
        
        Private ocultaAndamentoHistoricoFieldSpecified As Boolean
        
        Private penaCNHField As penaCnhED
        
        Private possuiGeracaoNotificacaoPessoalImposicaoField As Boolean
        
        Private possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPessoalInstauracaoField As Boolean
        
        Private possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPostalImposicaoField As Boolean
        
        Private possuiGeracaoNotificacaoPostalImposicaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPostalInstauracaoField As Boolean
        
        Private possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified As Boolean
        
        Private qtdInfracoesField As Integer
        
        Private qtdInfracoesFieldSpecified As Boolean
        
        Private situacaoField As Integer
        
        Private situacaoFieldSpecified As Boolean
        
        Private solicitaNotificacaoAlternativaField As Boolean
        
        Private solicitaNotificacaoAlternativaFieldSpecified As Boolean
        
        Private tempestividadeRecursoField As String
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        Private tipoFluxoField As Integer
        
        Private tipoFluxoFieldSpecified As Boolean
        
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' SByte is signed and holds only -128 through 127. It maps to the XML schema byte type, so
        ''' incoming text such as 200 cannot be stored here and fails deserialization.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte
        
        Private tpCnhTpRegKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers run from 0 to 50 across the serialized properties and fix the sequence in
        ''' which elements are written. Once any member uses Order, XmlSerializer requires it on
        ''' every serialized member. A new property therefore needs its own Order value, or building
        ''' the serializer throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteResponsavel() As String
            Get
                Return Me.clienteResponsavelField
            End Get
            Set
                ' The field is assigned before the notification is raised. A handler that reads
                ' clienteResponsavel inside PropertyChanged therefore already sees the new value.
                Me.clienteResponsavelField = value
                ' The event fires on every set, even when the new value equals the old one. The
                ' name passed must match the property name exactly, because listeners match
                ' notifications by that text.
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' cnhRegistroKgid251 is written only when cnhRegistroKgid251Specified is True. For
        ''' example, setting cnhRegistroKgid251 to 12345 and leaving the flag False produces XML
        ''' with no such element. Setting both produces the element with text 12345.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhRegistroKgid251() As Long
            Get
                Return Me.cnhRegistroKgid251Field
            End Get
            Set
                Me.cnhRegistroKgid251Field = value
                Me.RaisePropertyChanged("cnhRegistroKgid251")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer recognises the name
        ''' pattern, property name plus Specified, and uses it only as the presence switch for
        ''' cnhRegistroKgid251.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set
                ' On reading XML that contains the cnhRegistroKgid251 element, the serializer sets
                ' this flag to True. When the element is absent, the flag keeps its False default,
                ' and the value stays 0.
                Me.cnhRegistroKgid251FieldSpecified = value
                ' The flag raises its own notification under the name cnhRegistroKgid251Specified.
                ' Changing value and flag together therefore produces two separate PropertyChanged
                ' events.
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning codEtapa does not touch codEtapaSpecified. Code that builds a request must set
        ''' both, or the element is silently dropped. For example, codEtapa = 4 alone sends nothing
        ''' for this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, check codEtapaSpecified before trusting codEtapa. A value of 0
        ''' with the flag False means the element was missing, not that it held 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codEvento follows the same value-plus-flag pattern as codEtapa. Its Order of 3 places it
        ''' right after codEtapa in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Specified setter here, this one stores the Boolean and raises a notification.
        ''' Nothing resets it when codEvento changes, so a flag left True keeps sending whatever
        ''' codEvento currently holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codGddFato is a Short. Assigning a value from an Integer larger than 32767 overflows in
        ''' the caller before this setter ever runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' The codGddFato element appears in output only while this flag is True, whatever value
        ''' codGddFato holds.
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
        
        ''' <summary>
        ''' codGddSituacPenl is also a Short with its own flag. It is set and read independently of
        ''' codGddFato, and neither property checks the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddSituacPenl() As Short
            Get
                Return Me.codGddSituacPenlField
            End Get
            Set
                Me.codGddSituacPenlField = value
                Me.RaisePropertyChanged("codGddSituacPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacPenlSpecified() As Boolean
            Get
                Return Me.codGddSituacPenlFieldSpecified
            End Get
            Set
                Me.codGddSituacPenlFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codIndivKgid251 is an Integer, while cnhRegistroKgid251 above is a Long. Each has its
        ''' own range and its own Specified flag, and the class does not relate the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' codProcessoPenalidade is a Long, so it can carry identifiers beyond the Integer range of
        ''' 2147483647. It is still written only when codProcessoPenalidadeSpecified is True.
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
        
        ''' <summary>
        ''' Reading a message that carries codProcessoPenalidade with text 0 sets this flag True and
        ''' the value to 0. That case differs from a message that leaves the element out.
        ''' </summary>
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
        
        ''' <summary>
        ''' codTpProcPenl is a plain Integer with a flag. The class never ties it to the
        ''' tipoProcessoPenalidadeED object at Order 49, so the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        ''' This string has no Specified flag. Nothing omits the element, and any other string,
        ''' including one that does not match codProcessoPenalidade, is written exactly as stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' A Boolean defaults to False. Sending an explicit False therefore requires
        ''' consultaProcessosComAndamentoNaoCanceladoSpecified = True. Otherwise the element is left
        ''' out and the receiver sees no value at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property consultaProcessosComAndamentoNaoCancelado() As Boolean
            Get
                Return Me.consultaProcessosComAndamentoNaoCanceladoField
            End Get
            Set
                Me.consultaProcessosComAndamentoNaoCanceladoField = value
                Me.RaisePropertyChanged("consultaProcessosComAndamentoNaoCancelado")
            End Set
        End Property
        
        ''' <summary>
        ''' When the flag is True and the value False, the output carries the element with text
        ''' false. When the flag is False, the output has no element, whatever the Boolean holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property consultaProcessosComAndamentoNaoCanceladoSpecified() As Boolean
            Get
                Return Me.consultaProcessosComAndamentoNaoCanceladoFieldSpecified
            End Get
            Set
                Me.consultaProcessosComAndamentoNaoCanceladoFieldSpecified = value
                Me.RaisePropertyChanged("consultaProcessosComAndamentoNaoCanceladoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' controlePropriedades is a nested object written as a child element at position 11. When
        ''' it is Nothing, the element is absent, and after reading XML without it, the property
        ''' stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Only reassigning the whole object raises a notification here. Changing a member
                ' inside the nested object does not raise PropertyChanged on this class.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao holds a nested object from the same namespace, written at position 12. Like
        ''' the other reference members, it is omitted when Nothing and has no Specified flag.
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
        
        ''' <summary>
        ''' Dates are written as XML dateTime text. How the time zone appears follows the Date's
        ''' Kind: Utc values end in Z, Local values carry an offset, and Unspecified values carry
        ''' neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting dthEventoSpecified True without assigning dthEvento sends the minimum date,
        ''' midnight of year 1, rather than omitting the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthImposicao follows the same Date-plus-flag pattern as dthEvento. The class does not
        ''' enforce any ordering between this date and the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthImposicao() As Date
            Get
                Return Me.dthImposicaoField
            End Get
            Set
                Me.dthImposicaoField = value
                Me.RaisePropertyChanged("dthImposicao")
            End Set
        End Property
        
        ''' <summary>
        ''' On input, an element with unparsable date text fails deserialization of the whole
        ''' object. It does not just leave this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImposicaoSpecified() As Boolean
            Get
                Return Me.dthImposicaoFieldSpecified
            End Get
            Set
                Me.dthImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthInstauracao sits at Order 15, between dthImposicao and dthMigracao. Moving a property
        ''' means renumbering so that the written sequence still matches what the receiver expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
        
        ''' <summary>
        ''' dthMigracao is set and read independently of the other dates, and it is written only
        ''' when dthMigracaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' dthNotifImposicao stores no link to dthImposicao. Any pairing between the two is left to
        ''' calling code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthNotifImposicao() As Date
            Get
                Return Me.dthNotifImposicaoField
            End Get
            Set
                Me.dthNotifImposicaoField = value
                Me.RaisePropertyChanged("dthNotifImposicao")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last Date flag in the class. It governs only dthNotifImposicao, not the
        ''' other four dates.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNotifImposicaoSpecified() As Boolean
            Get
                Return Me.dthNotifImposicaoFieldSpecified
            End Get
            Set
                Me.dthNotifImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthNotifImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property has the same name as its type, so the XML element is also named
        ''' encerramentoProcessoPenalidadeED. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' fluxoAlternativo is an Integer with a flag. The class attaches no meaning to particular
        ''' values and does not compare it with tipoFluxo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property fluxoAlternativo() As Integer
            Get
                Return Me.fluxoAlternativoField
            End Get
            Set
                Me.fluxoAlternativoField = value
                Me.RaisePropertyChanged("fluxoAlternativo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fluxoAlternativoSpecified() As Boolean
            Get
                Return Me.fluxoAlternativoFieldSpecified
            End Get
            Set
                Me.fluxoAlternativoFieldSpecified = value
                Me.RaisePropertyChanged("fluxoAlternativoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' folha is a Short, limited to -32768 through 32767. It is written only with
        ''' folhaSpecified set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property folha() As Short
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
        ''' forma is an Integer whose element appears at position 21 when formaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property forma() As Integer
            Get
                Return Me.formaField
            End Get
            Set
                Me.formaField = value
                Me.RaisePropertyChanged("forma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property formaSpecified() As Boolean
            Get
                Return Me.formaFieldSpecified
            End Get
            Set
                Me.formaFieldSpecified = value
                Me.RaisePropertyChanged("formaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indDelito, indReterCnhEfetivo and indTermoCiencia are free strings. The setters accept
        ''' any text of any length, and the XML carries it unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property indDelito() As String
            Get
                Return Me.indDelitoField
            End Get
            Set
                Me.indDelitoField = value
                Me.RaisePropertyChanged("indDelito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property indReterCnhEfetivo() As String
            Get
                Return Me.indReterCnhEfetivoField
            End Get
            Set
                Me.indReterCnhEfetivoField = value
                Me.RaisePropertyChanged("indReterCnhEfetivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other string members, indTermoCiencia is omitted from output while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property indTermoCiencia() As String
            Get
                Return Me.indTermoCienciaField
            End Get
            Set
                Me.indTermoCienciaField = value
                Me.RaisePropertyChanged("indTermoCiencia")
            End Set
        End Property
        
        ''' <summary>
        ''' individuoKgid251ED is a nested object kept separately from codIndivKgid251. Assigning
        ''' one never updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property individuoKgid251ED() As individuoKgid251ED
            Get
                Return Me.individuoKgid251EDField
            End Get
            Set
                Me.individuoKgid251EDField = value
                Me.RaisePropertyChanged("individuoKgid251ED")
            End Set
        End Property
        
        ''' <summary>
        ''' An XmlElement on an array writes each entry as its own repeated element, with no
        ''' wrapping parent. Three entries produce three consecutive listaTipoDocumentoED elements
        ''' at position 26. A Nothing array produces none. IsNullable lets a Nothing entry inside
        ''' the array be written as an element marked nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                ' On input, the serializer builds a new array from the consecutive
                ' listaTipoDocumentoED elements and assigns it through this setter. The setter
                ' therefore raises its notification during deserialization.
                Me.listaTipoDocumentoEDField = value
                ' Replacing the array raises PropertyChanged, but writing to one of its slots does
                ' not. Code that updates an entry in place must notify on its own if listeners
                ' need to know.
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' motivoCancelamentoPenalidadeED is a nested object, while nroIntMotCancelPenl is a
        ''' separate Integer. The class keeps no link between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' nomeCondutor is a plain string at position 28, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        ''' <summary>
        ''' The nroInt Integer members each pair with their own Specified flag. Setting one of them
        ''' never sets another's flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntAndamentoReinicio() As Integer
            Get
                Return Me.nroIntAndamentoReinicioField
            End Get
            Set
                Me.nroIntAndamentoReinicioField = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoReinicioSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoReinicioFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoReinicioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntInfProcAnt is written at position 30 only while nroIntInfProcAntSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntInfProcAnt() As Integer
            Get
                Return Me.nroIntInfProcAntField
            End Get
            Set
                Me.nroIntInfProcAntField = value
                Me.RaisePropertyChanged("nroIntInfProcAnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfProcAntSpecified() As Boolean
            Get
                Return Me.nroIntInfProcAntFieldSpecified
            End Get
            Set
                Me.nroIntInfProcAntFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfProcAntSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntMotCancelPenl follows the Integer-plus-flag pattern. Reading a message without it
        ''' leaves the value at 0 and the flag at False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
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
        ''' nroIntPenaCnh is a Long, unlike the neighbouring Integer members. Its range differs
        ''' accordingly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroIntPenaCnh() As Long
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
        ''' nroIntProcessoEdital is an Integer with a flag at Order 33. Its value is not validated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property nroIntProcessoEdital() As Integer
            Get
                Return Me.nroIntProcessoEditalField
            End Get
            Set
                Me.nroIntProcessoEditalField = value
                Me.RaisePropertyChanged("nroIntProcessoEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcessoEditalSpecified() As Boolean
            Get
                Return Me.nroIntProcessoEditalFieldSpecified
            End Get
            Set
                Me.nroIntProcessoEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcessoEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroProtocoloGpd and nroProtocoloGpdFormatado are independent. Setting the number does
        ''' not rebuild the formatted string, and each is written from whatever it currently holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The formatted protocol string has no Specified flag and is omitted only when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property nroProtocoloGpdFormatado() As String
            Get
                Return Me.nroProtocoloGpdFormatadoField
            End Get
            Set
                Me.nroProtocoloGpdFormatadoField = value
                Me.RaisePropertyChanged("nroProtocoloGpdFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' nroRequerimentoGpd is a Long written only with nroRequerimentoGpdSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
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
        
        ''' <summary>
        ''' To send ocultaAndamentoHistorico as False, its flag must be True. With the flag False,
        ''' no element is written, whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property ocultaAndamentoHistorico() As Boolean
            Get
                Return Me.ocultaAndamentoHistoricoField
            End Get
            Set
                Me.ocultaAndamentoHistoricoField = value
                Me.RaisePropertyChanged("ocultaAndamentoHistorico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ocultaAndamentoHistoricoSpecified() As Boolean
            Get
                Return Me.ocultaAndamentoHistoricoFieldSpecified
            End Get
            Set
                Me.ocultaAndamentoHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("ocultaAndamentoHistoricoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name penaCNH, not from the type penaCnhED. XML
        ''' names are case-sensitive, so the incoming element must be spelled penaCNH exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property penaCNH() As penaCnhED
            Get
                Return Me.penaCNHField
            End Get
            Set
                Me.penaCNHField = value
                Me.RaisePropertyChanged("penaCNH")
            End Set
        End Property
        
        ''' <summary>
        ''' The four possuiGeracaoNotificacao Booleans are independent flags at Orders 39 through
        ''' 42. Each needs its own Specified set to True before it appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property possuiGeracaoNotificacaoPessoalImposicao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalImposicaoField
            End Get
            Set
                Me.possuiGeracaoNotificacaoPessoalImposicaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalImposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiGeracaoNotificacaoPessoalImposicaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified
            End Get
            Set
                Me.possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting possuiGeracaoNotificacaoPessoalInstauracao does not affect the Imposicao or
        ''' Postal variants. No combination among the four is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property possuiGeracaoNotificacaoPessoalInstauracao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalInstauracaoField
            End Get
            Set
                Me.possuiGeracaoNotificacaoPessoalInstauracaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiGeracaoNotificacaoPessoalInstauracaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified
            End Get
            Set
                Me.possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' possuiGeracaoNotificacaoPostalImposicao is read back as True or False only when its
        ''' element was present. Otherwise it keeps the False default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property possuiGeracaoNotificacaoPostalImposicao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalImposicaoField
            End Get
            Set
                Me.possuiGeracaoNotificacaoPostalImposicaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalImposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiGeracaoNotificacaoPostalImposicaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalImposicaoFieldSpecified
            End Get
            Set
                Me.possuiGeracaoNotificacaoPostalImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' possuiGeracaoNotificacaoPostalInstauracao is the last of the four notification Booleans,
        ''' written at Order 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property possuiGeracaoNotificacaoPostalInstauracao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalInstauracaoField
            End Get
            Set
                Me.possuiGeracaoNotificacaoPostalInstauracaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiGeracaoNotificacaoPostalInstauracaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified
            End Get
            Set
                Me.possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdInfracoes is stored as given. It is not derived from, or compared with, any list in
        ''' this class, and negative numbers are accepted too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property qtdInfracoes() As Integer
            Get
                Return Me.qtdInfracoesField
            End Get
            Set
                Me.qtdInfracoesField = value
                Me.RaisePropertyChanged("qtdInfracoes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInfracoesSpecified() As Boolean
            Get
                Return Me.qtdInfracoesFieldSpecified
            End Get
            Set
                Me.qtdInfracoesFieldSpecified = value
                Me.RaisePropertyChanged("qtdInfracoesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' situacao is an Integer with a flag. Its values carry no meaning inside this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property situacao() As Integer
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' solicitaNotificacaoAlternativa needs solicitaNotificacaoAlternativaSpecified = True to
        ''' be sent, including when its value is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property solicitaNotificacaoAlternativa() As Boolean
            Get
                Return Me.solicitaNotificacaoAlternativaField
            End Get
            Set
                Me.solicitaNotificacaoAlternativaField = value
                Me.RaisePropertyChanged("solicitaNotificacaoAlternativa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property solicitaNotificacaoAlternativaSpecified() As Boolean
            Get
                Return Me.solicitaNotificacaoAlternativaFieldSpecified
            End Get
            Set
                Me.solicitaNotificacaoAlternativaFieldSpecified = value
                Me.RaisePropertyChanged("solicitaNotificacaoAlternativaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tempestividadeRecurso is a free string at position 46, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property tempestividadeRecurso() As String
            Get
                Return Me.tempestividadeRecursoField
            End Get
            Set
                Me.tempestividadeRecursoField = value
                Me.RaisePropertyChanged("tempestividadeRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' This single tipoDocumentoED is separate from the listaTipoDocumentoED array. Assigning
        ''' one never adds to or reads from the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoFluxo is an Integer with a flag. It is written after tipoDocumentoED and before
        ''' tipoProcessoPenalidadeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property tipoFluxo() As Integer
            Get
                Return Me.tipoFluxoField
            End Get
            Set
                Me.tipoFluxoField = value
                Me.RaisePropertyChanged("tipoFluxo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoFluxoSpecified() As Boolean
            Get
                Return Me.tipoFluxoFieldSpecified
            End Get
            Set
                Me.tipoFluxoFieldSpecified = value
                Me.RaisePropertyChanged("tipoFluxoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoProcessoPenalidadeED is a nested object at position 49, omitted when Nothing. It is
        ''' kept apart from codTpProcPenl.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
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
        ''' tpCnhTpRegKgid251 is an SByte. An Integer value such as 200 cannot be assigned without
        ''' an overflow error in the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property tpCnhTpRegKgid251() As SByte
            Get
                Return Me.tpCnhTpRegKgid251Field
            End Get
            Set
                Me.tpCnhTpRegKgid251Field = value
                Me.RaisePropertyChanged("tpCnhTpRegKgid251")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last Specified flag. Once set True, the element at Order 50 closes the
        ''' written sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCnhTpRegKgid251Specified() As Boolean
            Get
                Return Me.tpCnhTpRegKgid251FieldSpecified
            End Get
            Set
                Me.tpCnhTpRegKgid251FieldSpecified = value
                Me.RaisePropertyChanged("tpCnhTpRegKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run on the thread that calls a setter, in subscription order. If a handler
        ''' throws, the exception leaves the setter after the backing field has already changed.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected access lets derived classes raise the same notification for members they add.
        ''' The name passed here is not checked against the real property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers, RaiseEvent does nothing. Setting properties on an unbound
            ' object, including during deserialization, has no side effect beyond the field
            ' assignment.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
