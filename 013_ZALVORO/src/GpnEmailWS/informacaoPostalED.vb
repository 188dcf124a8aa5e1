' Holds one postal-information record as a plain data object that XmlSerializer reads and writes
' as an XML type in a fixed element sequence, and that raises PropertyChanged whenever any
' property is assigned. Each value-type member is paired with a Boolean "Specified" companion that
' the serializer consults to decide whether the element is written and sets when the element is
' read, while strings and the nested session object are simply omitted when Nothing. Every setter
' stores its value first and then calls RaisePropertyChanged with its own name, so listeners
' always see the new value.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEmailWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.example/")>  _
    Partial Public Class informacaoPostalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String backing fields have no Specified companion; a Nothing value causes XmlSerializer
        ''' to leave the element out entirely rather than write an empty one.
        ''' </summary>
        Private areaSedexField As String

        Private arquivoField As String

        ''' <summary>
        ''' Value-type backing fields start at zero or Date.MinValue, so a default value cannot be
        ''' told apart from "absent" except through the matching Specified flag declared next to it.
        ''' </summary>
        Private cepDestinatarioField As Integer

        ''' <summary>
        ''' XmlSerializer recognises the "&lt;name&gt;Specified" naming pattern: when this is False
        ''' the cepDestinatario element is not written, and on reading it becomes True only if the
        ''' element was present.
        ''' </summary>
        Private cepDestinatarioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 to 127 and maps to xs:byte, so converting a larger Integer into
        ''' it, such as 200, throws OverflowException in the caller's conversion.
        ''' </summary>
        Private codGddOrigEndField As SByte

        Private codGddOrigEndFieldSpecified As Boolean

        Private codGddRetornoSedexField As Short

        Private codGddRetornoSedexFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a nested sessionED object serialized as a child element; being a reference type it
        ''' relies on Nothing to be omitted instead of a Specified flag.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date fields serialize as xs:dateTime; an unset field holds Date.MinValue and is kept out
        ''' of the XML only by dthArquivoFieldSpecified being False.
        ''' </summary>
        Private dthArquivoField As Date

        Private dthArquivoFieldSpecified As Boolean

        Private dthPostagemField As Date

        Private dthPostagemFieldSpecified As Boolean

        Private dthRetornoField As Date

        Private dthRetornoFieldSpecified As Boolean

        Private dthSedexField As Date

        Private dthSedexFieldSpecified As Boolean

        Private enderecoDestinatarioField As String

        Private municipioDestinatarioField As String

        Private nomeDestinatarioField As String

        Private nrSequencialImpressaoField As Integer

        Private nrSequencialImpressaoFieldSpecified As Boolean

        Private nrSequencialImpressaoFinalField As Integer

        Private nrSequencialImpressaoFinalFieldSpecified As Boolean

        Private nroIntInfPostalField As Integer

        Private nroIntInfPostalFieldSpecified As Boolean

        Private nroPaginasField As SByte

        Private nroPaginasFieldSpecified As Boolean

        Private nroSedexField As Long

        Private nroSedexFieldSpecified As Boolean

        Private nsaField As Integer

        Private nsaFieldSpecified As Boolean

        Private placaVeicOrigEndField As String

        Private qtdTentativasField As SByte

        Private qtdTentativasFieldSpecified As Boolean

        Private sedexFormatadoField As String

        Private serieARField As String

        Private ufDestinatarioField As String

        ''' <summary>
        ''' Order fixes this element's position in the XML sequence; once Order is used on one
        ''' element XmlSerializer requires it on every serialized member, so any new element must
        ''' also get a unique Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property areaSedex() As String
            Get
                Return Me.areaSedexField
            End Get
            Set
                Me.areaSedexField = value
                Me.RaisePropertyChanged("areaSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arquivo() As String
            Get
                Return Me.arquivoField
            End Get
            Set
                Me.arquivoField = value
                Me.RaisePropertyChanged("arquivo")
            End Set
        End Property

        ''' <summary>
        ''' Example: setting cepDestinatario = 12345 alone still writes no element, because
        ''' cepDestinatarioSpecified stays False until the caller sets it to True as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cepDestinatario() As Integer
            Get
                Return Me.cepDestinatarioField
            End Get
            Set
                ' The setter never touches cepDestinatarioFieldSpecified, so the value and its
                ' flag must be kept in step by whoever assigns them.
                Me.cepDestinatarioField = value
                Me.RaisePropertyChanged("cepDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether cepDestinatario
        ''' is emitted and records whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepDestinatarioSpecified() As Boolean
            Get
                Return Me.cepDestinatarioFieldSpecified
            End Get
            Set
                ' Changing a Specified flag raises its own notification under the "Specified"
                ' name, separate from the notification for the value it controls.
                Me.cepDestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("cepDestinatarioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' On deserialization an absent codGddOrigEnd leaves the property at 0 with
        ''' codGddOrigEndSpecified False, which is how a reader distinguishes a real zero from a
        ''' missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddOrigEnd() As SByte
            Get
                Return Me.codGddOrigEndField
            End Get
            Set
                Me.codGddOrigEndField = value
                Me.RaisePropertyChanged("codGddOrigEnd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddOrigEndSpecified() As Boolean
            Get
                Return Me.codGddOrigEndFieldSpecified
            End Get
            Set
                Me.codGddOrigEndFieldSpecified = value
                Me.RaisePropertyChanged("codGddOrigEndSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short maps to xs:short with a range of -32768 to 32767; values outside it fail on
        ''' conversion before reaching this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddRetornoSedex() As Short
            Get
                Return Me.codGddRetornoSedexField
            End Get
            Set
                Me.codGddRetornoSedexField = value
                Me.RaisePropertyChanged("codGddRetornoSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddRetornoSedexSpecified() As Boolean
            Get
                Return Me.codGddRetornoSedexFieldSpecified
            End Get
            Set
                Me.codGddRetornoSedexFieldSpecified = value
                Me.RaisePropertyChanged("codGddRetornoSedexSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long maps to xs:long, so the full 64-bit range can round-trip through the XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Assigning a different sessionED instance replaces the reference only; changes made later
        ''' inside that object do not raise PropertyChanged on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' When reading, the serializer parses the xs:dateTime text into this property and then
        ''' sets dthArquivoSpecified to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthArquivo() As Date
            Get
                Return Me.dthArquivoField
            End Get
            Set
                Me.dthArquivoField = value
                Me.RaisePropertyChanged("dthArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Clearing this flag suppresses the dthArquivo element on the next serialization even
        ''' though the stored date is kept.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthArquivoSpecified() As Boolean
            Get
                Return Me.dthArquivoFieldSpecified
            End Get
            Set
                Me.dthArquivoFieldSpecified = value
                Me.RaisePropertyChanged("dthArquivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthPostagem() As Date
            Get
                Return Me.dthPostagemField
            End Get
            Set
                Me.dthPostagemField = value
                Me.RaisePropertyChanged("dthPostagem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPostagemSpecified() As Boolean
            Get
                Return Me.dthPostagemFieldSpecified
            End Get
            Set
                Me.dthPostagemFieldSpecified = value
                Me.RaisePropertyChanged("dthPostagemSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthRetorno() As Date
            Get
                Return Me.dthRetornoField
            End Get
            Set
                Me.dthRetornoField = value
                Me.RaisePropertyChanged("dthRetorno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRetornoSpecified() As Boolean
            Get
                Return Me.dthRetornoFieldSpecified
            End Get
            Set
                Me.dthRetornoFieldSpecified = value
                Me.RaisePropertyChanged("dthRetornoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthSedex() As Date
            Get
                Return Me.dthSedexField
            End Get
            Set
                Me.dthSedexField = value
                Me.RaisePropertyChanged("dthSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSedexSpecified() As Boolean
            Get
                Return Me.dthSedexFieldSpecified
            End Get
            Set
                Me.dthSedexFieldSpecified = value
                Me.RaisePropertyChanged("dthSedexSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings are written exactly as stored; an empty string produces an empty element,
        ''' whereas Nothing produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property enderecoDestinatario() As String
            Get
                Return Me.enderecoDestinatarioField
            End Get
            Set
                Me.enderecoDestinatarioField = value
                Me.RaisePropertyChanged("enderecoDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property municipioDestinatario() As String
            Get
                Return Me.municipioDestinatarioField
            End Get
            Set
                Me.municipioDestinatarioField = value
                Me.RaisePropertyChanged("municipioDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' nrSequencialImpressao and nrSequencialImpressaoFinal are two independent Integer
        ''' elements at Order 14 and 15; nothing here checks how they relate to each other, so any
        ''' range rule lies with the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nrSequencialImpressao() As Integer
            Get
                Return Me.nrSequencialImpressaoField
            End Get
            Set
                Me.nrSequencialImpressaoField = value
                Me.RaisePropertyChanged("nrSequencialImpressao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nrSequencialImpressaoSpecified() As Boolean
            Get
                Return Me.nrSequencialImpressaoFieldSpecified
            End Get
            Set
                Me.nrSequencialImpressaoFieldSpecified = value
                Me.RaisePropertyChanged("nrSequencialImpressaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Because each has its own Specified flag, either value can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nrSequencialImpressaoFinal() As Integer
            Get
                Return Me.nrSequencialImpressaoFinalField
            End Get
            Set
                Me.nrSequencialImpressaoFinalField = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nrSequencialImpressaoFinalSpecified() As Boolean
            Get
                Return Me.nrSequencialImpressaoFinalFieldSpecified
            End Get
            Set
                Me.nrSequencialImpressaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("nrSequencialImpressaoFinalSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other SByte members, nroPaginas cannot exceed 127, and a serialized value
        ''' outside that range fails when it is read back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPaginasSpecified() As Boolean
            Get
                Return Me.nroPaginasFieldSpecified
            End Get
            Set
                Me.nroPaginasFieldSpecified = value
                Me.RaisePropertyChanged("nroPaginasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long element at Order 18; it is written only when nroSedexSpecified is True,
        ''' independently of the string held in sedexFormatado.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSedexSpecified() As Boolean
            Get
                Return Me.nroSedexFieldSpecified
            End Get
            Set
                Me.nroSedexFieldSpecified = value
                Me.RaisePropertyChanged("nroSedexSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nsa() As Integer
            Get
                Return Me.nsaField
            End Get
            Set
                Me.nsaField = value
                Me.RaisePropertyChanged("nsa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nsaSpecified() As Boolean
            Get
                Return Me.nsaFieldSpecified
            End Get
            Set
                Me.nsaFieldSpecified = value
                Me.RaisePropertyChanged("nsaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The string element at Order 20 has no Specified flag, so between nsa and qtdTentativas
        ''' it appears in the XML only when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property placaVeicOrigEnd() As String
            Get
                Return Me.placaVeicOrigEndField
            End Get
            Set
                Me.placaVeicOrigEndField = value
                Me.RaisePropertyChanged("placaVeicOrigEnd")
            End Set
        End Property

        ''' <summary>
        ''' SByte count element; a negative value is accepted by the setter and written unchanged,
        ''' since no range check exists here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property qtdTentativas() As SByte
            Get
                Return Me.qtdTentativasField
            End Get
            Set
                Me.qtdTentativasField = value
                Me.RaisePropertyChanged("qtdTentativas")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdTentativasSpecified() As Boolean
            Get
                Return Me.qtdTentativasFieldSpecified
            End Get
            Set
                Me.qtdTentativasFieldSpecified = value
                Me.RaisePropertyChanged("qtdTentativasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored separately from nroSedex; nothing derives or syncs one from the other, so each
        ''' must be assigned on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set
                Me.sedexFormatadoField = value
                Me.RaisePropertyChanged("sedexFormatado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property serieAR() As String
            Get
                Return Me.serieARField
            End Get
            Set
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence at Order 24; a new element would need an Order above this
        ''' or a renumbering of the existing ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property ufDestinatario() As String
            Get
                Return Me.ufDestinatarioField
            End Get
            Set
                Me.ufDestinatarioField = value
                Me.RaisePropertyChanged("ufDestinatario")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged so binding code can observe assignments; it fires on
        ''' every set, even when the new value equals the old one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that the other half of this Partial class and any subclass can raise
        ''' notifications with the same naming convention as the property setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are harmless with no
            ' listeners; handlers run synchronously on the setter's thread, and an exception in
            ' one propagates back to the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
