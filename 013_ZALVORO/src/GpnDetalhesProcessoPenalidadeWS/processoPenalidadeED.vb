' Carries the data of one processoPenalidadeED record between .NET code and an XML service, with
' XmlSerializer mapping each public property to a child element in the sequence set by the Order
' values 0 to 50. Every value-typed property is paired with an XmlIgnore'd ...Specified flag. The
' serializer reads that flag to decide whether to write the element, and sets it to True when the
' element is read. Reference-typed properties have no flag and are simply left out while they hold
' Nothing. Each setter stores its value and then calls RaisePropertyChanged with that property's
' name, so bound listeners see every assignment. To send a numeric, date or boolean value, a
' caller must set both the value and its flag.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.ComponentModel

Namespace GpnDetalhesProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class processoPenalidadeED
        Inherits Object
        
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for clienteResponsavel. As a String it can hold Nothing, and that alone
        ''' decides whether the element is written, so it needs no ...Specified partner.
        ''' </summary>
        Private clienteResponsavelField As String
        
        ''' <summary>
        ''' A Long always holds a number, 0 by default, so the value alone cannot show whether the
        ''' element was present; the flag on the next field carries that.
        ''' </summary>
        Private cnhRegistroKgid251Field As Long
        
        ''' <summary>
        ''' Starts False, so a new object writes no cnhRegistroKgid251 element even though the Long
        ''' beside it already holds 0.
        ''' </summary>
        Private cnhRegistroKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for codEtapa. Like every value-typed field here, it is read together with
        ''' codEtapaFieldSpecified rather than on its own.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short range is -32768 to 32767. Incoming XML text outside that range cannot be stored
        ''' here, and reading the document fails.
        ''' </summary>
        Private codGddFatoField As Short
        
        Private codGddFatoFieldSpecified As Boolean
        
        Private codGddSituacPenlField As Short
        
        Private codGddSituacPenlFieldSpecified As Boolean
        
        Private codIndivKgid251Field As Integer
        
        Private codIndivKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Long store for codProcessoPenalidade, paired with the flag below. A value of 0 with the
        ''' flag False means the element is absent, not that the number was 0.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text kept beside the numeric codProcessoPenalidade. Nothing in this class derives one
        ''' from the other, so callers must keep them in step themselves.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        ''' <summary>
        ''' For this Boolean, False is both the default and a meaningful value. Only
        ''' consultaProcessosComAndamentoNaoCanceladoFieldSpecified tells the two apart when the
        ''' object is written.
        ''' </summary>
        Private consultaProcessosComAndamentoNaoCanceladoField As Boolean
        
        Private consultaProcessosComAndamentoNaoCanceladoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a reference to a nested object. Changes made to that object's own members do not
        ''' pass through this class's setter, so they raise no PropertyChanged here.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue and cannot be Nothing, which is why
        ''' dthEventoFieldSpecified decides whether a date is sent.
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
        
        ''' <summary>
        ''' Reference to a nested object. Nothing leaves its element out of the XML, and a present
        ''' element is read into a new instance.
        ''' </summary>
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        Private fluxoAlternativoField As Integer
        
        Private fluxoAlternativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short store for folha. It has the same range limit as codGddFatoField and is written
        ''' only while folhaFieldSpecified is True.
        ''' </summary>
        Private folhaField As Short
        
        Private folhaFieldSpecified As Boolean
        
        Private formaField As Integer
        
        Private formaFieldSpecified As Boolean
        
        ''' <summary>
        ''' One of three plain String fields in a row; none of them has a ...Specified flag, and
        ''' nothing here checks their content or length.
        ''' </summary>
        Private indDelitoField As String
        
        Private indReterCnhEfetivoField As String
        
        Private indTermoCienciaField As String
        
        Private individuoKgid251EDField As individuoKgid251ED
        
        ''' <summary>
        ''' Array store for the repeated listaTipoDocumentoED elements. The property hands out this
        ''' same array, so an element replaced in place raises no notification.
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
        
        ''' <summary>
        ''' Numeric value held apart from the penaCNHField object further down; nothing in this
        ''' class keeps the two consistent.
        ''' </summary>
        Private nroIntPenaCnhField As Long
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private nroIntProcessoEditalField As Integer
        
        Private nroIntProcessoEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Numeric protocol value. nroProtocoloGpdFormatadoField below is a separate String that no
        ''' code here derives from it.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private nroProtocoloGpdFormatadoField As String
        
        Private nroRequerimentoGpdField As Long
        
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        Private ocultaAndamentoHistoricoField As Boolean
        
        Private ocultaAndamentoHistoricoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The field's type is penaCnhED, but the XML element takes the property name penaCNH, so
        ''' renaming the property changes the wire format.
        ''' </summary>
        Private penaCNHField As penaCnhED
        
        ''' <summary>
        ''' First of four Boolean fields that each carry their own ...Specified flag, so each can be
        ''' sent as true, sent as false or left out on its own.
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
        ''' Integer store for qtdInfracoes. Nothing here rejects negative numbers or ties this count
        ''' to the size of any array.
        ''' </summary>
        Private qtdInfracoesField As Integer
        
        Private qtdInfracoesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for situacao. Like the other codes here it is not checked, so any Integer
        ''' value is accepted and sent.
        ''' </summary>
        Private situacaoField As Integer
        
        Private situacaoFieldSpecified As Boolean
        
        Private solicitaNotificacaoAlternativaField As Boolean
        
        Private solicitaNotificacaoAlternativaFieldSpecified As Boolean
        
        Private tempestividadeRecursoField As String
        
        ''' <summary>
        ''' Holds a single tipoDocumentoED, kept apart from the array in listaTipoDocumentoEDField.
        ''' The two are written as different elements at Order 47 and Order 26.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        Private tipoFluxoField As Integer
        
        Private tipoFluxoFieldSpecified As Boolean
        
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' SByte range is -128 to 127. The serializer maps this type to a signed byte, so incoming
        ''' text outside that range cannot be read into it.
        ''' </summary>
        Private tpCnhTpRegKgid251Field As SByte
        
        Private tpCnhTpRegKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first child element. Form Unqualified writes the element name
        ''' without the type's namespace. A value of Nothing writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clienteResponsavel() As String
            Get
                ' Returns the stored reference as is, with no check for Nothing; callers must
                ' handle Nothing themselves.
                Return Me.clienteResponsavelField
            End Get
            Set
                ' There is no comparison with the current value, so assigning the same text again
                ' still raises PropertyChanged.
                Me.clienteResponsavelField = value
                Me.RaisePropertyChanged("clienteResponsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' This element is written only while cnhRegistroKgid251Specified is True. For example,
        ''' setting 123 while leaving the flag False sends nothing for it.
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
        ''' XmlIgnore keeps the flag out of the XML. The serializer finds it by the name pattern of
        ''' the member name plus Specified, so renaming either side breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhRegistroKgid251Specified() As Boolean
            Get
                Return Me.cnhRegistroKgid251FieldSpecified
            End Get
            Set
                ' Setting the flag does not touch cnhRegistroKgid251 itself; setting it to False
                ' keeps the stored number but stops it from being written.
                Me.cnhRegistroKgid251FieldSpecified = value
                Me.RaisePropertyChanged("cnhRegistroKgid251Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any member carries Order, the serializer requires it on every element member. A new
        ''' property therefore needs an Order value, and later values must be renumbered to keep the
        ''' sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                ' The field is assigned before the notification, so handlers that read codEtapa
                ' inside PropertyChanged already see the new value.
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
                ' After reading a document, the serializer leaves this True only if a codEtapa
                ' element was present; check it before trusting codEtapa.
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-and-flag pattern at Order 3. For example, assigning 7 and setting
        ''' codEventoSpecified to True writes codEvento with 7; leaving the flag False writes
        ''' nothing.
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
        ''' Short element at Order 4. It is written only when codGddFatoSpecified is True.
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
        
        ''' <summary>
        ''' Order 5. If codGddSituacPenlSpecified is False, the element is dropped even when the
        ''' stored Short is not 0.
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
        ''' Integer element at Order 6, with codIndivKgid251Specified as its gate.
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
        ''' Long element at Order 7. A number read from XML sets both this value and
        ''' codProcessoPenalidadeSpecified.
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
        
        ''' <summary>
        ''' Integer code at Order 8. It sits beside the tipoProcessoPenalidadeED object at Order 49,
        ''' and nothing here keeps the two consistent.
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
        ''' String element at Order 9. It has no flag; assigning Nothing is the only way to leave it
        ''' out.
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
        ''' Boolean at Order 10. Sending false needs the value False with the flag True; with the
        ''' flag False, nothing is sent at all.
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
        ''' Nested object written as one child element with its own members inside, in its own
        ''' type's order.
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
        ''' Nested sessionED object at Order 12. Like the other object-typed members, it is sent
        ''' whenever it is not Nothing.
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
        ''' Date element at Order 13, written as date-time text. Without dthEventoSpecified set to
        ''' True, the default Date.MinValue is not sent.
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
        ''' Order 14. Assigning a date raises PropertyChanged for dthImposicao only;
        ''' dthImposicaoSpecified and its own notification stay unchanged until set separately.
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
        ''' Date element at Order 15, gated by dthInstauracaoSpecified the same way as the other
        ''' dates.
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
        ''' Order 16. A document read without this element leaves the field at Date.MinValue and the
        ''' flag False.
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
        ''' Order 17, the last of the five Date elements in the sequence.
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
        ''' The property and its type share one name. The element name comes from the property, so
        ''' renaming the property changes the wire format.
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
        ''' Integer at Order 19. It is independent of tipoFluxo at Order 48; no code here relates
        ''' the two.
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
        ''' Short element at Order 20, sent only while folhaSpecified is True.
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
        ''' Integer at Order 21, following the same value-plus-flag rule.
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
        ''' String at Order 22 with no flag; Nothing omits the element, and any other text is sent
        ''' as given.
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
        ''' String at Order 23. Assigning a value raises PropertyChanged under this exact property
        ''' name.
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
        ''' String at Order 24, the last of three String indicators placed in a row.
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
        ''' Nested object at Order 25; nested changes do not reach this class's PropertyChanged.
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
        ''' There is no wrapper element: each array item becomes its own listaTipoDocumentoED
        ''' element. IsNullable makes items that are Nothing appear as nil elements. For example,
        ''' three items with the middle one Nothing give three elements, the second marked nil. An
        ''' array that is Nothing writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                ' Returns the same array the field holds, so callers that change its items change
                ' this object without any notification.
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object at Order 27. It exists separately from the numeric nroIntMotCancelPenl at
        ''' Order 31.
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
        ''' String at Order 28 with no flag; Nothing leaves it out.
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
        ''' Integer at Order 29, sent only when nroIntAndamentoReinicioSpecified is True.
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
        ''' Order 30. A value of 0 is sent only if the flag is True, so 0 and absent can be told
        ''' apart.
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
        ''' Integer at Order 31, separate from the motivoCancelamentoPenalidadeED object above.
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
        ''' Long at Order 32. It is independent of the penaCNH object at Order 38.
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
        ''' Integer at Order 33, following the same flag rule.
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
        ''' Long at Order 34. Its String counterpart at Order 35 is set independently.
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
        ''' String at Order 35. Setting nroProtocoloGpd does not update it, and setting it does not
        ''' update nroProtocoloGpd.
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
        ''' Long at Order 36, gated by nroRequerimentoGpdSpecified.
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
        ''' Boolean at Order 37. For example, True with the flag True writes true; True with the
        ''' flag False writes nothing.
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
        ''' Nested penaCnhED object at Order 38, sent whenever it is not Nothing.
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
        ''' Orders 39 to 42 hold four Booleans, each with its own flag; setting one never changes
        ''' the others.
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
        ''' Order 40. This flag and the one at Order 39 are fully separate.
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
        ''' Order 41. Each of these Booleans raises PropertyChanged under its own full name.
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
        ''' Order 42, the last of the four Booleans.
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
        ''' Integer at Order 43, sent only when qtdInfracoesSpecified is True.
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
        ''' Integer at Order 44. The serializer does not check the value, so any Integer is sent as
        ''' is.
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
        ''' Boolean at Order 45, following the same flag rule as the other Booleans.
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
        ''' String at Order 46 with no flag.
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
        ''' Single object at Order 47, apart from the array at Order 26.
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
        ''' Integer at Order 48, independent of fluxoAlternativo at Order 19.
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
        ''' Object at Order 49. Nothing in this class ties it to codTpProcPenl.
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
        ''' SByte at Order 50, the last element. A new property placed after it takes Order 51.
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
        ''' Last flag in the class. Like every other flag, it raises its own notification when set.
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
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so partial or derived code can raise notifications for properties it adds
        ''' itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot turn the call into a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds more loosely than Is, so this tests Not (propertyChanged Is Nothing) and
            ' skips the call when there are no subscribers.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception in a handler
                ' leaves the setter after the field has already been assigned.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
