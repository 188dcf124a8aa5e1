Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEditalWS

    ''' <summary>
    ''' One traffic-penalty case record passed to and from the notice-publication service through
    ''' XmlSerializer. The property names, the service namespace on the type and the Order values
    ''' together decide the XML the service gets. Renaming a property renames its element. Changing
    ''' an Order moves its element. DesignerCategory("code") makes Visual Studio open the file as
    ''' code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")> _
    Public Class processoPenalidadeED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each value-type field below has a matching ...FieldSpecified flag, because an Integer,
        ''' Long, Short, SByte, Date or Boolean can't be Nothing. Strings, nested records and the
        ''' document array need no flag, since Nothing already marks them absent.
        ''' </summary>
        Private clienteResponsavelField As String

        ''' <summary>
        ''' Long is 64-bit, so this holds codes above Integer's limit of 2147483647. When it is read
        ''' back from XML, the element text must parse as a whole 64-bit number, or XmlSerializer
        ''' stops the read with an exception.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long

        ''' <summary>
        ''' Like every flag in a new instance, this starts False. A record built with New and filled
        ''' only through the value properties therefore writes none of its number, date or Boolean
        ''' elements. Only the strings and nested records that were assigned reach the XML.
        ''' </summary>
        Private cnhRegistroKgid251FieldSpecified As Boolean

        ''' <summary>
        ''' Integer covers -2147483648 to 2147483647. An incoming element whose text is outside that
        ''' range, or is not a whole number, makes XmlSerializer throw an InvalidOperationException.
        ''' The value is not cut down to fit.
        ''' </summary>
        Private codEtapaField As Integer

        Private codEtapaFieldSpecified As Boolean

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        Private codGddFatoField As Short

        Private codGddFatoFieldSpecified As Boolean

        Private codGddSituacPenlField As Short

        Private codGddSituacPenlFieldSpecified As Boolean

        ''' <summary>
        ''' This code is kept apart from individuoKgid251EDField further down. Assigning one never
        ''' updates the other, so a caller that wants both in the XML must fill both, and must also
        ''' set codIndivKgid251Specified.
        ''' </summary>
        Private codIndivKgid251Field As Integer

        Private codIndivKgid251FieldSpecified As Boolean

        ''' <summary>
        ''' The readable form in codigoProcessoFormatadoField is a separate string. The class never
        ''' builds it from this number, so the two can disagree when only one of them is assigned.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Starts as Nothing, so this element is left out of a new record's XML until something is
        ''' assigned.
        ''' </summary>
        Private codigoProcessoFormatadoField As String

        ''' <summary>
        ''' The value and its flag both start False, which writes nothing. To send an explicit
        ''' false, a caller only has to set consultaProcessosComAndamentoNaoCanceladoSpecified to
        ''' True, because the value is already False.
        ''' </summary>
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean

        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a reference to another record. If the same instance is assigned to two records,
        ''' they share it, so a later change made through either one shows up in both serialized
        ''' outputs.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Nothing checks that session data is present. When this is Nothing, the record is sent
        ''' without a dadosSessao element and the class raises no error.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Each of the five Date fields has its own flag. Setting dthEventoSpecified, for example,
        ''' leaves dthImposicao, dthInstauracao, dthMigracao and dthNotifImposicao unsent until
        ''' their own flags are set.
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

        ''' <summary>
        ''' fluxoAlternativoField and tipoFluxoField are separate Integers with separate flags.
        ''' Either one can be sent without the other, and the class never compares them.
        ''' </summary>
        Private fluxoAlternativoField As Integer

        Private fluxoAlternativoFieldSpecified As Boolean

        ''' <summary>
        ''' Because this is a Short, converting a wider number above 32767 before assigning it to
        ''' folha throws an OverflowException under VB's default overflow checking. The exception
        ''' happens before the setter runs, so the field keeps its old value.
        ''' </summary>
        Private folhaField As Short

        Private folhaFieldSpecified As Boolean

        Private formaField As Integer

        Private formaFieldSpecified As Boolean

        ''' <summary>
        ''' indDelitoField, indReterCnhEfetivoField and indTermoCienciaField are plain strings. The
        ''' class accepts any text in them, and XmlSerializer escapes characters such as &lt; and
        ''' &amp; when it writes them.
        ''' </summary>
        Private indDelitoField As String

        Private indReterCnhEfetivoField As String

        Private indTermoCienciaField As String

        Private individuoKgid251EDField As individuoKgid251ED

        ''' <summary>
        ''' Nothing and a zero-length array serialize the same way here. With no wrapping element,
        ''' both produce no listaTipoDocumentoED elements at all, so the receiver cannot tell an
        ''' empty list from an absent one.
        ''' </summary>
        Private listaTipoDocumentoEDField() As tipoDocumentoED

        ''' <summary>
        ''' Kept apart from nroIntMotCancelPenlField. Neither setter touches the other field, so
        ''' each is sent, or left out, on its own terms.
        ''' </summary>
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED

        Private nomeCondutorField As String

        Private nroIntAndamentoReinicioField As Integer

        Private nroIntAndamentoReinicioFieldSpecified As Boolean

        Private nroIntInfProcAntField As Integer

        Private nroIntInfProcAntFieldSpecified As Boolean

        Private nroIntMotCancelPenlField As Integer

        Private nroIntMotCancelPenlFieldSpecified As Boolean

        ''' <summary>
        ''' nroIntPenaCnhField is a Long kept apart from the nested penaCNHField. The two are
        ''' assigned and written separately, at Orders 32 and 38.
        ''' </summary>
        Private nroIntPenaCnhField As Long

        Private nroIntPenaCnhFieldSpecified As Boolean

        Private nroIntProcessoEditalField As Integer

        Private nroIntProcessoEditalFieldSpecified As Boolean

        ''' <summary>
        ''' The numeric protocol and nroProtocoloGpdFormatadoField are stored apart, just like the
        ''' process code and its formatted string. Nothing in the class keeps them matched.
        ''' </summary>
        Private nroProtocoloGpdField As Long

        Private nroProtocoloGpdFieldSpecified As Boolean

        Private nroProtocoloGpdFormatadoField As String

        Private nroRequerimentoGpdField As Long

        Private nroRequerimentoGpdFieldSpecified As Boolean

        ''' <summary>
        ''' Starts False, with its flag also False. The element appears in the XML only after
        ''' ocultaAndamentoHistoricoSpecified is set to True.
        ''' </summary>
        Private ocultaAndamentoHistoricoField As Boolean

        Private ocultaAndamentoHistoricoFieldSpecified As Boolean

        ''' <summary>
        ''' The XML element takes the property's spelling, penaCNH, not the type's spelling,
        ''' penaCnhED. XML element names are case-sensitive, so changing the capitals in the
        ''' property name changes what the service receives.
        ''' </summary>
        Private penaCNHField As penaCnhED

        ''' <summary>
        ''' The four possuiGeracaoNotificacao... fields are separate Booleans, each with its own
        ''' flag. Nothing here stops several of them from being True at the same time.
        ''' </summary>
        Private possuiGeracaoNotificacaoPessoalImposicaoField As Boolean

        Private possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified As Boolean

        Private possuiGeracaoNotificacaoPessoalInstauracaoField As Boolean

        Private possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified As Boolean

        Private possuiGeracaoNotificacaoPostalImposicaoField As Boolean

        Private possuiGeracaoNotificacaoPostalImposicaoFieldSpecified As Boolean

        Private possuiGeracaoNotificacaoPostalInstauracaoField As Boolean

        Private possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified As Boolean

        ''' <summary>
        ''' No range check happens on assignment. A negative count, for example -1, is stored and
        ''' sent exactly as given.
        ''' </summary>
        Private qtdInfracoesField As Integer

        Private qtdInfracoesFieldSpecified As Boolean

        ''' <summary>
        ''' situacaoField is a bare Integer. The class attaches no meaning to it and no list of
        ''' allowed values, so any Integer is accepted and sent.
        ''' </summary>
        Private situacaoField As Integer

        Private situacaoFieldSpecified As Boolean

        Private solicitaNotificacaoAlternativaField As Boolean

        Private solicitaNotificacaoAlternativaFieldSpecified As Boolean

        ''' <summary>
        ''' A string with no flag, unlike the Boolean and number fields around it. Nothing or a
        ''' value is the only distinction the serializer makes.
        ''' </summary>
        Private tempestividadeRecursoField As String

        ''' <summary>
        ''' A single document-type record, kept apart from the listaTipoDocumentoEDField array.
        ''' Adding an entry to the array does not set this field, and setting this field adds
        ''' nothing to the array.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED

        Private tipoFluxoField As Integer

        Private tipoFluxoFieldSpecified As Boolean

        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        ''' <summary>
        ''' Signed 8-bit. In XML this is an xs:byte, so an incoming value such as 200 makes reading
        ''' fail rather than wrap round to a negative number.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte

        Private tpCnhTpRegKgid251FieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified flag. Nothing leaves the element out, while an empty string is
        ''' still written as an empty element. Unqualified form puts child elements in no namespace,
        ''' even though the type is in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property clienteResponsavel() As String
            Get
                ' Returns the stored reference itself. String is immutable, so callers cannot
                ' change the record through what this getter returns.
                Return Me.clienteResponsavelField
            End Get
            Set(value As String)
                Me.clienteResponsavelField = value
                ' The field is stored before the event is raised, so handlers that read the
                ' property back see the new value. XmlSerializer also assigns through these
                ' setters when it reads XML, so each element read raises an event.
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property

        ''' <summary>
        ''' This value is written to XML only while cnhRegistroKgid251Specified is True. For
        ''' example, 0 with the flag False sends no element, and 0 with the flag True sends the
        ''' element with 0. Setting this property does not set the flag, so callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property cnhRegistroKgid251() As Long
            Get
                ' The getter returns the field whether or not the flag is set. For a record read
                ' from XML without this element, it returns 0, just like a record that really
                ' carried 0. Callers must check cnhRegistroKgid251Specified to tell the two cases
                ' apart.
                Return Me.cnhRegistroKgid251Field
            End Get
            Set(value As Long)
                Me.cnhRegistroKgid251Field = value
                ' This event is raised before the caller can set the flag. A handler listening for
                ' this name on a new record therefore still reads cnhRegistroKgid251Specified as
                ' False, even if the caller's very next line sets it to True.
                Me.RaisePropertyChanged("cnhRegistroKgid251")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer finds this flag by its name, the property name plus "Specified". When
        ''' writing, it emits cnhRegistroKgid251 only if this is True. When reading, it sets this to
        ''' True only if the element was present. XmlIgnore keeps the flag itself out of the XML.
        ''' Every other ...Specified property in the class works the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                ' Reports only the stored flag and never looks at the value. A nonzero
                ' cnhRegistroKgid251 can sit beside a False flag, and it is then dropped from the
                ' XML.
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set(value As Boolean)
                ' For example, setting this to True on a new record without touching the value
                ' writes a cnhRegistroKgid251 element containing 0, which the receiver reads as a
                ' real value.
                Me.cnhRegistroKgid251FieldSpecified = value
                ' The flag raises its own notification, apart from the value's. Setting a value
                ' and then its flag therefore gives bound views two events.
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' The Order values run from 0 to 50 with no gaps and fix the sequence of child elements.
        ''' Once one member has an Order, XmlSerializer requires one on every serialized member, so
        ''' an added property needs its own Order. The ...Specified properties are ignored and need
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codEtapa() As Integer
            Get
                ' Returns 0 on a new record. On a record read from XML, it also returns 0 whenever
                ' the codEtapa element was missing.
                Return Me.codEtapaField
            End Get
            Set(value As Integer)
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property

        ''' <summary>
        ''' The flag's name must stay exactly codEtapa plus Specified. If either name changes on its
        ''' own, XmlSerializer no longer pairs them, and codEtapa is then written on every call,
        ''' even when it was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 puts codEvento right after codEtapa. A new member placed between them means
        ''' raising every later Order by one, because changing the Order of an existing member moves
        ''' that element in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(value As Boolean)
                ' The flag is stored first and the event raised after, so a handler reading
                ' codEventoSpecified sees the new state.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short holds only -32768 to 32767. codGddSituacPenl and folha have the same limit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set(value As Short)
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property

        ''' <summary>
        ''' A Short starts at 0 like the other whole-number fields. Setting this flag True on a new
        ''' record therefore sends codGddFato as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' codGddSituacPenl is a Short like codGddFato. Both make the read fail when an incoming
        ''' element holds a number above 32767 or below -32768.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codGddSituacPenl() As Short
            Get
                Return Me.codGddSituacPenlField
            End Get
            Set(value As Short)
                Me.codGddSituacPenlField = value
                Me.RaisePropertyChanged("codGddSituacPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddSituacPenlSpecified() As Boolean
            Get
                Return Me.codGddSituacPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddSituacPenlFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Pairs with codIndivKgid251Specified below. individuoKgid251ED is written separately at
        ''' Order 25 and can appear with or without this code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set(value As Integer)
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set(value As Boolean)
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' codProcessoPenalidade, a Long at Order 7, and codigoProcessoFormatado, a String at Order
        ''' 9, are both written when set, with codTpProcPenl between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' Leaving this False means the process code is not written at all, even though
        ''' codProcessoPenalidade holds a number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' codTpProcPenl is an Integer at Order 8, while tipoProcessoPenalidadeED sits far later at
        ''' Order 49. Setting one leaves the other as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as plain text. The class neither formats this value nor checks it against
        ''' codProcessoPenalidade.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property codigoProcessoFormatado() As String
            Get
                Return Me.codigoProcessoFormatadoField
            End Get
            Set(value As String)
                Me.codigoProcessoFormatadoField = value
                Me.RaisePropertyChanged("codigoProcessoFormatado")
            End Set
        End Property

        ''' <summary>
        ''' Boolean values also come in pairs. False with the flag set sends an explicit false. The
        ''' flag cleared sends no element at all. The XML reader can tell these two cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property consultaProcessosComAndamentoNaoCancelado() As Boolean
            Get
                Return Me.consultaProcessosComAndamentoNaoCanceladoField
            End Get
            Set(value As Boolean)
                Me.consultaProcessosComAndamentoNaoCanceladoField = value
                Me.RaisePropertyChanged("consultaProcessosComAndamentoNaoCancelado")
            End Set
        End Property

        ''' <summary>
        ''' Setting the value and then this flag raises two events in turn: first with the name
        ''' consultaProcessosComAndamentoNaoCancelado, then with this flag's name. Both carry Me as
        ''' sender.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property consultaProcessosComAndamentoNaoCanceladoSpecified() As Boolean
            Get
                Return Me.consultaProcessosComAndamentoNaoCanceladoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.consultaProcessosComAndamentoNaoCanceladoFieldSpecified = value
                Me.RaisePropertyChanged("consultaProcessosComAndamentoNaoCanceladoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested records have no flag. Nothing leaves the element out. Any instance is written as
        ''' an element, even one whose own members are all unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the shared reference. A caller that changes members on the returned
                ' object therefore changes this record's XML without any PropertyChanged event
                ' being raised here.
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 12, between controlePropriedades and dthEvento. The nested members
        ''' follow the attributes on their own type, not the rules of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' A Date that was never set holds Date.MinValue. Only dthEventoSpecified keeps that value
        ''' from being sent as if it were a real date. XmlSerializer writes the value as an
        ''' xs:dateTime, and the Kind of the Date decides whether a time-zone offset is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property dthEvento() As Date
            Get
                ' Returns Date.MinValue on a new record. A caller that shows this value without
                ' checking dthEventoSpecified displays that placeholder as if it were a date.
                Return Me.dthEventoField
            End Get
            Set(value As Date)
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside dthEvento, or the date never reaches the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthImposicao through dthNotifImposicao follow the same pattern as dthEvento. They sit at
        ''' Orders 14 to 17, each with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property dthImposicao() As Date
            Get
                Return Me.dthImposicaoField
            End Get
            Set(value As Date)
                Me.dthImposicaoField = value
                Me.RaisePropertyChanged("dthImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthImposicaoSpecified() As Boolean
            Get
                Return Me.dthImposicaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthImposicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set(value As Date)
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' When XML lacking this element is read, dthMigracao is left at Date.MinValue and
        ''' dthMigracaoSpecified stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property dthMigracao() As Date
            Get
                Return Me.dthMigracaoField
            End Get
            Set(value As Date)
                Me.dthMigracaoField = value
                Me.RaisePropertyChanged("dthMigracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthMigracaoSpecified() As Boolean
            Get
                Return Me.dthMigracaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthMigracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthMigracaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property dthNotifImposicao() As Date
            Get
                Return Me.dthNotifImposicaoField
            End Get
            Set(value As Date)
                Me.dthNotifImposicaoField = value
                Me.RaisePropertyChanged("dthNotifImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthNotifImposicaoSpecified() As Boolean
            Get
                Return Me.dthNotifImposicaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthNotifImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthNotifImposicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The element takes the property's name, which here matches the type name. Renaming the
        ''' type alone leaves the XML unchanged, but renaming the property changes it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set(value As encerramentoProcessoPenalidadeED)
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' fluxoAlternativo at Order 19 and tipoFluxo at Order 48 land far apart in the output.
        ''' Order, not the position of the fields, decides where each element goes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property fluxoAlternativo() As Integer
            Get
                Return Me.fluxoAlternativoField
            End Get
            Set(value As Integer)
                Me.fluxoAlternativoField = value
                Me.RaisePropertyChanged("fluxoAlternativo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fluxoAlternativoSpecified() As Boolean
            Get
                Return Me.fluxoAlternativoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fluxoAlternativoFieldSpecified = value
                Me.RaisePropertyChanged("fluxoAlternativoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property folha() As Short
            Get
                Return Me.folhaField
            End Get
            Set(value As Short)
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' forma accepts any Integer. No range check is made, so the value is stored and sent
        ''' exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property forma() As Integer
            Get
                Return Me.formaField
            End Get
            Set(value As Integer)
                Me.formaField = value
                Me.RaisePropertyChanged("forma")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property formaSpecified() As Boolean
            Get
                Return Me.formaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.formaFieldSpecified = value
                Me.RaisePropertyChanged("formaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' indDelito, indReterCnhEfetivo and indTermoCiencia sit at Orders 22 to 24. Each one is
        ''' written in that order whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property indDelito() As String
            Get
                Return Me.indDelitoField
            End Get
            Set(value As String)
                Me.indDelitoField = value
                Me.RaisePropertyChanged("indDelito")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property indReterCnhEfetivo() As String
            Get
                Return Me.indReterCnhEfetivoField
            End Get
            Set(value As String)
                Me.indReterCnhEfetivoField = value
                Me.RaisePropertyChanged("indReterCnhEfetivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property indTermoCiencia() As String
            Get
                Return Me.indTermoCienciaField
            End Get
            Set(value As String)
                Me.indTermoCienciaField = value
                Me.RaisePropertyChanged("indTermoCiencia")
            End Set
        End Property

        ''' <summary>
        ''' When reading, XmlSerializer builds the nested record and then assigns it through this
        ''' setter. The event therefore fires once, after the nested contents have been read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property individuoKgid251ED() As individuoKgid251ED
            Get
                Return Me.individuoKgid251EDField
            End Get
            Set(value As individuoKgid251ED)
                Me.individuoKgid251EDField = value
                Me.RaisePropertyChanged("individuoKgid251ED")
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name is repeated once for each array entry, with no wrapping
        ''' element around the list. IsNullable:=True writes a Nothing entry as an element marked
        ''' xsi:nil instead of skipping it. Replacing an entry inside the array raises no
        ''' notification. Only assigning a whole new array does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=26)> _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set(value As tipoDocumentoED())
                ' Stores the array reference as given. If the caller still holds that array, the
                ' two share it, so later edits made on the caller's side reach the XML.
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 27 whenever it is not Nothing, regardless of
        ''' nroIntMotCancelPenlSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set(value As motivoCancelamentoPenalidadeED)
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' nomeCondutor carries the driver's name, so it travels in every serialized record that
        ''' has it set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set(value As String)
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property nroIntAndamentoReinicio() As Integer
            Get
                Return Me.nroIntAndamentoReinicioField
            End Get
            Set(value As Integer)
                Me.nroIntAndamentoReinicioField = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicio")
            End Set
        End Property

        ''' <summary>
        ''' Setting this flag True while nroIntAndamentoReinicio is still 0 sends an explicit 0,
        ''' which the receiver reads as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAndamentoReinicioSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoReinicioFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntAndamentoReinicioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property nroIntInfProcAnt() As Integer
            Get
                Return Me.nroIntInfProcAntField
            End Get
            Set(value As Integer)
                Me.nroIntInfProcAntField = value
                Me.RaisePropertyChanged("nroIntInfProcAnt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntInfProcAntSpecified() As Boolean
            Get
                Return Me.nroIntInfProcAntFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntInfProcAntFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfProcAntSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntMotCancelPenl is an Integer at Order 31, so it is written after the
        ''' motivoCancelamentoPenalidadeED record at Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set(value As Integer)
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Long at Order 32, so this code is written before the penaCNH record, which sits at
        ''' Order 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property nroIntPenaCnh() As Long
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set(value As Long)
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer, so a value above 2147483647 arriving from the service makes the whole read
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property nroIntProcessoEdital() As Integer
            Get
                Return Me.nroIntProcessoEditalField
            End Get
            Set(value As Integer)
                Me.nroIntProcessoEditalField = value
                Me.RaisePropertyChanged("nroIntProcessoEdital")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntProcessoEditalSpecified() As Boolean
            Get
                Return Me.nroIntProcessoEditalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntProcessoEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcessoEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroProtocoloGpd at Order 34 and nroProtocoloGpdFormatado at Order 35 sit next to each
        ''' other in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set(value As Long)
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
        Public Property nroProtocoloGpdFormatado() As String
            Get
                Return Me.nroProtocoloGpdFormatadoField
            End Get
            Set(value As String)
                Me.nroProtocoloGpdFormatadoField = value
                Me.RaisePropertyChanged("nroProtocoloGpdFormatado")
            End Set
        End Property

        ''' <summary>
        ''' A Long at Order 36. It is sent only while nroRequerimentoGpdSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)> _
        Public Property nroRequerimentoGpd() As Long
            Get
                Return Me.nroRequerimentoGpdField
            End Get
            Set(value As Long)
                Me.nroRequerimentoGpdField = value
                Me.RaisePropertyChanged("nroRequerimentoGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroRequerimentoGpdSpecified() As Boolean
            Get
                Return Me.nroRequerimentoGpdFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroRequerimentoGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoGpdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
        Public Property ocultaAndamentoHistorico() As Boolean
            Get
                ' Returns False both when the element carried false and when it was absent. Only
                ' ocultaAndamentoHistoricoSpecified separates the two.
                Return Me.ocultaAndamentoHistoricoField
            End Get
            Set(value As Boolean)
                Me.ocultaAndamentoHistoricoField = value
                Me.RaisePropertyChanged("ocultaAndamentoHistorico")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ocultaAndamentoHistoricoSpecified() As Boolean
            Get
                Return Me.ocultaAndamentoHistoricoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.ocultaAndamentoHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("ocultaAndamentoHistoricoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
        Public Property penaCNH() As penaCnhED
            Get
                ' Returns the nested record itself. Changes made to its members raise no event on
                ' this record.
                Return Me.penaCNHField
            End Get
            Set(value As penaCnhED)
                Me.penaCNHField = value
                Me.RaisePropertyChanged("penaCNH")
            End Set
        End Property

        ''' <summary>
        ''' Orders 39 to 42 put Pessoal before Postal, and Imposicao before Instauracao within each
        ''' pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)> _
        Public Property possuiGeracaoNotificacaoPessoalImposicao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalImposicaoField
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPessoalImposicaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property possuiGeracaoNotificacaoPessoalImposicaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPessoalImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalImposicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)> _
        Public Property possuiGeracaoNotificacaoPessoalInstauracao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalInstauracaoField
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPessoalInstauracaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalInstauracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property possuiGeracaoNotificacaoPessoalInstauracaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPessoalInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPessoalInstauracaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)> _
        Public Property possuiGeracaoNotificacaoPostalImposicao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalImposicaoField
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPostalImposicaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalImposicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property possuiGeracaoNotificacaoPostalImposicaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalImposicaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPostalImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalImposicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)> _
        Public Property possuiGeracaoNotificacaoPostalInstauracao() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalInstauracaoField
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPostalInstauracaoField = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalInstauracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property possuiGeracaoNotificacaoPostalInstauracaoSpecified() As Boolean
            Get
                Return Me.possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.possuiGeracaoNotificacaoPostalInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("possuiGeracaoNotificacaoPostalInstauracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' qtdInfracoes is an Integer with no check against the length of any list in the record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)> _
        Public Property qtdInfracoes() As Integer
            Get
                Return Me.qtdInfracoesField
            End Get
            Set(value As Integer)
                Me.qtdInfracoesField = value
                Me.RaisePropertyChanged("qtdInfracoes")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdInfracoesSpecified() As Boolean
            Get
                Return Me.qtdInfracoesFieldSpecified
            End Get
            Set(value As Boolean)
                Me.qtdInfracoesFieldSpecified = value
                Me.RaisePropertyChanged("qtdInfracoesSpecified")
            End Set
        End Property

        ''' <summary>
        ''' situacao is sent only when situacaoSpecified is True. Otherwise, a read on the receiving
        ''' side sees it as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)> _
        Public Property situacao() As Integer
            Get
                Return Me.situacaoField
            End Get
            Set(value As Integer)
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other Booleans, this writes false only when its flag is True and the value is
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)> _
        Public Property solicitaNotificacaoAlternativa() As Boolean
            Get
                Return Me.solicitaNotificacaoAlternativaField
            End Get
            Set(value As Boolean)
                Me.solicitaNotificacaoAlternativaField = value
                Me.RaisePropertyChanged("solicitaNotificacaoAlternativa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property solicitaNotificacaoAlternativaSpecified() As Boolean
            Get
                Return Me.solicitaNotificacaoAlternativaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.solicitaNotificacaoAlternativaFieldSpecified = value
                Me.RaisePropertyChanged("solicitaNotificacaoAlternativaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 46 whenever it is not Nothing. An empty string is still sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)> _
        Public Property tempestividadeRecurso() As String
            Get
                Return Me.tempestividadeRecursoField
            End Get
            Set(value As String)
                Me.tempestividadeRecursoField = value
                Me.RaisePropertyChanged("tempestividadeRecurso")
            End Set
        End Property

        ''' <summary>
        ''' The list at Order 26 uses the same type, but each of its entries is written as a
        ''' listaTipoDocumentoED element, while this single record is named tipoDocumentoED. The
        ''' receiver tells them apart by the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)> _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set(value As tipoDocumentoED)
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        ''' <summary>
        ''' An Integer at Order 48 with its own flag. It is independent of fluxoAlternativo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)> _
        Public Property tipoFluxo() As Integer
            Get
                Return Me.tipoFluxoField
            End Get
            Set(value As Integer)
                Me.tipoFluxoField = value
                Me.RaisePropertyChanged("tipoFluxo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoFluxoSpecified() As Boolean
            Get
                Return Me.tipoFluxoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tipoFluxoFieldSpecified = value
                Me.RaisePropertyChanged("tipoFluxoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 49, next to last. Only tpCnhTpRegKgid251 follows it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)> _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set(value As tipoProcessoPenalidadeED)
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' SByte holds only -128 to 127, so a larger code can't be stored here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)> _
        Public Property tpCnhTpRegKgid251() As SByte
            Get
                ' Returns 0 on a new record, and also after reading XML that lacked this element.
                Return Me.tpCnhTpRegKgid251Field
            End Get
            Set(value As SByte)
                ' Converting an Integer such as 200 to SByte for this setter throws an
                ' OverflowException before the setter runs, so the field keeps its old value.
                Me.tpCnhTpRegKgid251Field = value
                Me.RaisePropertyChanged("tpCnhTpRegKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpCnhTpRegKgid251Specified() As Boolean
            Get
                Return Me.tpCnhTpRegKgid251FieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpCnhTpRegKgid251FieldSpecified = value
                ' This is the last of the flags. Every setter in the class, value and flag alike,
                ' ends by raising PropertyChanged with its own property name.
                Me.RaisePropertyChanged("tpCnhTpRegKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' Bound views are the only listeners, and nothing inside the class reacts to its own
        ''' changes. Every setter raises this event, including the ...Specified ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raises on every assignment, even when the new value equals the old one, so views
        ''' refresh on each set. It is Protected so a subclass can raise the event for a property it
        ''' adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed in is a literal string. If it does not match the property name
            ' exactly, bindings on that property never update. With no handlers attached,
            ' RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
