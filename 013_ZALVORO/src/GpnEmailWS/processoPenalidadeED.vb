' Carries one processoPenalidadeED record as a passive data object that XmlSerializer writes to
' and reads from XML, and that notifies listeners of every assignment. Each of the fifty-one
' serialized properties wraps one private field. Its setter first stores the value and then calls
' RaisePropertyChanged with the property's own name, so a PropertyChanged handler already reads
' the new value. Each of the thirty-four value-type members is paired with an ignored Specified
' flag, and that flag alone decides whether the element is written. The seventeen reference-type
' members are left out of the output by being Nothing. No setter validates, compares or derives
' anything, so keeping the members consistent is up to the caller.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEmailWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the complex type this class maps to, while every element
    ''' below is declared Unqualified and so is written with no namespace of its own.
    ''' SerializableAttribute also opens the type to runtime formatters. DebuggerStepThrough makes
    ''' the debugger step over these one-line accessors instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for clienteResponsavel. As a reference member it has no Specified partner,
        ''' so leaving it Nothing is what keeps its element out of the XML.
        ''' </summary>
        Private clienteResponsavelField As String
        
        ''' <summary>
        ''' Holds the Long behind the cnhRegistroKgid251 element. Its default of 0 is sent only when
        ''' the companion flag below is True, which lets a receiver tell an explicit 0 from an
        ''' absent value.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long
        
        'OBSERVAÇÃO: a propriedade "cnhRegistroKgid251Specified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private cnhRegistroKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Like every Integer field here, it starts at 0, and a fresh instance serializes none of
        ''' them until the matching flag is raised.
        ''' </summary>
        Private codEtapaField As Integer
        
        'OBSERVAÇÃO: a propriedade "codEtapaSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codEtapaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Integer behind codEvento, paired with codEventoFieldSpecified. The two fields change
        ''' independently, so a value can sit here while its flag still says it is absent.
        ''' </summary>
        Private codEventoField As Integer
        
        'OBSERVAÇÃO: a propriedade "codEventoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short field, written as xs:short. A received value outside -32768 to 32767 cannot be
        ''' stored, and deserialization fails rather than truncating it.
        ''' </summary>
        Private codGddFatoField As Short
        
        'OBSERVAÇÃO: a propriedade "codGddFatoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codGddFatoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Short member, with the same range limit as codGddFatoField and its own
        ''' independent flag.
        ''' </summary>
        Private codGddSituacPenlField As Short
        
        'OBSERVAÇÃO: a propriedade "codGddSituacPenlSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codGddSituacPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Integer behind codIndivKgid251. Nothing links it to the individuoKgid251ED object
        ''' further down, so setting one never changes the other.
        ''' </summary>
        Private codIndivKgid251Field As Integer
        
        'OBSERVAÇÃO: a propriedade "codIndivKgid251Specified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codIndivKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Long field, the widest integer in the record alongside cnhRegistroKgid251,
        ''' nroIntPenaCnh, nroProtocoloGpd and nroRequerimentoGpd.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        'OBSERVAÇÃO: a propriedade "codProcessoPenalidadeSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer kept apart from the tipoProcessoPenalidadeED reference. The class keeps no link
        ''' between the two, so each must be set on its own.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        'OBSERVAÇÃO: a propriedade "codTpProcPenlSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Formatted text that travels as its own string element. Nothing in this class builds it
        ''' from codProcessoPenalidade, so the two can disagree unless the caller keeps them in
        ''' step.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        ''' <summary>
        ''' Boolean member. Without its Specified flag, an assigned False could not be told apart
        ''' from a member that was never set, and both would look the same after a round trip.
        ''' </summary>
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "consultaProcessosComAndamentoNaoCanceladoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to another serializable type, written as a nested element at position 11.
        ''' Nothing omits the whole subtree.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' When set, the sessionED instance is written inline as the dadosSessao element together
        ''' with the rest of the record. Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. The Specified flag is what stops that default from
        ''' being emitted as if it were a real timestamp.
        ''' </summary>
        Private dthEventoField As Date
        
        'OBSERVAÇÃO: a propriedade "dthEventoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private dthEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second of five Date members. Each has its own flag, so marking one as present never
        ''' marks the others.
        ''' </summary>
        Private dthImposicaoField As Date
        
        'OBSERVAÇÃO: a propriedade "dthImposicaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private dthImposicaoFieldSpecified As Boolean
        
        Private dthInstauracaoField As Date
        
        'OBSERVAÇÃO: a propriedade "dthInstauracaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthMigracaoField As Date
        
        'OBSERVAÇÃO: a propriedade "dthMigracaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private dthMigracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last of the Date fields. Like the others, it is compared to nothing and may hold any
        ''' value, including one earlier than the other dates.
        ''' </summary>
        Private dthNotifImposicaoField As Date
        
        'OBSERVAÇÃO: a propriedade "dthNotifImposicaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private dthNotifImposicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object whose field shares its name, minus the Field suffix, with its own type.
        ''' Nothing drops the element entirely.
        ''' </summary>
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' Integer member paired with fluxoAlternativoFieldSpecified. Nothing in this class relates
        ''' it to tipoFluxoField.
        ''' </summary>
        Private fluxoAlternativoField As Integer
        
        'OBSERVAÇÃO: a propriedade "fluxoAlternativoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private fluxoAlternativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short field with the usual -32768 to 32767 range, serialized as xs:short when its flag
        ''' is set.
        ''' </summary>
        Private folhaField As Short
        
        'OBSERVAÇÃO: a propriedade "folhaSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private folhaFieldSpecified As Boolean
        
        Private formaField As Integer
        
        'OBSERVAÇÃO: a propriedade "formaSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private formaFieldSpecified As Boolean
        
        ''' <summary>
        ''' First of three ind-prefixed string fields. The class imposes no set of allowed values,
        ''' so whatever text is assigned is sent verbatim.
        ''' </summary>
        Private indDelitoField As String
        
        Private indReterCnhEfetivoField As String
        
        Private indTermoCienciaField As String
        
        ''' <summary>
        ''' Nested reference written at position 25. Assigning it raises one notification, for
        ''' individuoKgid251ED only.
        ''' </summary>
        Private individuoKgid251EDField As individuoKgid251ED
        
        ''' <summary>
        ''' Array field. Each item becomes its own sibling listaTipoDocumentoED element with no
        ''' wrapping element. The array instance is stored and returned as given, so changing items
        ''' through that array after assignment raises no PropertyChanged.
        ''' </summary>
        Private listaTipoDocumentoEDField() As tipoDocumentoED
        
        ''' <summary>
        ''' Nested reference kept separately from the Integer nroIntMotCancelPenlField. Neither is
        ''' filled from the other.
        ''' </summary>
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Plain string with no Specified flag. Nothing omits it, while an empty string is still
        ''' written as an empty element.
        ''' </summary>
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Integer paired with nroIntAndamentoReinicioFieldSpecified. It starts at 0 and stays out
        ''' of the XML until that flag is True.
        ''' </summary>
        Private nroIntAndamentoReinicioField As Integer
        
        'OBSERVAÇÃO: a propriedade "nroIntAndamentoReinicioSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroIntAndamentoReinicioFieldSpecified As Boolean
        
        Private nroIntInfProcAntField As Integer
        
        'OBSERVAÇÃO: a propriedade "nroIntInfProcAntSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroIntInfProcAntFieldSpecified As Boolean
        
        Private nroIntMotCancelPenlField As Integer
        
        'OBSERVAÇÃO: a propriedade "nroIntMotCancelPenlSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long field, unlike its Integer neighbours. Values up to 9223372036854775807 are written
        ''' in plain decimal.
        ''' </summary>
        Private nroIntPenaCnhField As Long
        
        'OBSERVAÇÃO: a propriedade "nroIntPenaCnhSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private nroIntProcessoEditalField As Integer
        
        'OBSERVAÇÃO: a propriedade "nroIntProcessoEditalSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroIntProcessoEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroProtocoloGpd and nroProtocoloGpdFormatado are stored independently, and nothing here
        ''' formats one from the other.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        'OBSERVAÇÃO: a propriedade "nroProtocoloGpdSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private nroProtocoloGpdFormatadoField As String
        
        ''' <summary>
        ''' Long field paired with its own flag. It shares nothing with nroProtocoloGpdField despite
        ''' the similar name.
        ''' </summary>
        Private nroRequerimentoGpdField As Long
        
        'OBSERVAÇÃO: a propriedade "nroRequerimentoGpdSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with a flag. A False here is only transmitted when
        ''' ocultaAndamentoHistoricoFieldSpecified is True.
        ''' </summary>
        Private ocultaAndamentoHistoricoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "ocultaAndamentoHistoricoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private ocultaAndamentoHistoricoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The field is spelled penaCNHField while its type is penaCnhED. The element name comes
        ''' from the property, not the type.
        ''' </summary>
        Private penaCNHField As penaCnhED
        
        ''' <summary>
        ''' First of four Boolean fields with near-identical names. Each has its own flag, and the
        ''' class ties none of them to the others.
        ''' </summary>
        Private possuiGeracaoNotificacaoPessoalImposicaoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "possuiGeracaoNotificacaoPessoalImposicaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPessoalInstauracaoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "possuiGeracaoNotificacaoPessoalInstauracaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPostalImposicaoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "possuiGeracaoNotificacaoPostalImposicaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private possuiGeracaoNotificacaoPostalImposicaoFieldSpecified As Boolean
        
        Private possuiGeracaoNotificacaoPostalInstauracaoField As Boolean
        
        'OBSERVAÇÃO: a propriedade "possuiGeracaoNotificacaoPostalInstauracaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer count stored as given. Nothing keeps it non-negative or checks it against any
        ''' array length.
        ''' </summary>
        Private qtdInfracoesField As Integer
        
        'OBSERVAÇÃO: a propriedade "qtdInfracoesSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private qtdInfracoesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer member paired with situacaoFieldSpecified. It starts at 0 and stays out of the
        ''' XML until that flag is raised.
        ''' </summary>
        Private situacaoField As Integer
        
        'OBSERVAÇÃO: a propriedade "situacaoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with its own flag. The default False is sent only if the flag is raised.
        ''' </summary>
        Private solicitaNotificacaoAlternativaField As Boolean
        
        'OBSERVAÇÃO: a propriedade "solicitaNotificacaoAlternativaSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private solicitaNotificacaoAlternativaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string sent verbatim. The class places no format on its content.
        ''' </summary>
        Private tempestividadeRecursoField As String
        
        ''' <summary>
        ''' A single tipoDocumentoED kept separately from the listaTipoDocumentoED array, so
        ''' assigning one never touches the other.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Integer member. Like fluxoAlternativoField, it has its own Specified flag and no
        ''' enforced relation to any other member.
        ''' </summary>
        Private tipoFluxoField As Integer
        
        'OBSERVAÇÃO: a propriedade "tipoFluxoSpecified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private tipoFluxoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested reference written near the end, at position 49. Nothing omits it.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' SByte field holding -128 to 127, written as xs:byte. A larger received value fails
        ''' deserialization instead of wrapping.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte
        
        'OBSERVAÇÃO: a propriedade "tpCnhTpRegKgid251Specified" requer um proxy adicional. Acesse "http://go.microsoft.com/fwlink/?LinkId=128608".
        Private tpCnhTpRegKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values run from 0 to 50 across the serialized properties and fix the element
        ''' sequence on output. XmlSerializer requires that once one member uses Order, every
        ''' serialized member does, so a new member needs its own unused Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clienteResponsavel() As String
            Get
                Return Me.clienteResponsavelField
            End Get
            Set
                ' The store comes before the notification, so handlers that read
                ' clienteResponsavel inside PropertyChanged see the value just assigned.
                Me.clienteResponsavelField = value
                ' Raises PropertyChanged on every assignment, even when the new value equals the
                ' current one, because the setter never compares old and new.
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' Element written at position 1. A value assigned here is silently dropped from the output
        ''' unless cnhRegistroKgid251Specified is also True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' XmlIgnore keeps this flag from becoming an element, but XmlSerializer still finds it by
        ''' its name ending in Specified. False suppresses the cnhRegistroKgid251 element on write,
        ''' and reading a document that contains the element sets it True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set
                ' Setting the flag raises its own change event, separate from the one raised by
                ' the value setter, so a caller setting both sees two notifications, in whichever
                ' order it assigns them.
                Me.cnhRegistroKgid251FieldSpecified = value
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with codEtapa = 3 and codEtapaSpecified left False, no codEtapa element is
        ''' written, so the receiver sees the member missing rather than 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Reading a document that omits codEtapa leaves this False and codEtapa at 0. The flag is
        ''' the only way to tell that case from a transmitted 0.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                ' Only the field changes here. codEventoSpecified keeps whatever it held, so
                ' assigning a value does not by itself make it appear in the XML.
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
        ''' Short value at position 4. Because the type is Short, callers working in Integer must
        ''' stay inside -32768 to 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        ''' <summary>
        ''' Second Short element, at position 5. It is serialized only when
        ''' codGddSituacPenlSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer element at position 6, independent of the individuoKgid251ED object at position
        ''' 25.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Long element. For example, 12345 with the flag True is written as an element whose text
        ''' is 12345.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Clearing this flag after a value was set leaves the value in place but drops it from the
        ''' next serialization.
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
        ''' Integer at position 8. Its value is never copied into or checked against
        ''' tipoProcessoPenalidadeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String element. Nothing means no element, while an empty string still produces an empty
        ''' element that reads back as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Written as the text true or false. False with the flag True produces an element
        ''' containing false, while False with the flag False produces nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        ''' <summary>
        ''' Nested element at position 11. Replacing the object raises one notification, but edits
        ''' made inside the existing object raise none here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' The whole session object is serialized inline under this element whenever it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' The Date's Kind shapes the written text: a Utc value ends in Z, a Local value carries an
        ''' offset, and an Unspecified value carries neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Like every Date flag here, it defaults to False, so Date.MinValue is never sent unless a
        ''' caller raises the flag on purpose.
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
        ''' Date element at position 14. It is independent of dthInstauracao and dthNotifImposicao,
        ''' and no ordering between the dates is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        ''' <summary>
        ''' Date element at position 15, serialized only when dthInstauracaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Date element at position 16, with the same Kind-dependent text format as dthEvento.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Date element at position 17, the last of the five Date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Property and type share the name encerramentoProcessoPenalidadeED. The element takes the
        ''' property name, and Nothing drops it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 19. It is only written when fluxoAlternativoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Short at position 20, serialized as xs:short behind folhaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 21. Its meaning is not constrained here, and any Integer is
        ''' accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String at position 22. Whatever text is assigned, including an empty string, is written
        ''' as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indDelito() As String
            Get
                Return Me.indDelitoField
            End Get
            Set
                Me.indDelitoField = value
                Me.RaisePropertyChanged("indDelito")
            End Set
        End Property
        
        ''' <summary>
        ''' String at position 23. It is stored without trimming or case changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String at position 24, the last of the three ind-prefixed members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Nested element at position 25. Its content comes entirely from the individuoKgid251ED
        ''' type, not from codIndivKgid251.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' IsNullable True makes a Nothing item inside the array appear as an element marked
        ''' xsi:nil instead of being skipped, so item positions are kept. The element name is given
        ''' explicitly and matches the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Order:=26, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                ' The caller's array reference is kept as is, with no copy, so later changes by
                ' the caller to that array are seen here without any notification.
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested element at position 27, kept separately from the Integer nroIntMotCancelPenl at
        ''' position 31.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String at position 28, with no length limit or format applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 29, behind nroIntAndamentoReinicioSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 30, behind nroIntInfProcAntSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 31. Setting it alone, without nroIntMotCancelPenlSpecified, leaves
        ''' it out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Long at position 32. It has no tie to the penaCNH object at position 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 33, behind its own Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Long at position 34, followed at position 35 by the separate formatted string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String at position 35. It is not derived from nroProtocoloGpd, so updating one leaves
        ''' the other stale.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Long at position 36, serialized only when nroRequerimentoGpdSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Boolean at position 37. Reading a document that lacks this element leaves it False with
        ''' its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' The element name follows the property spelling penaCNH, not the type name penaCnhED, so
        ''' renaming the property changes the XML contract.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' First of four Boolean elements at positions 39 to 42. Each carries its own flag, and the
        ''' class enforces no relation among them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Boolean at position 40, independent of the other three possuiGeracao members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Boolean at position 41. True or False is only sent when its Specified flag is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Boolean at position 42, the last of the four possuiGeracao members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer count at position 43, stored as received with no range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 44, stored without any range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Boolean at position 45, behind solicitaNotificacaoAlternativaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' String at position 46. No format is imposed, and Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Single nested element at position 47, distinct from the repeated listaTipoDocumentoED
        ''' elements at position 26.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Integer at position 48. No relation to fluxoAlternativo is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Nested element at position 49. Nothing omits it, with no effect on codTpProcPenl.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' SByte at position 50, the final element. Values must fit -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Final flag. Like the other thirty-three, it never changes on its own when the paired
        ''' value is assigned.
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
        ''' One event serves every property. Handlers tell members apart by PropertyName, which
        ''' always equals the exact property name, Specified suffix included.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can raise notifications for their own members. It takes the
        ''' name as a plain string, so if a property is renamed, its literal must be updated or
        ''' listeners keyed on the old name stop matching.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the setters work without
            ' subscribers. Handlers run synchronously with Me as sender, and an exception thrown
            ' by one escapes the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
