Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnOficioWS

    ''' <summary>
    ''' Data object for one letter, read and written by XmlSerializer as a complex type in the
    ''' namespace given on XmlType. Each public property with an XmlElement attribute maps to one
    ''' child element. The Boolean flags marked XmlIgnore never appear in the XML.
    ''' DesignerCategory("code") keeps Visual Studio from opening the class in a designer.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class oficioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value-type fields start at zero, and Date fields at Date.MinValue. That default looks
        ''' the same as a real zero. The matching FieldSpecified Boolean is what records whether the
        ''' value counts as present.
        ''' </summary>
        Private anoOficioField As Short

        ''' <summary>
        ''' XmlSerializer pairs a member named X with a Boolean named XSpecified. When writing, it
        ''' emits the X element only if XSpecified is True. When reading, it sets XSpecified to True
        ''' only if the element was present. Renaming either half of a pair breaks that link without
        ''' any error.
        ''' </summary>
        Private anoOficioFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type fields, such as this array and the strings, start as Nothing.
        ''' XmlSerializer writes no element for a Nothing member, so an unset text field is absent
        ''' from the XML rather than empty.
        ''' </summary>
        Private assinaturaField() As Byte

        ''' <summary>
        ''' String form of a signature, held apart from the byte array in assinaturaField.
        ''' XmlSerializer writes it as ordinary element text with no Base64 step of its own, because
        ''' the conversion only happens for the Byte() member. An empty string still produces an
        ''' empty assinaturaBase64 element, which a reader gets back as an empty string. Nothing
        ''' produces no element at all.
        ''' </summary>
        Private assinaturaBase64Field As String

        Private assinaturaNomeField As String

        Private assinaturaTituloField As String

        Private assuntoField As String

        ''' <summary>
        ''' Integer maps to xs:int, so the stored range is -2147483648 to 2147483647. When reading,
        ''' element text that does not parse as an xs:int, or that lies outside that range, makes
        ''' Deserialize throw instead of storing a cut-down number. A value like 123 is written as
        ''' plain digits with no padding.
        ''' </summary>
        Private cepField As Integer

        Private cepFieldSpecified As Boolean

        Private clienteAssinaturaField As String

        ''' <summary>
        ''' Defaults to 0 and is paired with codGddSituacOfiFieldSpecified, which starts False. A
        ''' freshly constructed oficioED therefore writes neither the number nor any placeholder
        ''' element for it until both are assigned.
        ''' </summary>
        Private codGddSituacOfiField As Short

        Private codGddSituacOfiFieldSpecified As Boolean

        Private codIndivKgid251dField As Integer

        Private codIndivKgid251dFieldSpecified As Boolean

        Private codMunicField As Integer

        Private codMunicFieldSpecified As Boolean

        Private codOficioFormatadoField As String

        ''' <summary>
        ''' Long maps to xs:long, which covers -9223372036854775808 to 9223372036854775807. Values
        ''' wider than ten digits, such as 12345678901, fit here, where an Integer field would
        ''' overflow past 2147483647.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codigoBoField As String

        ''' <summary>
        ''' Starts as Nothing, because the class has only the implicit parameterless constructor and
        ''' assigns nothing. It becomes an object only when a caller assigns one, or when
        ''' XmlSerializer meets a condutorGpnED element while reading, builds a new instance and
        ''' passes it to the property setter.
        ''' </summary>
        Private condutorGpnEDField As condutorGpnED

        ''' <summary>
        ''' The element name comes from the property, not from the type. This value is written as a
        ''' controlePropriedades element whose content follows the members of
        ''' controlePropriedadesOrg, so renaming the property changes the XML while renaming the
        ''' type does not change the element name.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private coordenadorCCSCField As String

        Private coordenadorCPMField As String

        Private corpoOficioRTFField As String

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' Written inside each oficioED as a dadosSessao element whenever it is not Nothing. Two
        ''' letters share session data only if the same sessionED instance is assigned to both; in
        ''' that case, an edit through one letter's property shows through the other.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descrVaraField As String

        Private destVocativoField As String

        Private destinatarioField As String

        Private destinatarioEmailField As String

        Private divisaoOrganizacaoField As String

        Private documentoArmazenadoEDField As documentoArmazenadoED

        ''' <summary>
        ''' Every Date field in this class starts at Date.MinValue and has its own Specified
        ''' partner. No shared flag covers several dates, so setting dthCancelamentoFieldSpecified
        ''' says nothing about dthSolicitada or the other dates.
        ''' </summary>
        Private dthCancelamentoField As Date

        Private dthCancelamentoFieldSpecified As Boolean

        Private dthFimPenaBincoField As Date

        Private dthFimPenaBincoFieldSpecified As Boolean

        Private dthGeracaoFimField As Date

        Private dthGeracaoFimFieldSpecified As Boolean

        Private dthGeracaoIniField As Date

        Private dthGeracaoIniFieldSpecified As Boolean

        Private dthInicioPenaBincoField As Date

        Private dthInicioPenaBincoFieldSpecified As Boolean

        Private dthSolicitadaField As Date

        Private dthSolicitadaFieldSpecified As Boolean

        Private duracaoMesesField As Integer

        Private duracaoMesesFieldSpecified As Boolean

        Private enderecoField As String

        ''' <summary>
        ''' Two fields hold the type individuoKgid251ED: this one and
        ''' individuoKgid251EDMontagemOficioField. Each is its own reference and its own element.
        ''' One instance may be assigned to both, and then an edit made through either property is
        ''' visible through the other, and the same content is written twice.
        ''' </summary>
        Private individuoKgid251EDField As individuoKgid251ED

        Private individuoKgid251EDMontagemOficioField As individuoKgid251ED

        Private iniciaisDRField As String

        Private logradouroField As String

        Private logradouroComplementoField As String

        Private logradouroNumeroField As String

        Private nomeCondutorField As String

        Private nomeDestinatarioField As String

        Private nomeMunicipioField As String

        Private nroAutosProcField As String

        Private nroDIField As String

        ''' <summary>
        ''' Independent of documentoArmazenadoEDField. Assigning the number does not look up or
        ''' replace the object, and assigning the object does not fill the number or its Specified
        ''' flag.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer

        Private nroIntDocArmazenadoFieldSpecified As Boolean

        Private nroIntOficioField As Integer

        Private nroIntOficioFieldSpecified As Boolean

        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private nroIntTipoOrgaoOficialField As Integer

        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private nroSPDField As Long

        Private nroSPDFieldSpecified As Boolean

        Private nroSedexField As String

        Private nroTermoCircunsField As String

        Private numeroPECField As String

        Private oficioRequerenteField As String

        Private organizacaoField As String

        Private orgaoDestinoField As String

        Private rgCondutorField As String

        ''' <summary>
        ''' Like the other Integer counters, seqOficio has a Specified partner and no range check.
        ''' Zero and negative numbers are stored as given, and only seqOficioFieldSpecified decides
        ''' whether the number is written.
        ''' </summary>
        Private seqOficioField As Integer

        Private seqOficioFieldSpecified As Boolean

        Private setorOrganizacaoField As String

        Private siglaOficioField As String

        Private solicitacaoField As String

        Private textoField As String

        Private tipoDestinoField As SByte

        Private tipoDestinoFieldSpecified As Boolean

        Private tipoDocumentoEDField As tipoDocumentoED

        Private tipoOrgaoField As String

        Private ufField As String

        Private ufDestinoField As String

        Private ufRgCondutorField As String

        Private usuarioAssinaturaField As String

        ''' <summary>
        ''' Holds a varaED reference that is independent of nroIntVaraField and descrVaraField.
        ''' Setting any one of the three leaves the other two as they were, so a caller that changes
        ''' one must update the others to keep them consistent.
        ''' </summary>
        Private varaEDField As varaED

        ''' <summary>
        ''' vocativoField and destVocativoField are separate strings written as separate elements:
        ''' vocativo at Order 72 and destVocativo at Order 22. Neither setter copies into the other.
        ''' </summary>
        Private vocativoField As String

        ''' <summary>
        ''' Order fixes the element sequence in the XML, numbered 0 to 72 in declaration order.
        ''' XmlSerializer requires that once one member uses Order, every serialized member does. A
        ''' new element without Order makes the serializer throw when it is built. Form Unqualified
        ''' writes each child element without a namespace, so only the enclosing type carries the
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property anoOficio() As Short
            Get
                ' Returns the stored value even when anoOficioSpecified is False, so reading
                ' anoOficio alone cannot tell a sent 0 from an absent element.
                Return Me.anoOficioField
            End Get
            Set
                ' Assigning a value here leaves anoOficioSpecified unchanged, so a caller that
                ' sets only anoOficio sends nothing for it. For example, anoOficio = 5 with
                ' anoOficioSpecified still False writes no anoOficio element. The same rule holds
                ' for every value-type property that has a Specified partner, so set both.
                Me.anoOficioField = value
                ' The field is assigned before the event is raised, so a handler that reads
                ' anoOficio sees the new value.
                Me.RaisePropertyChanged("anoOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property anoOficioSpecified() As Boolean
            Get
                ' After Deserialize, True here means the reply carried an anoOficio element, even
                ' one holding 0. False means the element was absent, and anoOficio then still
                ' holds the 0 it had at construction.
                Return Me.anoOficioFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification named "anoOficioSpecified",
                ' separate from the value's. Setting both members therefore raises two events.
                Me.anoOficioFieldSpecified = value
                Me.RaisePropertyChanged("anoOficioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' DataType base64Binary makes the bytes travel as Base64 text; for example, the bytes 1,
        ''' 2, 3 become "AQID". A Nothing array writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=1)>
        Public Property assinatura() As Byte()
            Get
                ' Returns the stored array itself, not a copy. After the call, the caller and this
                ' object share the same bytes, and XmlSerializer encodes whatever those bytes are
                ' when it writes.
                Return Me.assinaturaField
            End Get
            Set
                ' The array is stored by reference. Changing its bytes in place raises no
                ' PropertyChanged; only assigning a new array does.
                Me.assinaturaField = value
                ' A zero-length array is not the same as Nothing: it is written as an empty
                ' assinatura element, and it does not leave the element out.
                Me.RaisePropertyChanged("assinatura")
            End Set
        End Property

        ''' <summary>
        ''' Sent as its own string element. Nothing in this class fills it from assinatura or the
        ''' other way round, so the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property assinaturaBase64() As String
            Get
                Return Me.assinaturaBase64Field
            End Get
            Set
                Me.assinaturaBase64Field = value
                Me.RaisePropertyChanged("assinaturaBase64")
            End Set
        End Property

        ''' <summary>
        ''' A property's place in the file does not decide its place in the XML; only Order does.
        ''' Moving this block elsewhere leaves the output unchanged, while changing Order 3 moves
        ''' the assinaturaNome element within the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property assinaturaNome() As String
            Get
                Return Me.assinaturaNomeField
            End Get
            Set
                Me.assinaturaNomeField = value
                Me.RaisePropertyChanged("assinaturaNome")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property assinaturaTitulo() As String
            Get
                Return Me.assinaturaTituloField
            End Get
            Set
                Me.assinaturaTituloField = value
                Me.RaisePropertyChanged("assinaturaTitulo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property assunto() As String
            Get
                ' XmlSerializer calls this getter while writing, so the string held at that moment
                ' is what goes out. An assignment made after Serialize has returned does not alter
                ' XML already produced.
                Return Me.assuntoField
            End Get
            Set
                ' No trimming, case change or length check happens here. Leading and trailing
                ' spaces are stored and written exactly as assigned, and characters such as < or &
                ' are escaped by XmlSerializer when the element is written.
                Me.assuntoField = value
                Me.RaisePropertyChanged("assunto")
            End Set
        End Property

        ''' <summary>
        ''' Held as Integer, so leading zeros in any source text are lost: "00123" becomes 123 and
        ''' is written as 123. Any display that needs a fixed width must pad the number again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' The value and its flag are set by two separate calls, and each raises its own
                ' event. If a caller assigns cep before cepSpecified, a PropertyChanged handler
                ' for "cep" still reads cepSpecified as False. Reversing the order lets the
                ' handler for "cepSpecified" see True while cep still holds its old number.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        ''' <summary>
        ''' cep = 0 with cepSpecified True sends a 0 element, while with cepSpecified False it sends
        ''' nothing. A reply without the element leaves cep at 0 and cepSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property clienteAssinatura() As String
            Get
                Return Me.clienteAssinaturaField
            End Get
            Set
                ' Stored as given. clienteAssinatura, usuarioAssinatura and assinaturaNome are
                ' three separate strings, and nothing in this class copies one into another or
                ' checks that they agree.
                Me.clienteAssinaturaField = value
                Me.RaisePropertyChanged("clienteAssinatura")
            End Set
        End Property

        ''' <summary>
        ''' Short maps to xs:short, so only -32768 to 32767 fit; the same range applies to
        ''' anoOficio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property codGddSituacOfi() As Short
            Get
                Return Me.codGddSituacOfiField
            End Get
            Set
                ' The setter takes a Short, so it cannot receive an out-of-range number. With
                ' Visual Basic's default overflow checking, an Integer holding 40000 passed
                ' through CShort throws OverflowException in the caller before this line runs.
                ' Nothing here clamps or wraps the value.
                Me.codGddSituacOfiField = value
                Me.RaisePropertyChanged("codGddSituacOfi")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codGddSituacOfiSpecified() As Boolean
            Get
                Return Me.codGddSituacOfiFieldSpecified
            End Get
            Set
                Me.codGddSituacOfiFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacOfiSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property codIndivKgid251d() As Integer
            Get
                Return Me.codIndivKgid251dField
            End Get
            Set
                ' Not filled from individuoKgid251ED or individuoKgid251EDMontagemOficio. The
                ' number and those objects are set and written independently, each under its own
                ' Order.
                Me.codIndivKgid251dField = value
                Me.RaisePropertyChanged("codIndivKgid251d")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codIndivKgid251dSpecified() As Boolean
            Get
                Return Me.codIndivKgid251dFieldSpecified
            End Get
            Set
                Me.codIndivKgid251dFieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251dSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property codMunic() As Integer
            Get
                Return Me.codMunicField
            End Get
            Set
                ' Order 10 puts codMunic after codIndivKgid251d at 9 and before codOficioFormatado
                ' at 11. nomeMunicipio, at Order 43, is a separate string and is not derived from
                ' this number.
                Me.codMunicField = value
                Me.RaisePropertyChanged("codMunic")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codMunicSpecified() As Boolean
            Get
                Return Me.codMunicFieldSpecified
            End Get
            Set
                Me.codMunicFieldSpecified = value
                Me.RaisePropertyChanged("codMunicSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property codOficioFormatado() As String
            Get
                Return Me.codOficioFormatadoField
            End Get
            Set
                ' Stored exactly as given. It is not built from anoOficio, seqOficio or
                ' siglaOficio, so a caller that changes any of those must also update this string
                ' if the two are to agree.
                Me.codOficioFormatadoField = value
                Me.RaisePropertyChanged("codOficioFormatado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Any Long is accepted, including 0 and negative values. The setter stores it
                ' without checks, and only codProcessoPenalidadeSpecified decides whether it is
                ' written.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
        ''' The Order values follow ordinal sorting of the property names, where upper-case letters
        ''' come before lower-case ones. For example, codProcessoPenalidade takes 12 and codigoBo
        ''' takes 13, because 'P' sorts before 'i'.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property codigoBo() As String
            Get
                Return Me.codigoBoField
            End Get
            Set
                Me.codigoBoField = value
                Me.RaisePropertyChanged("codigoBo")
            End Set
        End Property

        ''' <summary>
        ''' Reference-type properties have no Specified flag, because Nothing already omits the
        ''' element. The nested object is stored by reference, so edits to its own members raise no
        ''' PropertyChanged on this oficioED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property condutorGpnED() As condutorGpnED
            Get
                Return Me.condutorGpnEDField
            End Get
            Set
                Me.condutorGpnEDField = value
                Me.RaisePropertyChanged("condutorGpnED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Assigning Nothing drops the controlePropriedades element from the next write.
                ' The notification is raised for Nothing just as for any other value, so bound
                ' controls see the change.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
        Public Property coordenadorCCSC() As String
            Get
                Return Me.coordenadorCCSCField
            End Get
            Set
                Me.coordenadorCCSCField = value
                Me.RaisePropertyChanged("coordenadorCCSC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
        Public Property coordenadorCPM() As String
            Get
                Return Me.coordenadorCPMField
            End Get
            Set
                Me.coordenadorCPMField = value
                Me.RaisePropertyChanged("coordenadorCPM")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>
        Public Property corpoOficioRTF() As String
            Get
                Return Me.corpoOficioRTFField
            End Get
            Set
                Me.corpoOficioRTFField = value
                Me.RaisePropertyChanged("corpoOficioRTF")
            End Set
        End Property

        ''' <summary>
        ''' Held as Long, so leading zeros are lost here as well: "00012" becomes 12 when stored and
        ''' when written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                ' For example, 12345678901 exceeds the Integer ceiling of 2147483647 but is stored
                ' here unchanged, because Long reaches 9223372036854775807. The value is written
                ' as plain digits.
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>
        Public Property descrVara() As String
            Get
                Return Me.descrVaraField
            End Get
            Set
                Me.descrVaraField = value
                Me.RaisePropertyChanged("descrVara")
            End Set
        End Property

        ''' <summary>
        ''' destVocativo takes Order 22, ahead of destinatario at 23, because ordinal sorting places
        ''' 'V' before 'i'.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>
        Public Property destVocativo() As String
            Get
                Return Me.destVocativoField
            End Get
            Set
                Me.destVocativoField = value
                Me.RaisePropertyChanged("destVocativo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>
        Public Property destinatario() As String
            Get
                Return Me.destinatarioField
            End Get
            Set
                ' destinatario, nomeDestinatario and destinatarioEmail are three separate strings.
                ' Assigning one updates neither of the others, and each is omitted from the XML on
                ' its own when it is Nothing.
                Me.destinatarioField = value
                Me.RaisePropertyChanged("destinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>
        Public Property destinatarioEmail() As String
            Get
                Return Me.destinatarioEmailField
            End Get
            Set
                ' No format check happens here. Any string, including one without an @ or one made
                ' only of spaces, is stored and written as given.
                Me.destinatarioEmailField = value
                Me.RaisePropertyChanged("destinatarioEmail")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>
        Public Property divisaoOrganizacao() As String
            Get
                Return Me.divisaoOrganizacaoField
            End Get
            Set
                Me.divisaoOrganizacaoField = value
                Me.RaisePropertyChanged("divisaoOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property

        ''' <summary>
        ''' When dthCancelamentoSpecified is False, the default Date.MinValue is not sent. When it
        ''' is sent, XmlSerializer writes an xs:dateTime, and the value's Kind decides whether a
        ''' time-zone offset is appended. A Local value and a Utc value for the same instant
        ''' therefore produce different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                ' Stores the Date with its Kind untouched. Nothing here converts to UTC or to
                ' local time, so the text that is written depends entirely on how the caller built
                ' the value.
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property

        ''' <summary>
        ''' When reading, a missing element leaves this False and dthCancelamento at Date.MinValue.
        ''' Check the flag before treating the date as real.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>
        Public Property dthFimPenaBinco() As Date
            Get
                Return Me.dthFimPenaBincoField
            End Get
            Set
                ' Accepts any Date, including Date.MinValue and Date.MaxValue. dthFimPenaBinco may
                ' be set earlier than dthInicioPenaBinco, because the setter compares it with
                ' nothing.
                Me.dthFimPenaBincoField = value
                Me.RaisePropertyChanged("dthFimPenaBinco")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthFimPenaBincoSpecified() As Boolean
            Get
                Return Me.dthFimPenaBincoFieldSpecified
            End Get
            Set
                Me.dthFimPenaBincoFieldSpecified = value
                Me.RaisePropertyChanged("dthFimPenaBincoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks that dthGeracaoIni comes before dthGeracaoFim. Either date can be
        ''' set alone, and each needs its own Specified flag to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>
        Public Property dthGeracaoFim() As Date
            Get
                Return Me.dthGeracaoFimField
            End Get
            Set
                Me.dthGeracaoFimField = value
                Me.RaisePropertyChanged("dthGeracaoFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthGeracaoFimSpecified() As Boolean
            Get
                Return Me.dthGeracaoFimFieldSpecified
            End Get
            Set
                Me.dthGeracaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthGeracaoFim takes Order 29 and dthGeracaoIni takes Order 30, following ordinal name
        ''' sorting with 'F' before 'I'. The end date therefore comes before the start date in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>
        Public Property dthGeracaoIni() As Date
            Get
                Return Me.dthGeracaoIniField
            End Get
            Set
                Me.dthGeracaoIniField = value
                Me.RaisePropertyChanged("dthGeracaoIni")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthGeracaoIniSpecified() As Boolean
            Get
                Return Me.dthGeracaoIniFieldSpecified
            End Get
            Set
                Me.dthGeracaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoIniSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>
        Public Property dthInicioPenaBinco() As Date
            Get
                Return Me.dthInicioPenaBincoField
            End Get
            Set
                Me.dthInicioPenaBincoField = value
                Me.RaisePropertyChanged("dthInicioPenaBinco")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthInicioPenaBincoSpecified() As Boolean
            Get
                Return Me.dthInicioPenaBincoFieldSpecified
            End Get
            Set
                Me.dthInicioPenaBincoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioPenaBincoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>
        Public Property dthSolicitada() As Date
            Get
                Return Me.dthSolicitadaField
            End Get
            Set
                ' Now and Date.Today give a Date of Kind Local, while New Date(year, month, day)
                ' gives Kind Unspecified. Two such values for the same moment therefore produce
                ' different dthSolicitada text once dthSolicitadaSpecified is True.
                Me.dthSolicitadaField = value
                Me.RaisePropertyChanged("dthSolicitada")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthSolicitadaSpecified() As Boolean
            Get
                Return Me.dthSolicitadaFieldSpecified
            End Get
            Set
                Me.dthSolicitadaFieldSpecified = value
                Me.RaisePropertyChanged("dthSolicitadaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthInicioPenaBinco, dthFimPenaBinco and duracaoMeses are stored independently; nothing
        ''' here derives one from the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>
        Public Property duracaoMeses() As Integer
            Get
                Return Me.duracaoMesesField
            End Get
            Set
                ' Zero and negative counts are accepted, and no upper limit is applied. The value
                ' is not recomputed when either penalty date changes.
                Me.duracaoMesesField = value
                Me.RaisePropertyChanged("duracaoMeses")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property duracaoMesesSpecified() As Boolean
            Get
                Return Me.duracaoMesesFieldSpecified
            End Get
            Set
                ' This raises a notification separate from the one for duracaoMeses. A binding
                ' that listens only for "duracaoMeses" is not told when the value starts or stops
                ' being written.
                Me.duracaoMesesFieldSpecified = value
                Me.RaisePropertyChanged("duracaoMesesSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                ' endereco is a single string that is independent of logradouro, logradouroNumero
                ' and logradouroComplemento. Nothing here joins those parts into it or splits it
                ' into them, so the two forms can disagree in one letter.
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>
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
        ''' Same type as individuoKgid251ED but a separate element. The two are not kept in step
        ''' here, so assigning one leaves the other as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>
        Public Property individuoKgid251EDMontagemOficio() As individuoKgid251ED
            Get
                Return Me.individuoKgid251EDMontagemOficioField
            End Get
            Set
                Me.individuoKgid251EDMontagemOficioField = value
                Me.RaisePropertyChanged("individuoKgid251EDMontagemOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>
        Public Property iniciaisDR() As String
            Get
                Return Me.iniciaisDRField
            End Get
            Set
                Me.iniciaisDRField = value
                Me.RaisePropertyChanged("iniciaisDR")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>
        Public Property logradouroComplemento() As String
            Get
                Return Me.logradouroComplementoField
            End Get
            Set
                Me.logradouroComplementoField = value
                Me.RaisePropertyChanged("logradouroComplemento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>
        Public Property logradouroNumero() As String
            Get
                Return Me.logradouroNumeroField
            End Get
            Set
                ' Kept as a string, unlike the numeric cep and cpf. A value such as "12A" or "007"
                ' is written exactly as assigned, with letters and leading zeros intact.
                Me.logradouroNumeroField = value
                Me.RaisePropertyChanged("logradouroNumero")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                ' Independent of condutorGpnED and rgCondutor. Assigning the condutorGpnED object
                ' does not fill this name, and changing this name does not touch that object.
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>
        Public Property nomeDestinatario() As String
            Get
                Return Me.nomeDestinatarioField
            End Get
            Set
                Me.nomeDestinatarioField = value
                Me.RaisePropertyChanged("nomeDestinatario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>
        Public Property nroAutosProc() As String
            Get
                Return Me.nroAutosProcField
            End Get
            Set
                ' Kept as text, so separators such as dots, dashes or slashes and any leading
                ' zeros are written exactly as assigned. No pattern is enforced.
                Me.nroAutosProcField = value
                Me.RaisePropertyChanged("nroAutosProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>
        Public Property nroDI() As String
            Get
                Return Me.nroDIField
            End Get
            Set
                Me.nroDIField = value
                Me.RaisePropertyChanged("nroDI")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                ' Orders 46 to 51 hold the numeric nroInt fields and nroSPD, each with its own
                ' Specified flag. Leaving one flag False drops only that element and leaves its
                ' neighbours in place.
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>
        Public Property nroIntOficio() As Integer
            Get
                Return Me.nroIntOficioField
            End Get
            Set
                Me.nroIntOficioField = value
                Me.RaisePropertyChanged("nroIntOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntOficioSpecified() As Boolean
            Get
                Return Me.nroIntOficioFieldSpecified
            End Get
            Set
                Me.nroIntOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOficioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                ' Independent of tipoDocumentoED at Order 65. This setter neither reads nor
                ' replaces that object, so the number and the object can point at different
                ' document types.
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>
        Public Property nroSPD() As Long
            Get
                Return Me.nroSPDField
            End Get
            Set
                ' A Long like cpf and codProcessoPenalidade, so values above 2147483647 are stored
                ' without overflow. It is written as plain digits with no leading zeros.
                Me.nroSPDField = value
                Me.RaisePropertyChanged("nroSPD")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property nroSPDSpecified() As Boolean
            Get
                Return Me.nroSPDFieldSpecified
            End Get
            Set
                Me.nroSPDFieldSpecified = value
                Me.RaisePropertyChanged("nroSPDSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>
        Public Property nroSedex() As String
            Get
                Return Me.nroSedexField
            End Get
            Set
                ' Stored as text, so letters and digits are kept as assigned. Nothing leaves the
                ' element out, while an empty string writes an empty nroSedex element.
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>
        Public Property nroTermoCircuns() As String
            Get
                Return Me.nroTermoCircunsField
            End Get
            Set
                Me.nroTermoCircunsField = value
                Me.RaisePropertyChanged("nroTermoCircuns")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>
        Public Property numeroPEC() As String
            Get
                Return Me.numeroPECField
            End Get
            Set
                Me.numeroPECField = value
                Me.RaisePropertyChanged("numeroPEC")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>
        Public Property oficioRequerente() As String
            Get
                Return Me.oficioRequerenteField
            End Get
            Set
                Me.oficioRequerenteField = value
                Me.RaisePropertyChanged("oficioRequerente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>
        Public Property organizacao() As String
            Get
                Return Me.organizacaoField
            End Get
            Set
                ' organizacao, divisaoOrganizacao and setorOrganizacao are three separate strings.
                ' The class keeps no link or hierarchy among them, and each is omitted on its own
                ' when it is Nothing.
                Me.organizacaoField = value
                Me.RaisePropertyChanged("organizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>
        Public Property orgaoDestino() As String
            Get
                Return Me.orgaoDestinoField
            End Get
            Set
                ' Independent of tipoOrgao and nroIntTipoOrgaoOficial. Assigning any of the three
                ' leaves the others unchanged.
                Me.orgaoDestinoField = value
                Me.RaisePropertyChanged("orgaoDestino")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>
        Public Property rgCondutor() As String
            Get
                Return Me.rgCondutorField
            End Get
            Set
                ' rgCondutor and ufRgCondutor are separate strings at Orders 58 and 69. Neither is
                ' checked against the other or against condutorGpnED.
                Me.rgCondutorField = value
                Me.RaisePropertyChanged("rgCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>
        Public Property seqOficio() As Integer
            Get
                Return Me.seqOficioField
            End Get
            Set
                Me.seqOficioField = value
                Me.RaisePropertyChanged("seqOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property seqOficioSpecified() As Boolean
            Get
                Return Me.seqOficioFieldSpecified
            End Get
            Set
                Me.seqOficioFieldSpecified = value
                Me.RaisePropertyChanged("seqOficioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>
        Public Property setorOrganizacao() As String
            Get
                Return Me.setorOrganizacaoField
            End Get
            Set
                Me.setorOrganizacaoField = value
                Me.RaisePropertyChanged("setorOrganizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>
        Public Property siglaOficio() As String
            Get
                Return Me.siglaOficioField
            End Get
            Set
                Me.siglaOficioField = value
                Me.RaisePropertyChanged("siglaOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>
        Public Property solicitacao() As String
            Get
                Return Me.solicitacaoField
            End Get
            Set
                Me.solicitacaoField = value
                Me.RaisePropertyChanged("solicitacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>
        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                ' texto and corpoOficioRTF are separate elements at Orders 63 and 18. Assigning
                ' one leaves the other unchanged, and both may be written in the same letter.
                Me.textoField = value
                Me.RaisePropertyChanged("texto")
            End Set
        End Property

        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. The element is written only when
        ''' tipoDestinoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>
        Public Property tipoDestino() As SByte
            Get
                Return Me.tipoDestinoField
            End Get
            Set
                ' With the default overflow checking, an Integer holding 200 passed through CSByte
                ' throws OverflowException in the caller before this setter runs. A stored value
                ' is therefore always between -128 and 127.
                Me.tipoDestinoField = value
                Me.RaisePropertyChanged("tipoDestino")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property tipoDestinoSpecified() As Boolean
            Get
                Return Me.tipoDestinoFieldSpecified
            End Get
            Set
                ' Setting this flag does not check tipoDestino. True with the untouched default
                ' writes a tipoDestino element containing 0.
                Me.tipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("tipoDestinoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>
        Public Property tipoOrgao() As String
            Get
                Return Me.tipoOrgaoField
            End Get
            Set
                Me.tipoOrgaoField = value
                Me.RaisePropertyChanged("tipoOrgao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                ' No length or case check is applied. Any string, such as "sp" or a long name, is
                ' stored and written as given, independently of ufDestino and ufRgCondutor.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>
        Public Property ufDestino() As String
            Get
                Return Me.ufDestinoField
            End Get
            Set
                Me.ufDestinoField = value
                Me.RaisePropertyChanged("ufDestino")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>
        Public Property ufRgCondutor() As String
            Get
                Return Me.ufRgCondutorField
            End Get
            Set
                Me.ufRgCondutorField = value
                Me.RaisePropertyChanged("ufRgCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>
        Public Property usuarioAssinatura() As String
            Get
                Return Me.usuarioAssinaturaField
            End Get
            Set
                Me.usuarioAssinaturaField = value
                Me.RaisePropertyChanged("usuarioAssinatura")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)>
        Public Property vocativo() As String
            Get
                Return Me.vocativoField
            End Get
            Set
                ' vocativo is the last element, at Order 72. A new serialized property must also
                ' carry an Order value, and a value above 72 places its element after vocativo.
                Me.vocativoField = value
                Me.RaisePropertyChanged("vocativo")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter, even when the new value equals the old one, so handlers can
        ''' receive repeated notifications. Handlers run on the thread that assigned the property,
        ''' and Windows Forms controls bound to this object must be updated on their UI thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can announce its own properties. The string passed must
        ''' match the property name exactly, or bound controls will not refresh. Renaming a property
        ''' means changing its string as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Objects that XmlSerializer
            ' fills while reading a reply go through these setters before anyone has subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
