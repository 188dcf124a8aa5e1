' Data classes and message wrappers for calling a SOAP service over WCF, mapping objects to and
' from XML. documentoExternoED and encerramentoProcessoPenalidadeED hold the data being exchanged.
' Each value-type member has a paired Boolean "Specified" property, which decides whether
' XmlSerializer writes that element. Every setter raises PropertyChanged after storing the value,
' so bound views refresh. The MessageContract classes wrap a single request argument, or a request
' and a reply, under a named wrapper element in the service namespace. Callers fill a data object,
' place it in the matching wrapper, and read a penaCnhED result back.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS

    ''' <summary>
    ''' Holds the details of one external document. Every serialized property carries an explicit
    ''' Order from 0 to 16, and XmlSerializer writes and reads the elements in that sequence.
    ''' Because XmlSerializer expects either all serialized members or none to declare Order, any
    ''' property added here must also be given an Order, or the type will fail to serialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value-type fields cannot be Nothing, so an unset number or date would look like a real 0
        ''' or a real default date. The matching ...FieldSpecified Boolean records whether the value
        ''' is meant to be sent.
        ''' </summary>
        Private codGddTipoProtocoloField As Short

        ''' <summary>
        ''' Starts False, so the codGddTipoProtocolo element is left out of the XML until a caller
        ''' sets codGddTipoProtocoloSpecified to True.
        ''' </summary>
        Private codGddTipoProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type fields such as this one have no Specified partner; when the field is
        ''' Nothing, XmlSerializer omits its element.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoFatoField As String

        Private descricaoOrigemField As String

        ''' <summary>
        ''' Stays at Date's default value until it is assigned. That default goes out on the wire
        ''' only if dtImposicaoFieldSpecified is also True.
        ''' </summary>
        Private dtImposicaoField As Date

        Private dtImposicaoFieldSpecified As Boolean

        Private dthDocField As Date

        Private dthDocFieldSpecified As Boolean

        Private dthNovaDocField As Date

        Private dthNovaDocFieldSpecified As Boolean

        Private nomeDoctoField As String

        Private nroDocField As String

        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntTpDocExternoField As Integer

        Private nroIntTpDocExternoFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroProcessoField As String

        ''' <summary>
        ''' Long, so protocol numbers beyond the Integer range fit; like the other numeric fields,
        ''' it is only sent when its flag is set.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' Nested object serialized as a child element; it shares its name with its type, which VB
        ''' allows.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

        Private tpDoctoEfeitoSuspensivoField As Short

        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

        Private varaEDField As varaED

        ''' <summary>
        ''' Unqualified form writes the element name without a namespace prefix, while the type
        ''' itself sits in the service namespace. Order 0 puts this element first in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                ' Stores the value but leaves codGddTipoProtocoloSpecified unchanged. A caller
                ' that sets only this property sends nothing for it.
                Me.codGddTipoProtocoloField = value
                ' Raised on every set, even when the new value equals the old one. It fires after
                ' the assignment, so handlers already read the new value.
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer instead finds it by the
        ''' name pattern propertyName plus "Specified", so renaming either side breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                ' On reading a response, XmlSerializer sets this to True when the element was
                ' present. A False value after deserialization therefore means the element was
                ' absent, not that the value was 0.
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The session object is sent as element 1; when it is Nothing, the element does not appear
        ''' at all.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property

        ''' <summary>
        ''' For example, a caller that sets dtImposicao but leaves dtImposicaoSpecified False
        ''' produces a message with no dtImposicao element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property

        ''' <summary>
        ''' Set this to True together with dtImposicao whenever the date must reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Document date and time, element 5; it is only written when dthDocSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDocSpecified() As Boolean
            Get
                Return Me.dthDocFieldSpecified
            End Get
            Set
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element 6, with its own flag, dthNovaDocSpecified, that is independent of dthDoc's flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String properties are sent whenever they are not Nothing; an empty string still produces
        ''' an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property

        ''' <summary>
        ''' For example, setting this to 0 with nroIntDocExternoSpecified True sends an element
        ''' nroIntDocExterno containing 0. Leaving the flag False sends no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property

        ''' <summary>
        ''' Written as element 13 only when nroProtocoloSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element 14 holds a whole nested object; when this property is Nothing, the element is
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property

        ''' <summary>
        ''' Short value, element 15, paired with tpDoctoEfeitoSuspensivoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence, Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged, and each setter in the class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The string passed in must match the property name exactly. Binding code matches on that
        ''' text, so a renamed property with a stale string stops notifying.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent with no subscribers does nothing, so objects that are only used
            ' for serialization pay no cost here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the data for closing a penalty process. It carries its own session object and embeds
    ''' both a documentoExternoED and a processoPenalidadeED as child elements. Its Order runs from
    ''' 0 to 12, and value-type members follow the same Specified-flag rule as above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codGddMotCancInfrField As Short

        Private codGddMotCancInfrFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Embedded document object, serialized in full as element 3. Its own flags decide which of
        ''' its members appear.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED

        Private dthEncerramentoField As Date

        Private dthEncerramentoFieldSpecified As Boolean

        ''' <summary>
        ''' For a Boolean, the Specified flag is the only way to tell "not sent" apart from False.
        ''' With the flag False, setting this to False and setting it to True give the same XML.
        ''' </summary>
        Private indAlterouDocumentoField As Boolean

        Private indAlterouDocumentoFieldSpecified As Boolean

        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED

        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntEncerrProcField As Integer

        Private nroIntEncerrProcFieldSpecified As Boolean

        Private nroIntMotEncerrPenlField As Integer

        Private nroIntMotEncerrPenlFieldSpecified As Boolean

        Private observacaoField As String

        ''' <summary>
        ''' Nested process object, element 11; when it is Nothing, the element is omitted.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' First element of this type, Order 0, sent only when codGddMotCancInfrSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Element 5; it takes effect only when indAlterouDocumentoSpecified is also set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property

        ''' <summary>
        ''' After a response is read, True here means the service actually sent indAlterouDocumento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Free-text field with no flag; it is written whenever it is not Nothing.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Short status value, element 12, the last in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as documentoExternoED, with its own separate subscriber list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter above calls this after storing its value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XML type with a single member, arg0, in the service namespace. The request wrapper
    ''' consultaPenaDefaultSDDI1731 uses the same name through its WrapperName, but the two classes
    ''' are separate and are not converted into each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class consultaPenaDefaultSDDI173
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The process object that the consultation runs on; it has no Specified flag because it is
        ''' a reference type.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message. IsWrapped True places arg0 inside a wrapper element named
    ''' consultaPenaDefaultSDDI173 in the service namespace. The wire name comes from WrapperName,
    ''' not from the class name, so renaming the class does not change the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI173", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI1731

        ''' <summary>
        ''' A public field rather than a property, so assigning it raises no change notification.
        ''' Its XmlElement attribute writes it unqualified, inside the namespaced wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED

        ''' <summary>
        ''' Leaves arg0 as Nothing; the caller must assign it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds a request with its one body part filled in.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the SDDI173 consultation. The body is read from a wrapper element with the Response
    ''' suffix, and its single return element becomes a penaCnhED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI173Response", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI173Response1

        ''' <summary>
        ''' The brackets escape the VB keyword Return so it can be used as the member name, which
        ''' also matches the XML element name "return".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Inside the constructor, Me.return refers to the field and the bracketed name refers to
        ''' the parameter, because a keyword after a dot needs no escaping.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for the SDDI165 consultation, with the same shape as the SDDI173 request but under
    ''' its own wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI165", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI1651

        ''' <summary>
        ''' The only body part, written as element arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the SDDI165 consultation, carrying one penaCnhED under the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI165Response", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI165Response1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for the SDDI165ARecusa operation; it differs from the SDDI165 request only in its
    ''' wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI165ARecusa", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI165ARecusa1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Reply to SDDI165ARecusa, carrying a single penaCnhED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI165ARecusaResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI165ARecusaResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Listing request with two body parts. Order 0 and 1 place the penaCnhED arg0 before the
    ''' propriedadesLista arg1 inside the wrapper named lista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As penaCnhED

        ''' <summary>
        ''' Second body part, written after arg0 because its Order is 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills both parts; either one may be Nothing, in which case its element is left out.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Listing reply. Unlike the other replies, it carries an array of results rather than a single
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse

        ''' <summary>
        ''' XmlElement("return") on an array makes each item a separate return element directly
        ''' under the wrapper, with no enclosing array element. For example, three results appear as
        ''' three sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As penaCnhED

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's array reference as given.
        ''' </summary>
        Public Sub New(ByVal [return]() As penaCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request that sends one penaCnhED as arg0 under the wrapper named consultaCadastradaOuInclui.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCadastradaOuInclui", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCadastradaOuInclui1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As penaCnhED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
