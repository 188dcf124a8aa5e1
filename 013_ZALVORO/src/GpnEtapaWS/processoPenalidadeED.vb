' Carries one record between program code and an XML web service, with every public property
' backed by a private field and written by XmlSerializer as an unqualified element of a fixed
' Order, under the namespace set on the type. Most value-typed properties have a companion
' Specified flag. XmlSerializer reads that flag to decide whether to write the element, and sets
' it when the element is read back. String, array and object properties have no flag. Every setter
' stores its value first and then calls RaisePropertyChanged, so listeners see each assignment,
' flag changes included, in the order the caller makes them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEtapaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Partial Public Class processoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start at their type defaults: zero for numbers, False for Booleans, the
        ''' default Date and Nothing for strings and arrays. Every value-typed field except
        ''' folhaField has a FieldSpecified partner that also starts False, so a fresh instance
        ''' writes none of those elements.
        ''' </summary>
        Private clienteResponsavelField As String
        
        ''' <summary>
        ''' Stored as a 64-bit Long. Its range goes well beyond Integer, so code that copies it into
        ''' an Integer variable can overflow at run time.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long
        
        ''' <summary>
        ''' Specified partner of the field above. It changes only through its own property, never as
        ''' a side effect of assigning cnhRegistroKgid251.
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
        
        ''' <summary>
        ''' The only Boolean field here that is not paired with a Specified flag is folhaField's
        ''' partner group; Boolean fields like this one have a partner flag, so False alone does not
        ''' say whether the element was present.
        ''' </summary>
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean
        
        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields like this one have no Specified partner. XmlSerializer treats
        ''' Nothing as "leave the element out".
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
        ''' Array field for the repeated list element. It stays Nothing until a caller or the
        ''' deserializer assigns it.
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
        ''' SByte holds only -128 to 127, the narrowest numeric field in the class.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte
        
        Private tpCnhTpRegKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers run from 0 here up to 50 on the last serialized property. XmlSerializer
        ''' writes elements in that sequence and expects them in that sequence on input. If any
        ''' member carries Order, every serialized element member must carry one, so a new property
        ''' needs its own unused number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteResponsavel() As String
            Get
                Return Me.clienteResponsavelField
            End Get
            Set
                ' The new value is notified even when it equals the old one, because nothing is
                ' compared before RaisePropertyChanged runs.
                Me.clienteResponsavelField = value
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhRegistroKgid251() As Long
            Get
                Return Me.cnhRegistroKgid251Field
            End Get
            Set
                ' Assigning here leaves cnhRegistroKgid251Specified as it was. A caller sending
                ' any number, 0 included, must also set the flag to True, or the element is not
                ' written.
                Me.cnhRegistroKgid251Field = value
                Me.RaisePropertyChanged("cnhRegistroKgid251")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' cnhRegistroKgid251 by the name pattern member plus Specified: it checks the flag when
        ''' writing and sets it to True when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set
                Me.cnhRegistroKgid251FieldSpecified = value
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: codEtapa = 5 with codEtapaSpecified still False writes no codEtapa element,
        ''' so the service never sees the 5. Setting the flag to True writes the element at position
        ''' 2, after cnhRegistroKgid251 and before codEvento.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                ' Setting codEtapa and then codEtapaSpecified raises two separate events, named
                ' "codEtapa" and then "codEtapaSpecified". A listener reacting to the first may
                ' still see the flag as False.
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
                ' On deserialization this becomes True only when a codEtapa element was present.
                ' After reading a reply it is the one way to tell a missing value from an explicit
                ' 0.
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The default 0 is a legal Integer, so codEvento alone cannot show whether a value was
        ''' received. Check codEventoSpecified before trusting it.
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
        ''' Short limits this to -32768 through 32767. Because Option Strict is Off, assigning an
        ''' Integer such as 40000 compiles but throws OverflowException at run time, and the old
        ''' value is kept.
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
                ' Flags can be set independently of the value. If True is set without assigning
                ' codGddFato, the default 0 is sent as an explicit element.
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Also a Short with its own Specified flag, so the same range and the same omission rule
        ''' as codGddFato apply.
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
        ''' Integer with the usual flag pairing. The setter does not check the range or sign, so
        ''' negative numbers are stored and sent as given.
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
        ''' Long value with a flag. Its pairing with codigoProcessoFormatado below is not enforced
        ''' anywhere in this class.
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
        ''' After a round trip through the service this is True only if the reply carried a
        ''' codProcessoPenalidade element. A stale True from an earlier assignment is overwritten
        ''' only when deserialization creates a new object.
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
        ''' Another Integer and flag pair at position 8. Keep Order numbers unique when inserting
        ''' members around it.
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
        ''' String element with no Specified flag. Nothing leaves it out of the XML. It is stored
        ''' separately from codProcessoPenalidade, and no code here derives one from the other or
        ''' keeps them consistent.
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
        ''' Booleans follow the flag rule too. False with
        ''' consultaProcessosComAndamentoNaoCanceladoSpecified True is written as false, while False
        ''' with the flag False is not written at all.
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
        
        ''' <summary>
        ''' The setter notifies only when this property is assigned. Changes made later inside the
        ''' assigned controlePropriedadesOrg value raise nothing from this class.
        ''' </summary>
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
        ''' Same notification rule as controlePropriedades: replacing the sessionED value raises an
        ''' event, and editing members of the held value does not.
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
        ''' Date values use the same pairing. The default Date is never sent unless
        ''' dthEventoSpecified is True, so an unset date cannot reach the service by accident.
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
        ''' Reading a reply sets this to True when dthEvento was present. Code that formats or
        ''' compares dthEvento should check this flag first, because an absent element leaves the
        ''' default Date in place.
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
        ''' Each of the five Date properties (dthEvento through dthNotifImposicao) has its own flag.
        ''' Setting one date does not mark any of the others as present.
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
        
        ''' <summary>
        ''' Element position 15. The dates sit between the dadosSessao and
        ''' encerramentoProcessoPenalidadeED elements in the order XmlSerializer enforces.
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
        ''' Works the same way as the other dates: stored as given, with no conversion or
        ''' validation, and sent only when dthMigracaoSpecified is True.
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
        ''' Last of the Date properties. Its flag is the only thing that decides whether the stored
        ''' date is written.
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
        ''' No element name is passed to the attribute, so the element takes the property name,
        ''' which here is the same as its type name. Nothing omits it.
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
        ''' Integer with a flag. Like every numeric property here, no allowed set of values is
        ''' checked in this class, so any Integer is stored.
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
        ''' Short with a flag, so the -32768 to 32767 limit and the Option Strict Off overflow rule
        ''' from codGddFato apply here too.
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
        ''' Integer and flag pair at position 21, directly before the three indicator strings.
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
        ''' This and the next two indicator properties are plain strings without flags. The setter
        ''' accepts any content or length, so any format the service expects is not checked here.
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
        
        ''' <summary>
        ''' Not linked to indDelito or indTermoCiencia. Each indicator is stored, notified and
        ''' serialized on its own.
        ''' </summary>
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
        ''' Nothing omits the element. Any other value, whatever it holds, is written as the element
        ''' text.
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
        ''' Object-valued element at position 25. As with the other objects, only replacing it
        ''' raises PropertyChanged.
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
        ''' XmlElement on an array writes each item as its own sibling listaTipoDocumentoED element,
        ''' with no wrapper. An array of three items gives three consecutive elements. IsNullable
        ''' True makes a Nothing item appear as an element marked xsi:nil instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Writing into one slot,
                ' such as lista(0) = x, changes what gets serialized without any notification.
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from nroIntMotCancelPenl below. This class stores the object and the number
        ''' independently and does not keep them in step.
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
        ''' String element without a flag, stored exactly as assigned, with no trimming or checking.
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
        ''' Integer and flag at position 29. An absent element on input leaves 0 here and the flag
        ''' False.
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
        ''' Another Integer and flag pair. Its order slot, 30, must stay between
        ''' nroIntAndamentoReinicio and nroIntMotCancelPenl.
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
        ''' The number is sent only with nroIntMotCancelPenlSpecified True, even when
        ''' motivoCancelamentoPenalidadeED is filled in.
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
        ''' Long value with a flag, held apart from the penaCNH object further down. Neither is
        ''' derived from the other.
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
        ''' Integer and flag at position 33. The setter does not reject zero or negative numbers.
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
        ''' Long value with a flag. The formatted string that follows is separate storage, not a
        ''' computed view of this number.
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
        ''' Assigning nroProtocoloGpd does not refresh this text, and assigning this text does not
        ''' change the number. A caller changing one must update the other if both are sent.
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
        ''' Long value with a flag at position 36, under the same rule that the flag, not the value,
        ''' decides what is sent.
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
        ''' Boolean with a flag. When ocultaAndamentoHistoricoSpecified is False, nothing is
        ''' written, whatever this holds.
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
        ''' The element is named penaCNH, after the property, even though its type is penaCnhED and
        ''' its field is penaCNHField. Renaming the property renames the element.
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
        ''' The four possuiGeracao Booleans that follow each carry their own flag. Setting one True
        ''' marks only that element for sending, and the other three stay absent until their flags
        ''' are set.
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
        ''' Same pattern at position 40. A value of True is lost on the wire if
        ''' possuiGeracaoNotificacaoPessoalInstauracaoSpecified stays False.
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
        ''' Boolean and flag at position 41. No rule in this class ties it to the other notification
        ''' flags.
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
        ''' Last of the four notification Booleans. Reading a reply sets its flag only when the
        ''' element came back.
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
        ''' Integer count with a flag. Nothing here checks it against listaTipoDocumentoED or any
        ''' other member, and negative values are accepted.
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
        ''' Integer with a flag. Any Integer is stored, so a set of allowed codes, if there is one,
        ''' is not enforced by this class.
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
        ''' Boolean with a flag at position 45, sent only when
        ''' solicitaNotificacaoAlternativaSpecified is True.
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
        ''' String without a flag. Nothing omits it, and any other content is sent unchanged.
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
        ''' One object held apart from the listaTipoDocumentoED array. Assigning it neither adds it
        ''' to that array nor reads from it.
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
        ''' Integer and flag at position 48. It is separate from fluxoAlternativo, and the class
        ''' does not relate the two.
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
        ''' Object element at position 49. Nothing omits it, and only replacing the whole object
        ''' notifies listeners.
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
        ''' Final serialized element, at position 50. With Option Strict Off, assigning an Integer
        ''' such as 200 compiles but throws OverflowException because SByte stops at 127, and the
        ''' field keeps its old value.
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
        ''' Flag for the last element. As everywhere else, it must be True for tpCnhTpRegKgid251 to
        ''' be written, 0 included.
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
        ''' Declaring the event with Implements lets data binding and other INotifyPropertyChanged
        ''' consumers subscribe through the interface without knowing this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter above passes its own property name as a literal string. Renaming a property
        ''' without changing that string would send listeners a name that no longer matches.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously on the caller's thread after the field is already
            ' updated. With no subscribers, RaiseEvent does nothing. If a handler throws, the
            ' exception leaves the setter while the new value stays stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
