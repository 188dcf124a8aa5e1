' Carries a flat record of numbers, codes, dates, flags, strings, nested objects and one array,
' which XmlSerializer maps to and from XML elements. It raises PropertyChanged whenever any of its
' properties is assigned. Each property is backed by a private field, and each setter stores the
' value and then passes the property's own name to RaisePropertyChanged, which hands it to any
' attached handlers. Every value-typed member has a companion Boolean whose name ends in
' Specified. The serializer consults that flag to decide whether to write the element, and sets it
' when it reads one, so a caller filling a value must also turn its flag on. Elements are written
' in the sequence given by the Order values, not by field declaration order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the fields, DebuggerStepThrough makes the
    ''' debugger step over the accessors, and DesignerCategory("code") opens the class in code view.
    ''' XmlType keeps the class name as the XML type name inside the service namespace. Because
    ''' every element below is Unqualified, the child elements themselves carry no namespace.
    ''' Implementing INotifyPropertyChanged lets data binding and other observers follow changes
    ''' made through the setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.example/")>  _
    Public Class processoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Strings and object references have no Specified companion. The serializer writes their
        ''' element whenever the value is not Nothing and skips it when it is Nothing, so Nothing,
        ''' not an empty string, is the way to leave them out. An empty string still produces an
        ''' empty element.
        ''' </summary>
        Private clienteResponsavelField As String
        
        ''' <summary>
        ''' Value-type fields such as this Long start at zero and can never hold Nothing, so zero
        ''' alone cannot tell an absent value from a real zero. The paired Specified field below
        ''' carries that distinction.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long
        
        ''' <summary>
        ''' Starts as False, like every Specified field here, so a newly constructed instance writes
        ''' none of its value-type elements until their flags are switched on.
        ''' </summary>
        Private cnhRegistroKgid251FieldSpecified As Boolean
        
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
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
        
        Private codigoProcessoFormatadoField As String
        
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean
        
        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The setter stores the caller's instance itself, so later changes made to that object's
        ''' own members happen outside this class and raise no PropertyChanged here.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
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
        
        ''' <summary>
        ''' Reference fields start as Nothing, and the getter returns Nothing until something is
        ''' assigned or read from XML. Code that reaches into nested members must check for Nothing
        ''' first.
        ''' </summary>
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
        ''' The array field holds the caller's array reference. Replacing an item inside it changes
        ''' the data without any notification; only assigning a new array through the property
        ''' raises one.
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
        ''' SByte holds only -128 through 127, the narrowest numeric type in the class.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte
        
        Private tpCnhTpRegKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 puts this element first. Once Order appears on one serialized member,
        ''' XmlSerializer requires it on all of them, so a newly added serialized property needs its
        ''' own Order value or building the serializer fails. The values run 0 through 50 without
        ''' gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteResponsavel() As String
            Get
                Return Me.clienteResponsavelField
            End Get
            Set
                ' The setter does not compare the new value with the old one, so assigning the
                ' same value again still raises PropertyChanged. Handlers must therefore tolerate
                ' repeated notifications.
                Me.clienteResponsavelField = value
                ' The literal must match the property name exactly, because binding consumers look
                ' the property up by that string. If the property is renamed without updating this
                ' literal, bound views stop refreshing.
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhRegistroKgid251() As Long
            Get
                Return Me.cnhRegistroKgid251Field
            End Get
            Set
                ' Assigning the value does not touch cnhRegistroKgid251Specified. For example,
                ' setting 12345 while the flag is still False writes no element at all, so callers
                ' must set both members.
                Me.cnhRegistroKgid251Field = value
                Me.RaisePropertyChanged("cnhRegistroKgid251")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes it by the name
        ''' pattern (member name plus Specified) and skips cnhRegistroKgid251 while it is False. On
        ''' reading, the serializer sets the flag to True when the element is present, so False
        ''' after deserialization means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set
                ' The flag raises its own notification under its own name, separate from the
                ' value's. A listener watching only for "cnhRegistroKgid251" is not told when the
                ' element is switched on or off.
                Me.cnhRegistroKgid251FieldSpecified = value
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing codEtapaSpecified does not reset codEtapa. The old number stays in the field,
        ''' and turning the flag back on writes it again unchanged.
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
        ''' When XmlSerializer reads an instance, it assigns each element through these setters, so
        ''' every element read raises PropertyChanged. On the freshly created object no handler is
        ''' attached yet, so those notifications reach nobody.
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
        ''' Short holds -32768 through 32767. With Option Strict Off, an Integer variable holding
        ''' 40000 can be assigned here without a compile error, and the implicit conversion then
        ''' fails at run time with an OverflowException under the default integer overflow checking.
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
        ''' Long carries 64-bit values. Code that copies this into an Integer compiles silently
        ''' under Option Strict Off and overflows at run time once the value exceeds 2147483647.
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
        ''' Holds text exactly as assigned or read. Nothing in this class derives it from
        ''' codProcessoPenalidade, so the two can disagree unless the caller keeps them in step.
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
        ''' A Boolean with a Specified flag has three outcomes on the wire: element absent while the
        ''' flag is False, element false, and element true. The default False with the flag off
        ''' writes nothing, which a reader cannot tell apart from a deliberate omission.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' Nothing omits the nested element entirely. An assigned instance is written as a child
        ''' element whose contents follow the serialization attributes of its own type.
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
        ''' While dthEventoSpecified is False, the Date.MinValue default never reaches the XML. If
        ''' the flag is set without assigning a date, Date.MinValue is written as though it were a
        ''' real value.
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
        ''' XmlSerializer writes Date members as xs:dateTime text. The Kind of the assigned value
        ''' decides whether an offset, a Z suffix or no zone marker is written.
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
        ''' The class imposes no ordering between its dates. Nothing stops dthNotifImposicao from
        ''' being earlier than dthImposicao, or any date from being set while its flag stays off.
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
        ''' The property shares its name with its type, so the XML element is also named
        ''' encerramentoProcessoPenalidadeED. Code outside reaches it as
        ''' instance.encerramentoProcessoPenalidadeED.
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
        ''' Integer codes pass through unchecked. Any Integer, including zero or a negative number,
        ''' is stored and, with the flag on, written. Any meaning of particular values is decided
        ''' outside this class.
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
        ''' Plain text with no length or content check. Whatever is assigned, Nothing included, is
        ''' stored and announced.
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
        ''' Because the array is mapped with XmlElement rather than XmlArray, each item is written
        ''' as its own listaTipoDocumentoED element directly inside this object, with no wrapping
        ''' element. IsNullable:=True makes a Nothing item come out as an element marked xsi:nil
        ''' instead of being skipped. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                ' Stores the caller's array reference, not a copy. Later edits to its items
                ' through the caller's variable show up here silently.
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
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
        ''' This number and the motivoCancelamentoPenalidadeED object are independent properties.
        ''' Setting one neither fills nor clears the other.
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
        ''' Filled separately from nroProtocoloGpd. Assigning the number leaves this string
        ''' unchanged, and clearing nroProtocoloGpdSpecified does not remove this element.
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
        ''' The element name comes from the property name, penaCNH, not from the type name
        ''' penaCnhED. Renaming the property would change the XML element the other side expects.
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
        ''' This is one of four independent notification flags, each with its own Specified
        ''' companion. Setting one does not clear or set the others, so any combination, including
        ''' all four True, can be sent.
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
        ''' The count is stored as given. Nothing here compares it with any array length or rejects
        ''' negatives, so -1 is accepted and written as -1.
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
        ''' Like the other Boolean members, the value reaches the XML only while
        ''' solicitaNotificacaoAlternativaSpecified is True; otherwise a True stored here is
        ''' silently left out.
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
        ''' A single tipoDocumentoED held alongside the listaTipoDocumentoED array. The two are
        ''' assigned separately, and nothing requires this object to appear in that array.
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
        ''' With Option Strict Off, assigning an Integer such as 200 compiles but overflows at run
        ''' time, because SByte stops at 127. Values from -128 through 127 are stored and written as
        ''' signed numbers.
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
        ''' VB backs this event with a hidden field named PropertyChangedEvent that holds the
        ''' combined delegate of all subscribers. It stays Nothing until the first handler is added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for members it adds, through
        ''' the same path the setters here use.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that a handler removed on another
            ' thread between the check and the call cannot turn the value into Nothing
            ' mid-invocation. The local keeps the subscriber list as it was when read.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without doing
            ' anything. Setting properties on an unobserved instance costs only this check.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order, before
                ' the setter returns. An exception thrown by a handler propagates out of the
                ' property assignment after the backing field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
